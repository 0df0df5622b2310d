Partial Public Class CIO
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'lblOutput3
        '
        Me.lblOutput3.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput3.TabIndex = 214
        Me.lblOutput3.Text = "3"
        Me.lblOutput3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput4
        '
        Me.lblOutput4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput4.Location = New System.Drawing.Point(8, 92)
        Me.lblOutput4.Name = "lblOutput4"
        Me.lblOutput4.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput4.TabIndex = 221
        Me.lblOutput4.Text = "4"
        Me.lblOutput4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput5
        '
        Me.lblOutput5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput5.Location = New System.Drawing.Point(8, 117)
        Me.lblOutput5.Name = "lblOutput5"
        Me.lblOutput5.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput5.TabIndex = 230
        Me.lblOutput5.Text = "5"
        Me.lblOutput5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput6
        '
        Me.lblOutput6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput6.Location = New System.Drawing.Point(8, 138)
        Me.lblOutput6.Name = "lblOutput6"
        Me.lblOutput6.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput6.TabIndex = 237
        Me.lblOutput6.Text = "6"
        Me.lblOutput6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput7
        '
        Me.lblOutput7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput7.Location = New System.Drawing.Point(8, 159)
        Me.lblOutput7.Name = "lblOutput7"
        Me.lblOutput7.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput7.TabIndex = 244
        Me.lblOutput7.Text = "7"
        Me.lblOutput7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput8
        '
        Me.lblOutput8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput8.Location = New System.Drawing.Point(8, 180)
        Me.lblOutput8.Name = "lblOutput8"
        Me.lblOutput8.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput8.TabIndex = 251
        Me.lblOutput8.Text = "8"
        Me.lblOutput8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput9
        '
        Me.lblOutput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput9.Location = New System.Drawing.Point(8, 205)
        Me.lblOutput9.Name = "lblOutput9"
        Me.lblOutput9.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput9.TabIndex = 260
        Me.lblOutput9.Text = "9"
        Me.lblOutput9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput10
        '
        Me.lblOutput10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput10.Location = New System.Drawing.Point(8, 226)
        Me.lblOutput10.Name = "lblOutput10"
        Me.lblOutput10.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput10.TabIndex = 267
        Me.lblOutput10.Text = "10"
        Me.lblOutput10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput11
        '
        Me.lblOutput11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput11.Location = New System.Drawing.Point(8, 247)
        Me.lblOutput11.Name = "lblOutput11"
        Me.lblOutput11.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput11.TabIndex = 274
        Me.lblOutput11.Text = "11"
        Me.lblOutput11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput12
        '
        Me.lblOutput12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput12.Location = New System.Drawing.Point(8, 268)
        Me.lblOutput12.Name = "lblOutput12"
        Me.lblOutput12.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput12.TabIndex = 281
        Me.lblOutput12.Text = "12"
        Me.lblOutput12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput13
        '
        Me.lblOutput13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput13.Location = New System.Drawing.Point(8, 293)
        Me.lblOutput13.Name = "lblOutput13"
        Me.lblOutput13.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput13.TabIndex = 290
        Me.lblOutput13.Text = "13"
        Me.lblOutput13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput14
        '
        Me.lblOutput14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput14.Location = New System.Drawing.Point(8, 314)
        Me.lblOutput14.Name = "lblOutput14"
        Me.lblOutput14.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput14.TabIndex = 297
        Me.lblOutput14.Text = "14"
        Me.lblOutput14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput15
        '
        Me.lblOutput15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput15.Location = New System.Drawing.Point(8, 335)
        Me.lblOutput15.Name = "lblOutput15"
        Me.lblOutput15.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput15.TabIndex = 304
        Me.lblOutput15.Text = "15"
        Me.lblOutput15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput16
        '
        Me.lblOutput16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput16.Location = New System.Drawing.Point(8, 356)
        Me.lblOutput16.Name = "lblOutput16"
        Me.lblOutput16.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput16.TabIndex = 311
        Me.lblOutput16.Text = "16"
        Me.lblOutput16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput1
        '
        Me.lblOutput1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput1.Location = New System.Drawing.Point(8, 29)
        Me.lblOutput1.Name = "lblOutput1"
        Me.lblOutput1.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput1.TabIndex = 200
        Me.lblOutput1.Text = "1"
        Me.lblOutput1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSWOut
        '
        Me.lblSWOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSWOut.Location = New System.Drawing.Point(13, 9)
        Me.lblSWOut.Name = "lblSWOut"
        Me.lblSWOut.Size = New System.Drawing.Size(32, 16)
        Me.lblSWOut.TabIndex = 192
        Me.lblSWOut.Text = "SW#"
        Me.lblSWOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCctModeOut
        '
        Me.lblCctModeOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctModeOut.Location = New System.Drawing.Point(200, 9)
        Me.lblCctModeOut.Name = "lblCctModeOut"
        Me.lblCctModeOut.Size = New System.Drawing.Size(46, 16)
        Me.lblCctModeOut.TabIndex = 195
        Me.lblCctModeOut.Text = "Invert"
        Me.lblCctModeOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctModeOut.valrevexDpName = "Cct Mode"
        Me.lblCctModeOut.valrevexGrpIndex = 1
        '
        'lblCctDelayOut
        '
        Me.lblCctDelayOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctDelayOut.Location = New System.Drawing.Point(128, 9)
        Me.lblCctDelayOut.Name = "lblCctDelayOut"
        Me.lblCctDelayOut.Size = New System.Drawing.Size(65, 16)
        Me.lblCctDelayOut.TabIndex = 194
        Me.lblCctDelayOut.Text = "Delay"
        Me.lblCctDelayOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctDelayOut.valrevexDpName = "Cct Delay"
        Me.lblCctDelayOut.valrevexGrpIndex = 1
        '
        'FarEndState4
        '
        Me.FarEndState4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FarEndState4.Location = New System.Drawing.Point(160, 299)
        Me.FarEndState4.Name = "FarEndState4"
        Me.FarEndState4.Size = New System.Drawing.Size(216, 72)
        Me.FarEndState4.TabIndex = 318
        Me.FarEndState4.Text = "State of Far-end Contacts  ->"
        Me.FarEndState4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarEndState4.Visible = False
        '
        'FarEndState1
        '
        Me.FarEndState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FarEndState1.Location = New System.Drawing.Point(160, 36)
        Me.FarEndState1.Name = "FarEndState1"
        Me.FarEndState1.Size = New System.Drawing.Size(216, 72)
        Me.FarEndState1.TabIndex = 228
        Me.FarEndState1.Text = "State of Far-end Contacts  ->"
        Me.FarEndState1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarEndState1.Visible = False
        '
        'FarEndState3
        '
        Me.FarEndState3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FarEndState3.Location = New System.Drawing.Point(160, 211)
        Me.FarEndState3.Name = "FarEndState3"
        Me.FarEndState3.Size = New System.Drawing.Size(216, 72)
        Me.FarEndState3.TabIndex = 288
        Me.FarEndState3.Text = "State of Far-end Contacts  ->"
        Me.FarEndState3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarEndState3.Visible = False
        '
        'FarEndState2
        '
        Me.FarEndState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FarEndState2.Location = New System.Drawing.Point(160, 123)
        Me.FarEndState2.Name = "FarEndState2"
        Me.FarEndState2.Size = New System.Drawing.Size(216, 72)
        Me.FarEndState2.TabIndex = 258
        Me.FarEndState2.Text = "State of Far-end Contacts  ->"
        Me.FarEndState2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarEndState2.Visible = False
        '
        'CIO
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "CIO"
        Me.Size = New System.Drawing.Size(504, 475)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabStatus.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbIOBoardStatus.ResumeLayout(False)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBC96Setup.ResumeLayout(False)
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcvBC96, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbStatusNMS.ResumeLayout(False)
        Me.TabCIn.ResumeLayout(False)
        Me.grbSwitchIO.ResumeLayout(False)
        Me.TabCOut.ResumeLayout(False)
        Me.grbCout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
