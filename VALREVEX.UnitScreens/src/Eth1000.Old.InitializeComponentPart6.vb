Partial Public Class Eth1000
    Inherits UnitBaseControl


    'NOTE: The following procedure is required by the Visual Basic Designer
    'It can be modified using the Visual Basic Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eth1000))
        '
        'Tdm2
        '
        Me.Tdm2.Location = New System.Drawing.Point(114, 18)
        Me.Tdm2.Name = "Tdm2"
        Me.Tdm2.Size = New System.Drawing.Size(88, 18)
        Me.Tdm2.TabIndex = 2
        Me.Tdm2.Text = "TDM pipe #2"
        '
        'Tdm1
        '
        Me.Tdm1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm1.Checked = True
        Me.Tdm1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm1.Location = New System.Drawing.Point(8, 18)
        Me.Tdm1.Name = "Tdm1"
        Me.Tdm1.Size = New System.Drawing.Size(88, 18)
        Me.Tdm1.TabIndex = 1
        Me.Tdm1.TabStop = True
        Me.Tdm1.Text = "TDM pipe #1"
        '
        'clrQueueCounts1
        '
        Me.clrQueueCounts1.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrQueueCounts1.BackColor = System.Drawing.SystemColors.Control
        Me.clrQueueCounts1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrQueueCounts1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrQueueCounts1.ForeColor = System.Drawing.Color.Black
        Me.clrQueueCounts1.Location = New System.Drawing.Point(246, 356)
        Me.clrQueueCounts1.Name = "clrQueueCounts1"
        Me.clrQueueCounts1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrQueueCounts1.Size = New System.Drawing.Size(124, 21)
        Me.clrQueueCounts1.TabIndex = 731
        Me.clrQueueCounts1.Text = "Clear Queue Counts"
        Me.clrQueueCounts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrQueueCounts1.UseVisualStyleBackColor = False
        Me.clrQueueCounts1.valrevexDisableBackColor = False
        Me.clrQueueCounts1.valrevexDisableText = False
        Me.clrQueueCounts1.valrevexDpName = "clrTdm1Counts"
        Me.clrQueueCounts1.valrevexGrpIndex = 55
        '
        'TabAdvanced
        '
        Me.TabAdvanced.BackColor = System.Drawing.SystemColors.Control
        Me.TabAdvanced.Controls.Add(Me.grbAdvancedMessage)
        Me.TabAdvanced.Controls.Add(Me.grbPTunkAssignments)
        Me.TabAdvanced.Location = New System.Drawing.Point(4, 23)
        Me.TabAdvanced.Name = "TabAdvanced"
        Me.TabAdvanced.Size = New System.Drawing.Size(192, 73)
        Me.TabAdvanced.TabIndex = 22
        Me.TabAdvanced.Text = "Advanced"
        '
        'grbAdvancedMessage
        '
        Me.grbAdvancedMessage.Controls.Add(Me.lblMessage2)
        Me.grbAdvancedMessage.Controls.Add(Me.lblMessage1)
        Me.grbAdvancedMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAdvancedMessage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbAdvancedMessage.Location = New System.Drawing.Point(44, 8)
        Me.grbAdvancedMessage.Name = "grbAdvancedMessage"
        Me.grbAdvancedMessage.Size = New System.Drawing.Size(568, 111)
        Me.grbAdvancedMessage.TabIndex = 355
        Me.grbAdvancedMessage.TabStop = False
        '
        'lblMessage2
        '
        Me.lblMessage2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblMessage2.Location = New System.Drawing.Point(54, 54)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(446, 48)
        Me.lblMessage2.TabIndex = 1
        Me.lblMessage2.Text = resources.GetString("lblMessage2.Text")
        Me.lblMessage2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMessage1
        '
        Me.lblMessage1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblMessage1.Location = New System.Drawing.Point(54, 16)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(476, 32)
        Me.lblMessage1.TabIndex = 0
        Me.lblMessage1.Text = "NOTE:  VID assignments below are common for all local ""P-Trunk"" and ""QinP-Trunk""" & _
    " ports.     Default VID assignment is (4000+(D-PVLAN ID)). Any non-default settings" & _
    " are shown in bold."
        Me.lblMessage1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbPTunkAssignments
        '
        Me.grbPTunkAssignments.Controls.Add(Me.cmdSetDefaults)
        Me.grbPTunkAssignments.Controls.Add(Me.ValrevexGbePTrunk1)
        Me.grbPTunkAssignments.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbPTunkAssignments.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPTunkAssignments.Location = New System.Drawing.Point(44, 130)
        Me.grbPTunkAssignments.Name = "grbPTunkAssignments"
        Me.grbPTunkAssignments.Size = New System.Drawing.Size(568, 398)
        Me.grbPTunkAssignments.TabIndex = 354
        Me.grbPTunkAssignments.TabStop = False
        Me.grbPTunkAssignments.Text = "VID assignments for D-PVLAN trunks"
        '
        'cmdSetDefaults
        '
        Me.cmdSetDefaults.Appearance = System.Windows.Forms.Appearance.Button
        Me.cmdSetDefaults.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDefaults.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSetDefaults.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdSetDefaults.ForeColor = System.Drawing.Color.Black
        Me.cmdSetDefaults.Location = New System.Drawing.Point(288, 364)
        Me.cmdSetDefaults.Name = "cmdSetDefaults"
        Me.cmdSetDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDefaults.Size = New System.Drawing.Size(88, 24)
        Me.cmdSetDefaults.TabIndex = 857
        Me.cmdSetDefaults.Text = "Defaults"
        Me.cmdSetDefaults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdSetDefaults.UseVisualStyleBackColor = False
        Me.cmdSetDefaults.valrevexDisableBackColor = False
        Me.cmdSetDefaults.valrevexDisableText = False
        Me.cmdSetDefaults.valrevexDpName = "SetDefaults"
        Me.cmdSetDefaults.valrevexGrpIndex = 55
        Me.cmdSetDefaults.Visible = False
        '
        'ValrevexGbePTrunk1
        '
        Me.ValrevexGbePTrunk1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbePTrunk1.Location = New System.Drawing.Point(18, 18)
        Me.ValrevexGbePTrunk1.Name = "ValrevexGbePTrunk1"
        Me.ValrevexGbePTrunk1.Size = New System.Drawing.Size(540, 340)
        Me.ValrevexGbePTrunk1.TabIndex = 0
        Me.ValrevexGbePTrunk1.valrevexGrpIndex = 15
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'cmdPreset
        '
        Me.cmdPreset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPreset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreset.Location = New System.Drawing.Point(163, 104)
        Me.cmdPreset.Name = "cmdPreset"
        Me.cmdPreset.Size = New System.Drawing.Size(75, 23)
        Me.cmdPreset.TabIndex = 1
        Me.cmdPreset.Text = "OK"
        Me.cmdPreset.UseVisualStyleBackColor = False
        '
        'EtherType
        '
        Me.EtherType.BackColor = System.Drawing.SystemColors.Window
        Me.EtherType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtherType.ForeColor = System.Drawing.Color.Black
        Me.EtherType.Location = New System.Drawing.Point(40, 37)
        Me.EtherType.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EtherType.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EtherType.Name = "EtherType"
        Me.EtherType.Size = New System.Drawing.Size(64, 21)
        Me.EtherType.TabIndex = 851
        Me.EtherType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EtherType.valrevexDpMax = 65535
        Me.EtherType.valrevexDpMin = 0
        Me.EtherType.valrevexDpName = "EtherType"
        Me.EtherType.valrevexGrpIndex = 3
        Me.EtherType.Visible = False
        '
        'Eth1000
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "Eth1000"
        Me.Size = New System.Drawing.Size(700, 694)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.grbTdmMonitor.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPorts.ResumeLayout(False)
        Me.grbPaddleboard.ResumeLayout(False)
        Me.grbPeaks.ResumeLayout(False)
        Me.grbSlots.ResumeLayout(False)
        Me.TabTdm.ResumeLayout(False)
        Me.grbLoadDefaults.ResumeLayout(False)
        Me.grbSecurity.ResumeLayout(False)
        Me.grbNetworkSetup.ResumeLayout(False)
        Me.grbTdmSetup.ResumeLayout(False)
        Me.TabLine.ResumeLayout(False)
        Me.grbSide.ResumeLayout(False)
        Me.grbTdm.ResumeLayout(False)
        Me.grbLine.ResumeLayout(False)
        Me.TabSummary.ResumeLayout(False)
        Me.grbEther.ResumeLayout(False)
        Me.grbLearnSetup.ResumeLayout(False)
        Me.TabDetails.ResumeLayout(False)
        Me.grbOutputRateLimit.ResumeLayout(False)
        Me.grbPortStatus.ResumeLayout(False)
        Me.grbRateLimit.ResumeLayout(False)
        Me.grbPriorityAlg.ResumeLayout(False)
        Me.grbPortConfig.ResumeLayout(False)
        Me.grbPortSel1.ResumeLayout(False)
        Me.grbSfpStatus.ResumeLayout(False)
        Me.TabQvLans.ResumeLayout(False)
        Me.grbPvlanMembers.ResumeLayout(False)
        Me.grbPortSel2.ResumeLayout(False)
        Me.grbPortType.ResumeLayout(False)
        CType(Me.DfltQvid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbFiltering.ResumeLayout(False)
        Me.grbQVLanStaticMembers.ResumeLayout(False)
        Me.QvPanel.ResumeLayout(False)
        Me.grbDefaultId.ResumeLayout(False)
        CType(Me.DefaultQvid9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPortStats.ResumeLayout(False)
        Me.grbStatsMode.ResumeLayout(False)
        Me.grbPortSel.ResumeLayout(False)
        Me.grbPortConfig01.ResumeLayout(False)
        Me.grbFrameCounts.ResumeLayout(False)
        CType(Me.Multi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMacTable.ResumeLayout(False)
        Me.grbMacSetup1.ResumeLayout(False)
        Me.MacTabControl.ResumeLayout(False)
        Me.tpAllowed.ResumeLayout(False)
        Me.grbAllowedSel.ResumeLayout(False)
        Me.grbAllowed.ResumeLayout(False)
        Me.grbEdit.ResumeLayout(False)
        Me.tpMacTable.ResumeLayout(False)
        Me.grbMacTable.ResumeLayout(False)
        CType(Me.QvidSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvLanSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMacToDelete.ResumeLayout(False)
        Me.TabTraffPass.ResumeLayout(False)
        Me.grbTrafficPassed.ResumeLayout(False)
        Me.grbTdmSel.ResumeLayout(False)
        Me.TabTraffLost.ResumeLayout(False)
        Me.grbTrafficLost.ResumeLayout(False)
        Me.grbTdmSelect.ResumeLayout(False)
        Me.TabAdvanced.ResumeLayout(False)
        Me.grbAdvancedMessage.ResumeLayout(False)
        Me.grbPTunkAssignments.ResumeLayout(False)
        CType(Me.EtherType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
