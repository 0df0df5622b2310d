Partial Class IPSU2
    Inherits UnitBaseControl


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblTbosNode1
        '
        Me.lblTbosNode1.TabIndex = 62
        Me.lblTbosNode1.Text = "Node"
        Me.lblTbosNode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosNode1.valrevexDpName = "TbosNode"
        Me.lblTbosNode1.valrevexGrpIndex = CType(2, Short)
        '
        'TbosNode3
        '
        Me.TbosNode3.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode3.ForeColor = System.Drawing.Color.Black
        Me.TbosNode3.Location = New System.Drawing.Point(136, 93)
        Me.TbosNode3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode3.Name = "TbosNode3"
        Me.TbosNode3.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode3.TabIndex = 47
        Me.TbosNode3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode3.valrevexDpArrayIndex = 2
        Me.TbosNode3.valrevexDpMax = 255
        Me.TbosNode3.valrevexDpMin = 0
        Me.TbosNode3.valrevexDpName = "TbosNode"
        Me.TbosNode3.valrevexGrpIndex = CType(2, Short)
        '
        'TbosRing8
        '
        Me.TbosRing8.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing8.ForeColor = System.Drawing.Color.Black
        Me.TbosRing8.Location = New System.Drawing.Point(80, 208)
        Me.TbosRing8.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing8.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing8.Name = "TbosRing8"
        Me.TbosRing8.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing8.TabIndex = 56
        Me.TbosRing8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing8.valrevexDpArrayIndex = 7
        Me.TbosRing8.valrevexDpMax = 255
        Me.TbosRing8.valrevexDpMin = 0
        Me.TbosRing8.valrevexDpName = "TbosRing"
        Me.TbosRing8.valrevexGrpIndex = CType(2, Short)
        '
        'TbosRing7
        '
        Me.TbosRing7.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing7.ForeColor = System.Drawing.Color.Black
        Me.TbosRing7.Location = New System.Drawing.Point(80, 185)
        Me.TbosRing7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing7.Name = "TbosRing7"
        Me.TbosRing7.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing7.TabIndex = 54
        Me.TbosRing7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing7.valrevexDpArrayIndex = 6
        Me.TbosRing7.valrevexDpMax = 255
        Me.TbosRing7.valrevexDpMin = 0
        Me.TbosRing7.valrevexDpName = "TbosRing"
        Me.TbosRing7.valrevexGrpIndex = CType(2, Short)
        '
        'lblTbosRing1
        '
        Me.lblTbosRing1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRing1.Location = New System.Drawing.Point(80, 25)
        Me.lblTbosRing1.Name = "lblTbosRing1"
        Me.lblTbosRing1.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosRing1.TabIndex = 61
        Me.lblTbosRing1.Text = "Ring"
        Me.lblTbosRing1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosRing1.valrevexDpName = "TbosRing"
        Me.lblTbosRing1.valrevexGrpIndex = CType(2, Short)
        '
        'TbosNode7
        '
        Me.TbosNode7.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode7.ForeColor = System.Drawing.Color.Black
        Me.TbosNode7.Location = New System.Drawing.Point(136, 185)
        Me.TbosNode7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode7.Name = "TbosNode7"
        Me.TbosNode7.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode7.TabIndex = 55
        Me.TbosNode7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode7.valrevexDpArrayIndex = 6
        Me.TbosNode7.valrevexDpMax = 255
        Me.TbosNode7.valrevexDpMin = 0
        Me.TbosNode7.valrevexDpName = "TbosNode"
        Me.TbosNode7.valrevexGrpIndex = CType(2, Short)
        '
        'TbosNode6
        '
        Me.TbosNode6.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode6.ForeColor = System.Drawing.Color.Black
        Me.TbosNode6.Location = New System.Drawing.Point(136, 162)
        Me.TbosNode6.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode6.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode6.Name = "TbosNode6"
        Me.TbosNode6.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode6.TabIndex = 53
        Me.TbosNode6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode6.valrevexDpArrayIndex = 5
        Me.TbosNode6.valrevexDpMax = 255
        Me.TbosNode6.valrevexDpMin = 0
        Me.TbosNode6.valrevexDpName = "TbosNode"
        Me.TbosNode6.valrevexGrpIndex = CType(2, Short)
        '
        'TbosRing1
        '
        Me.TbosRing1.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing1.ForeColor = System.Drawing.Color.Black
        Me.TbosRing1.Location = New System.Drawing.Point(80, 47)
        Me.TbosRing1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing1.Name = "TbosRing1"
        Me.TbosRing1.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing1.TabIndex = 42
        Me.TbosRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing1.valrevexDpMax = 255
        Me.TbosRing1.valrevexDpMin = 0
        Me.TbosRing1.valrevexDpName = "TbosRing"
        Me.TbosRing1.valrevexGrpIndex = CType(2, Short)
        '
        'TbosRing3
        '
        Me.TbosRing3.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing3.ForeColor = System.Drawing.Color.Black
        Me.TbosRing3.Location = New System.Drawing.Point(80, 93)
        Me.TbosRing3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing3.Name = "TbosRing3"
        Me.TbosRing3.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing3.TabIndex = 46
        Me.TbosRing3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing3.valrevexDpArrayIndex = 2
        Me.TbosRing3.valrevexDpMax = 255
        Me.TbosRing3.valrevexDpMin = 0
        Me.TbosRing3.valrevexDpName = "TbosRing"
        Me.TbosRing3.valrevexGrpIndex = CType(2, Short)
        '
        'lblElement07
        '
        Me.lblElement07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement07.Location = New System.Drawing.Point(36, 185)
        Me.lblElement07.Name = "lblElement07"
        Me.lblElement07.Size = New System.Drawing.Size(35, 21)
        Me.lblElement07.TabIndex = 102
        Me.lblElement07.Text = "07"
        Me.lblElement07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IPSU2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "IPSU2"
        Me.Size = New System.Drawing.Size(517, 548)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabStatus.ResumeLayout(False)
        Me.grbIpsuInfo.ResumeLayout(False)
        Me.grbStatusServiceUnit.ResumeLayout(False)
        Me.grbStatusNode.ResumeLayout(False)
        Me.grbStatusNMS.ResumeLayout(False)
        Me.TabSetup.ResumeLayout(False)
        Me.grbSoftware.ResumeLayout(False)
        Me.grbSoftware.PerformLayout()
        Me.grbDateTime.ResumeLayout(False)
        Me.grbDateTime.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grbSetupNode.ResumeLayout(False)
        Me.grbSetupServiceUnit.ResumeLayout(False)
        CType(Me.MaxHops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSetupOverhead.ResumeLayout(False)
        Me.TabTbos.ResumeLayout(False)
        Me.tabTbosIn.ResumeLayout(False)
        Me.tpNetworkElements.ResumeLayout(False)
        Me.grbNetworkElement.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tabNetSetup.ResumeLayout(False)
        Me.grbTbos.ResumeLayout(False)
        Me.grbNetworkSetup.ResumeLayout(False)
        CType(Me.TbosNode16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
