Partial Class T1E1
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.lblT1E1Monitor_4.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Monitor_4.TabIndex = 243
        Me.lblT1E1Monitor_4.Text = "T1/E1 #4"
        Me.lblT1E1Monitor_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblT1E1Monitor_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Monitor_3.Location = New System.Drawing.Point(263, 12)
        Me.lblT1E1Monitor_3.Name = "lblT1E1Monitor_3"
        Me.lblT1E1Monitor_3.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Monitor_3.TabIndex = 242
        Me.lblT1E1Monitor_3.Text = "T1/E1 #3"
        Me.lblT1E1Monitor_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblT1E1Monitor_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Monitor_2.Location = New System.Drawing.Point(182, 12)
        Me.lblT1E1Monitor_2.Name = "lblT1E1Monitor_2"
        Me.lblT1E1Monitor_2.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Monitor_2.TabIndex = 241
        Me.lblT1E1Monitor_2.Text = "T1/E1 #2"
        Me.lblT1E1Monitor_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblT1E1Monitor_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Monitor_1.Location = New System.Drawing.Point(101, 12)
        Me.lblT1E1Monitor_1.Name = "lblT1E1Monitor_1"
        Me.lblT1E1Monitor_1.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Monitor_1.TabIndex = 240
        Me.lblT1E1Monitor_1.Text = "T1/E1 #1"
        Me.lblT1E1Monitor_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbVtTuSelection)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(678, 473)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT/TU"
        Me.TabJvtData.ToolTipText = "Traffic Data"
        '
        'grbVtTuSelection
        '
        Me.grbVtTuSelection.Controls.Add(Me.rbSlot7)
        Me.grbVtTuSelection.Controls.Add(Me.rbSlot6)
        Me.grbVtTuSelection.Controls.Add(Me.rbSlot5)
        Me.grbVtTuSelection.Controls.Add(Me.rbSlot4)
        Me.grbVtTuSelection.Controls.Add(Me.rbSlot3)
        Me.grbVtTuSelection.Controls.Add(Me.rbSlot2)
        Me.grbVtTuSelection.Controls.Add(Me.rbSlot1)
        Me.grbVtTuSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVtTuSelection.Location = New System.Drawing.Point(49, 30)
        Me.grbVtTuSelection.Name = "grbVtTuSelection"
        Me.grbVtTuSelection.Size = New System.Drawing.Size(570, 44)
        Me.grbVtTuSelection.TabIndex = 279
        Me.grbVtTuSelection.TabStop = False
        Me.grbVtTuSelection.Text = "VT/TU"
        '
        'rbSlot7
        '
        Me.rbSlot7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rbSlot7.Location = New System.Drawing.Point(468, 16)
        Me.rbSlot7.Name = "rbSlot7"
        Me.rbSlot7.Size = New System.Drawing.Size(75, 22)
        Me.rbSlot7.TabIndex = 286
        Me.rbSlot7.Text = "T1/E1 #7"
        '
        'rbSlot6
        '
        Me.rbSlot6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rbSlot6.Location = New System.Drawing.Point(391, 16)
        Me.rbSlot6.Name = "rbSlot6"
        Me.rbSlot6.Size = New System.Drawing.Size(75, 22)
        Me.rbSlot6.TabIndex = 285
        Me.rbSlot6.Text = "T1/E1 #6"
        '
        'rbSlot5
        '
        Me.rbSlot5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rbSlot5.Location = New System.Drawing.Point(314, 16)
        Me.rbSlot5.Name = "rbSlot5"
        Me.rbSlot5.Size = New System.Drawing.Size(75, 22)
        Me.rbSlot5.TabIndex = 284
        Me.rbSlot5.Text = "T1/E1 #5"
        '
        'rbSlot4
        '
        Me.rbSlot4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rbSlot4.Location = New System.Drawing.Point(237, 16)
        Me.rbSlot4.Name = "rbSlot4"
        Me.rbSlot4.Size = New System.Drawing.Size(75, 22)
        Me.rbSlot4.TabIndex = 283
        Me.rbSlot4.Text = "T1/E1 #4"
        '
        'rbSlot3
        '
        Me.rbSlot3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rbSlot3.Location = New System.Drawing.Point(160, 16)
        Me.rbSlot3.Name = "rbSlot3"
        Me.rbSlot3.Size = New System.Drawing.Size(75, 22)
        Me.rbSlot3.TabIndex = 282
        Me.rbSlot3.Text = "T1/E1 #3"
        '
        'rbSlot2
        '
        Me.rbSlot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rbSlot2.Location = New System.Drawing.Point(83, 16)
        Me.rbSlot2.Name = "rbSlot2"
        Me.rbSlot2.Size = New System.Drawing.Size(75, 22)
        Me.rbSlot2.TabIndex = 281
        Me.rbSlot2.Text = "T1/E1 #2"
        '
        'rbSlot1
        '
        Me.rbSlot1.Checked = True
        Me.rbSlot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rbSlot1.Location = New System.Drawing.Point(7, 16)
        Me.rbSlot1.Name = "rbSlot1"
        Me.rbSlot1.Size = New System.Drawing.Size(75, 22)
        Me.rbSlot1.TabIndex = 280
        Me.rbSlot1.TabStop = True
        Me.rbSlot1.Text = "T1/E1 #1"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(137, 366)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(390, 22)
        Me.pnlLegend.TabIndex = 300
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(248, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 303
        Me.lblV5.Text = "V5 = Start of VT-SPE"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(102, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(114, 16)
        Me.lblV2.TabIndex = 302
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.BackColor = System.Drawing.SystemColors.Control
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(24, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(54, 16)
        Me.lblV1.TabIndex = 301
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.jvtDataTableT1)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Controls.Add(Me.jvtDataTableE1)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtData.Location = New System.Drawing.Point(49, 79)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(570, 281)
        Me.grbJvtData.TabIndex = 287
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtDataTableT1
        '
        Me.jvtDataTableT1.Location = New System.Drawing.Point(92, 35)
        Me.jvtDataTableT1.Name = "jvtDataTableT1"
        Me.jvtDataTableT1.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTableT1.TabIndex = 289
        Me.jvtDataTableT1.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTableT1.valrevexDpName = "DataTable"
        Me.jvtDataTableT1.valrevexDpV5Location = ""
        Me.jvtDataTableT1.valrevexJifMode = valrevexJvtData.JifModes.T1E1
        Me.jvtDataTableT1.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTableT1.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTableT1.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTableT1.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(177, 110)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned.TabIndex = 477
        Me.lblNoAssigned.Text = "There are no Slots assigned"
        Me.lblNoAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAssigned.Visible = False
        '
        'jvtDataTableE1
        '
        Me.jvtDataTableE1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.jvtDataTableE1.Location = New System.Drawing.Point(51, 34)
        Me.jvtDataTableE1.Name = "jvtDataTableE1"
        Me.jvtDataTableE1.Size = New System.Drawing.Size(463, 212)
        Me.jvtDataTableE1.TabIndex = 288
        Me.jvtDataTableE1.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTableE1.valrevexCustomMap = Nothing
        Me.jvtDataTableE1.valrevexDpName = "DataTable"
        Me.jvtDataTableE1.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTableE1.valrevexTifMode = valrevexTtuData.TifModes.T1E1
        Me.jvtDataTableE1.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTableE1.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTableE1.valrevexV5Color = System.Drawing.Color.Blue
        '
        'T1E1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.MainTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "T1E1"
        Me.Size = New System.Drawing.Size(688, 595)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbMode.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMon.ResumeLayout(False)
        Me.grbJvtS.ResumeLayout(False)
        Me.grbJvtS.PerformLayout()
        Me.TabT1E1Status.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.grbTests.ResumeLayout(False)
        Me.grbInputMonitor.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbVtTuSelection.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
