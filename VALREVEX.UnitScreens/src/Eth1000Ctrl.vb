Partial Public Class Eth1000
    Inherits UnitBaseControl

    <Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        ''
        '' lblTopology
        ''
        Me.lblTopology.Location = New System.Drawing.Point(5, 37)
        Me.lblTopology.Name = "lblTopology"
        Me.lblTopology.Size = New System.Drawing.Size(62, 21)
        Me.lblTopology.TabIndex = 596
        Me.lblTopology.Text = "Topology"
        Me.lblTopology.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTopology.valrevexDpName = "Topology"
        Me.lblTopology.valrevexGrpIndex = 1
        ''
        '' Topology1x
        ''
        Me.Topology1x.BackColor = System.Drawing.SystemColors.Window
        Me.Topology1x.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Topology1x.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology1x.ForeColor = System.Drawing.Color.Black
        Me.Topology1x.FormatToType = valrevexComboBox.FormatType.None
        Me.Topology1x.ItemHeight = 13
        Me.Topology1x.Location = New System.Drawing.Point(76, 37)
        Me.Topology1x.MaxDropDownItems = 15
        Me.Topology1x.Name = "Topology1x"
        Me.Topology1x.Size = New System.Drawing.Size(125, 21)
        Me.Topology1x.TabIndex = 594
        Me.Topology1x.valrevexDisableText = False
        Me.Topology1x.valrevexDpAdditionalValue = "0"
        Me.Topology1x.valrevexDpMax = 0
        Me.Topology1x.valrevexDpMin = 0
        Me.Topology1x.valrevexDpName = "Topology"
        Me.Topology1x.valrevexGrpIndex = 1
        ''
        '' GbeTdmSlotsContainer
        ''
        Me.GbeTdmSlotsContainer.FibreFormatSDH = False
        Me.GbeTdmSlotsContainer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbeTdmSlotsContainer.Location = New System.Drawing.Point(6, 60)
        Me.GbeTdmSlotsContainer.Name = "GbeTdmSlotsContainer"
        Me.GbeTdmSlotsContainer.Size = New System.Drawing.Size(587, 336)
        Me.GbeTdmSlotsContainer.TabIndex = 608
        Me.GbeTdmSlotsContainer.valrevexGrpIndex = 1
        ''
        '' ValrevexGbeTdmIn1
        ''
        Me.ValrevexGbeTdmIn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeTdmIn1.Location = New System.Drawing.Point(16, 60)
        Me.ValrevexGbeTdmIn1.Name = "ValrevexGbeTdmIn1"
        Me.ValrevexGbeTdmIn1.Size = New System.Drawing.Size(587, 336)
        Me.ValrevexGbeTdmIn1.TabIndex = 609
        Me.ValrevexGbeTdmIn1.TdmMode = Nothing
        Me.ValrevexGbeTdmIn1.valrevexGrpIndex = 1
        ''
        '' TabLine
        ''
        Me.TabLine.BackColor = System.Drawing.SystemColors.Control
        Me.TabLine.Controls.Add(Me.grbSide)
        Me.TabLine.Controls.Add(Me.grbTdm)
        Me.TabLine.Controls.Add(Me.grbLine)
        Me.TabLine.Location = New System.Drawing.Point(4, 23)
        Me.TabLine.Name = "TabLine"
        Me.TabLine.Size = New System.Drawing.Size(192, 73)
        Me.TabLine.TabIndex = 19
        Me.TabLine.Text = "Line Monitor"
        ''
        '' grbSide
        ''
        Me.grbSide.Controls.Add(Me.RightButton)
        Me.grbSide.Controls.Add(Me.LeftButton)
        Me.grbSide.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSide.Location = New System.Drawing.Point(536, 4)
        Me.grbSide.Name = "grbSide"
        Me.grbSide.Size = New System.Drawing.Size(92, 60)
        Me.grbSide.TabIndex = 874
        Me.grbSide.TabStop = False
        Me.grbSide.Tag = "0"
        Me.grbSide.Text = "Side"
        ''
        '' RightButton
        ''
        Me.RightButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RightButton.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RightButton.Location = New System.Drawing.Point(16, 34)
        Me.RightButton.Name = "RightButton"
        Me.RightButton.Size = New System.Drawing.Size(54, 18)
        Me.RightButton.TabIndex = 1
        Me.RightButton.Text = "Right"
        ''
        '' LeftButton
        ''
        Me.LeftButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LeftButton.Checked = True
        Me.LeftButton.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LeftButton.Location = New System.Drawing.Point(16, 16)
        Me.LeftButton.Name = "LeftButton"
        Me.LeftButton.Size = New System.Drawing.Size(54, 18)
        Me.LeftButton.TabIndex = 2
        Me.LeftButton.TabStop = True
        Me.LeftButton.Text = "Left"
        ''
        '' grbTdm
        ''
        Me.grbTdm.BackColor = System.Drawing.SystemColors.Control
        Me.grbTdm.Controls.Add(Me.Tdm2Sel)
        Me.grbTdm.Controls.Add(Me.Tdm1Sel)
        Me.grbTdm.Controls.Add(Me.Tdm4Sel)
        Me.grbTdm.Controls.Add(Me.Tdm3Sel)
        Me.grbTdm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTdm.Location = New System.Drawing.Point(6, 4)
        Me.grbTdm.Name = "grbTdm"
        Me.grbTdm.Size = New System.Drawing.Size(522, 60)
        Me.grbTdm.TabIndex = 873
        Me.grbTdm.TabStop = False
        Me.grbTdm.Tag = "0"
        Me.grbTdm.Text = "TDM pipe Select"
        ''
        '' Tdm2Sel
        ''
        Me.Tdm2Sel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm2Sel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm2Sel.Location = New System.Drawing.Point(151, 26)
        Me.Tdm2Sel.Name = "Tdm2Sel"
        Me.Tdm2Sel.Size = New System.Drawing.Size(88, 18)
        Me.Tdm2Sel.TabIndex = 2
        Me.Tdm2Sel.Text = "TDM pipe #2"
        ''
        '' Tdm1Sel
        ''
        Me.Tdm1Sel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm1Sel.Checked = True
        Me.Tdm1Sel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm1Sel.Location = New System.Drawing.Point(21, 26)
        Me.Tdm1Sel.Name = "Tdm1Sel"
        Me.Tdm1Sel.Size = New System.Drawing.Size(88, 18)
        Me.Tdm1Sel.TabIndex = 1
        Me.Tdm1Sel.TabStop = True
        Me.Tdm1Sel.Text = "TDM pipe #1"
        ''
        '' Tdm4Sel
        ''
        Me.Tdm4Sel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm4Sel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm4Sel.Location = New System.Drawing.Point(411, 26)
        Me.Tdm4Sel.Name = "Tdm4Sel"
        Me.Tdm4Sel.Size = New System.Drawing.Size(88, 18)
        Me.Tdm4Sel.TabIndex = 4
        Me.Tdm4Sel.Text = "TDM pipe #4"
        ''
        '' Tdm3Sel
        ''
        Me.Tdm3Sel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm3Sel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm3Sel.Location = New System.Drawing.Point(281, 26)
        Me.Tdm3Sel.Name = "Tdm3Sel"
        Me.Tdm3Sel.Size = New System.Drawing.Size(88, 18)
        Me.Tdm3Sel.TabIndex = 3
        Me.Tdm3Sel.Text = "TDM pipe #3"
        ''
        '' grbLine
        ''
        Me.grbLine.Controls.Add(Me.clrCvCounts)
        Me.grbLine.Controls.Add(Me.lblPortMode1)
        Me.grbLine.Controls.Add(Me.ValrevexGbeLineL)
        Me.grbLine.Controls.Add(Me.ValrevexGbeLineR)
        Me.grbLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLine.Location = New System.Drawing.Point(6, 72)
        Me.grbLine.Name = "grbLine"
        Me.grbLine.Size = New System.Drawing.Size(622, 472)
        Me.grbLine.TabIndex = 350
        Me.grbLine.TabStop = False
        Me.grbLine.Text = "Line Port"
        ''
        '' clrCvCounts
        ''
        Me.clrCvCounts.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCvCounts.BackColor = System.Drawing.SystemColors.Control
        Me.clrCvCounts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCvCounts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCvCounts.ForeColor = System.Drawing.Color.Black
        Me.clrCvCounts.Location = New System.Drawing.Point(256, 444)
        Me.clrCvCounts.Name = "clrCvCounts"
        Me.clrCvCounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCvCounts.Size = New System.Drawing.Size(110, 21)
        Me.clrCvCounts.TabIndex = 873
        Me.clrCvCounts.Text = "Clear CV Counts"
        Me.clrCvCounts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCvCounts.UseVisualStyleBackColor = False
        Me.clrCvCounts.valrevexDisableBackColor = False
        Me.clrCvCounts.valrevexDisableText = False
        Me.clrCvCounts.valrevexDpName = "clrCvCount"
        Me.clrCvCounts.valrevexGrpIndex = 55
        ''
        '' lblPortMode1
        ''
        Me.lblPortMode1.BackColor = System.Drawing.SystemColors.Control
        Me.lblPortMode1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPortMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortMode1.ForeColor = System.Drawing.Color.Black
        Me.lblPortMode1.FormatToType = valrevexLabel.FormatType.None
        Me.lblPortMode1.Location = New System.Drawing.Point(380, 444)
        Me.lblPortMode1.Name = "lblPortMode1"
        Me.lblPortMode1.Size = New System.Drawing.Size(16, 18)
        Me.lblPortMode1.TabIndex = 867
        Me.lblPortMode1.Text = "-"
        Me.lblPortMode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPortMode1.valrevexDisableBackColor = False
        Me.lblPortMode1.valrevexDisableText = False
        Me.lblPortMode1.valrevexDpName = "PortMode"
        Me.lblPortMode1.valrevexGrpIndex = 1
        Me.lblPortMode1.Visible = False
        ''
        '' ValrevexGbeLineL
        ''
        Me.ValrevexGbeLineL.FibreFormatSDH = False
        Me.ValrevexGbeLineL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeLineL.FirmwareVersion = 0
        Me.ValrevexGbeLineL.Location = New System.Drawing.Point(4, 12)
        Me.ValrevexGbeLineL.Name = "ValrevexGbeLineL"
        Me.ValrevexGbeLineL.PortRate = 24
        Me.ValrevexGbeLineL.SelectedTdm = 0
        Me.ValrevexGbeLineL.Size = New System.Drawing.Size(599, 430)
        Me.ValrevexGbeLineL.TabIndex = 864
        Me.ValrevexGbeLineL.valrevexGrpIndex = 5
        ''
        '' ValrevexGbeLineR
        ''
        Me.ValrevexGbeLineR.FibreFormatSDH = False
        Me.ValrevexGbeLineR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeLineR.FirmwareVersion = 0
        Me.ValrevexGbeLineR.Location = New System.Drawing.Point(4, 12)
        Me.ValrevexGbeLineR.Name = "ValrevexGbeLineR"
        Me.ValrevexGbeLineR.PortRate = 24
        Me.ValrevexGbeLineR.SelectedTdm = 0
        Me.ValrevexGbeLineR.Size = New System.Drawing.Size(599, 430)
        Me.ValrevexGbeLineR.TabIndex = 872
        Me.ValrevexGbeLineR.valrevexGrpIndex = 6
        Me.ValrevexGbeLineR.Visible = False
        ''
        '' TabSummary
        ''
        Me.TabSummary.BackColor = System.Drawing.SystemColors.Control
        Me.TabSummary.Controls.Add(Me.grbEther)
        Me.TabSummary.Controls.Add(Me.grbLearnSetup)
        Me.TabSummary.Location = New System.Drawing.Point(4, 23)
        Me.TabSummary.Name = "TabSummary"
        Me.TabSummary.Size = New System.Drawing.Size(192, 73)
        Me.TabSummary.TabIndex = 7
        Me.TabSummary.Text = "Port Setup"
        ''
        '' grbEther
        ''
        Me.grbEther.Controls.Add(Me.CopyPort)
        Me.grbEther.Controls.Add(Me.ValrevexGbeStatus1)
        Me.grbEther.Controls.Add(Me.ValrevexGbeSummaryEth1)
        Me.grbEther.Controls.Add(Me.ValrevexGbeSummary1)
        Me.grbEther.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEther.Location = New System.Drawing.Point(6, 2)
        Me.grbEther.Name = "grbEther"
        Me.grbEther.Size = New System.Drawing.Size(610, 280)
        Me.grbEther.TabIndex = 83
        Me.grbEther.TabStop = False
        Me.grbEther.Text = "Port Summary"
        ''
        '' CopyPort
        ''
        Me.CopyPort.Appearance = System.Windows.Forms.Appearance.Button
        Me.CopyPort.BackColor = System.Drawing.SystemColors.Control
        Me.CopyPort.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CopyPort.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CopyPort.ForeColor = System.Drawing.Color.Black
        Me.CopyPort.Location = New System.Drawing.Point(269, 232)
        Me.CopyPort.Name = "CopyPort"
        Me.CopyPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CopyPort.Size = New System.Drawing.Size(112, 42)
        Me.CopyPort.TabIndex = 865
        Me.CopyPort.Text = "Copy Port 1 Config to Ports 2-6, G1, G2"
        Me.CopyPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CopyPort.UseVisualStyleBackColor = False
        Me.CopyPort.valrevexDisableBackColor = False
        Me.CopyPort.valrevexDisableText = False
        Me.CopyPort.valrevexDpName = "CopyConfig"
        Me.CopyPort.valrevexGrpIndex = 2
        ''
        '' ValrevexGbeStatus1
        ''
        Me.ValrevexGbeStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeStatus1.Location = New System.Drawing.Point(120, 55)
        Me.ValrevexGbeStatus1.Name = "ValrevexGbeStatus1"
        Me.ValrevexGbeStatus1.Size = New System.Drawing.Size(66, 170)
        Me.ValrevexGbeStatus1.TabIndex = 626
        Me.ValrevexGbeStatus1.valrevexGrpIndex = 4
        ''
        '' ValrevexGbeSummaryEth1
        ''
        Me.ValrevexGbeSummaryEth1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeSummaryEth1.Location = New System.Drawing.Point(244, 55)
        Me.ValrevexGbeSummaryEth1.Name = "ValrevexGbeSummaryEth1"
        Me.ValrevexGbeSummaryEth1.Size = New System.Drawing.Size(172, 171)
        Me.ValrevexGbeSummaryEth1.TabIndex = 866
        Me.ValrevexGbeSummaryEth1.valrevexGrpIndex = 4
        ''
        '' ValrevexGbeSummary1
        ''
        Me.ValrevexGbeSummary1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeSummary1.FirmwareVersion = 40
        Me.ValrevexGbeSummary1.Location = New System.Drawing.Point(2, 12)
        Me.ValrevexGbeSummary1.Name = "ValrevexGbeSummary1"
        Me.ValrevexGbeSummary1.Size = New System.Drawing.Size(560, 220)
        Me.ValrevexGbeSummary1.TabIndex = 0
        Me.ValrevexGbeSummary1.valrevexDisableText = False
        Me.ValrevexGbeSummary1.valrevexGrpIndex = 3
        ''
        '' grbLearnSetup
        ''
        Me.grbLearnSetup.Controls.Add(Me.ValrevexGbeIntruder1)
        Me.grbLearnSetup.Controls.Add(Me.ValrevexGbeSecCount1)
        Me.grbLearnSetup.Controls.Add(Me.LanEntries)
        Me.grbLearnSetup.Controls.Add(Me.lblLanEntries)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus8)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus7)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus6)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus5)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus4)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus3)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus2)
        Me.grbLearnSetup.Controls.Add(Me.SecurityStatus1)
        Me.grbLearnSetup.Controls.Add(Me.ValrevexGbeLearn1)
        Me.grbLearnSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLearnSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbLearnSetup.Location = New System.Drawing.Point(6, 297)
        Me.grbLearnSetup.Name = "grbLearnSetup"
        Me.grbLearnSetup.Size = New System.Drawing.Size(610, 248)
        Me.grbLearnSetup.TabIndex = 351
        Me.grbLearnSetup.TabStop = False
        Me.grbLearnSetup.Text = "Port Security"
        ''
        '' ValrevexGbeIntruder1
        ''
        Me.ValrevexGbeIntruder1.Location = New System.Drawing.Point(244, 46)
        Me.ValrevexGbeIntruder1.Name = "ValrevexGbeIntruder1"
        Me.ValrevexGbeIntruder1.Size = New System.Drawing.Size(114, 170)
        Me.ValrevexGbeIntruder1.TabIndex = 1034
        Me.ValrevexGbeIntruder1.valrevexGrpIndex = 4
        ''
        '' ValrevexGbeSecCount1
        ''
        Me.ValrevexGbeSecCount1.Location = New System.Drawing.Point(518, 46)
        Me.ValrevexGbeSecCount1.Name = "ValrevexGbeSecCount1"
        Me.ValrevexGbeSecCount1.Size = New System.Drawing.Size(76, 172)
        Me.ValrevexGbeSecCount1.TabIndex = 1033
        Me.ValrevexGbeSecCount1.valrevexGrpIndex = 4
        ''
        '' LanEntries
        ''
        Me.LanEntries.BackColor = System.Drawing.SystemColors.Control
        Me.LanEntries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanEntries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanEntries.ForeColor = System.Drawing.Color.Black
        Me.LanEntries.FormatToType = valrevexLabel.FormatType.None
        Me.LanEntries.Location = New System.Drawing.Point(518, 218)
        Me.LanEntries.Name = "LanEntries"
        Me.LanEntries.Size = New System.Drawing.Size(76, 21)
        Me.LanEntries.TabIndex = 1022
        Me.LanEntries.Text = "-"
        Me.LanEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanEntries.valrevexDisableBackColor = False
        Me.LanEntries.valrevexDisableText = False
        Me.LanEntries.valrevexDpName = "AtuCount"
        Me.LanEntries.valrevexGrpIndex = 4
        ''
        '' lblLanEntries
        ''
        Me.lblLanEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanEntries.Location = New System.Drawing.Point(432, 218)
        Me.lblLanEntries.Name = "lblLanEntries"
        Me.lblLanEntries.Size = New System.Drawing.Size(84, 21)
        Me.lblLanEntries.TabIndex = 1021
        Me.lblLanEntries.Text = """LAN"" Entries"
        Me.lblLanEntries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanEntries.valrevexDpName = "MacCount"
        Me.lblLanEntries.valrevexGrpIndex = 4
        ''
        '' SecurityStatus8
        ''
        Me.SecurityStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus8.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus8.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus8.Location = New System.Drawing.Point(116, 195)
        Me.SecurityStatus8.Name = "SecurityStatus8"
        Me.SecurityStatus8.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus8.TabIndex = 1012
        Me.SecurityStatus8.Text = "-"
        Me.SecurityStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus8.valrevexDisableBackColor = False
        Me.SecurityStatus8.valrevexDisableText = False
        Me.SecurityStatus8.valrevexDpName = "SecurityStatus8"
        Me.SecurityStatus8.valrevexGrpIndex = 4
        ''
        '' SecurityStatus7
        ''
        Me.SecurityStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus7.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus7.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus7.Location = New System.Drawing.Point(116, 174)
        Me.SecurityStatus7.Name = "SecurityStatus7"
        Me.SecurityStatus7.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus7.TabIndex = 1011
        Me.SecurityStatus7.Text = "-"
        Me.SecurityStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus7.valrevexDisableBackColor = False
        Me.SecurityStatus7.valrevexDisableText = False
        Me.SecurityStatus7.valrevexDpName = "SecurityStatus7"
        Me.SecurityStatus7.valrevexGrpIndex = 4
        ''
        '' SecurityStatus6
        ''
        Me.SecurityStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus6.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus6.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus6.Location = New System.Drawing.Point(116, 153)
        Me.SecurityStatus6.Name = "SecurityStatus6"
        Me.SecurityStatus6.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus6.TabIndex = 1010
        Me.SecurityStatus6.Text = "-"
        Me.SecurityStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus6.valrevexDisableBackColor = False
        Me.SecurityStatus6.valrevexDisableText = False
        Me.SecurityStatus6.valrevexDpName = "SecurityStatus6"
        Me.SecurityStatus6.valrevexGrpIndex = 4
        ''
        '' SecurityStatus5
        ''
        Me.SecurityStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus5.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus5.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus5.Location = New System.Drawing.Point(116, 132)
        Me.SecurityStatus5.Name = "SecurityStatus5"
        Me.SecurityStatus5.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus5.TabIndex = 1009
        Me.SecurityStatus5.Text = "-"
        Me.SecurityStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus5.valrevexDisableBackColor = False
        Me.SecurityStatus5.valrevexDisableText = False
        Me.SecurityStatus5.valrevexDpName = "SecurityStatus5"
        Me.SecurityStatus5.valrevexGrpIndex = 4
        ''
        '' SecurityStatus4
        ''
        Me.SecurityStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus4.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus4.Location = New System.Drawing.Point(116, 111)
        Me.SecurityStatus4.Name = "SecurityStatus4"
        Me.SecurityStatus4.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus4.TabIndex = 1008
        Me.SecurityStatus4.Text = "-"
        Me.SecurityStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus4.valrevexDisableBackColor = False
        Me.SecurityStatus4.valrevexDisableText = False
        Me.SecurityStatus4.valrevexDpName = "SecurityStatus4"
        Me.SecurityStatus4.valrevexGrpIndex = 4
        ''
        '' SecurityStatus3
        ''
        Me.SecurityStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus3.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus3.Location = New System.Drawing.Point(116, 90)
        Me.SecurityStatus3.Name = "SecurityStatus3"
        Me.SecurityStatus3.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus3.TabIndex = 1007
        Me.SecurityStatus3.Text = "-"
        Me.SecurityStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus3.valrevexDisableBackColor = False
        Me.SecurityStatus3.valrevexDisableText = False
        Me.SecurityStatus3.valrevexDpName = "SecurityStatus3"
        Me.SecurityStatus3.valrevexGrpIndex = 4
        ''
        '' SecurityStatus2
        ''
        Me.SecurityStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus2.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus2.Location = New System.Drawing.Point(116, 69)
        Me.SecurityStatus2.Name = "SecurityStatus2"
        Me.SecurityStatus2.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus2.TabIndex = 1006
        Me.SecurityStatus2.Text = "-"
        Me.SecurityStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus2.valrevexDisableBackColor = False
        Me.SecurityStatus2.valrevexDisableText = False
        Me.SecurityStatus2.valrevexDpName = "SecurityStatus2"
        Me.SecurityStatus2.valrevexGrpIndex = 4
        ''
        '' SecurityStatus1
        ''
        Me.SecurityStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.SecurityStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SecurityStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus1.ForeColor = System.Drawing.Color.Black
        Me.SecurityStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.SecurityStatus1.Location = New System.Drawing.Point(116, 48)
        Me.SecurityStatus1.Name = "SecurityStatus1"
        Me.SecurityStatus1.Size = New System.Drawing.Size(76, 21)
        Me.SecurityStatus1.TabIndex = 1005
        Me.SecurityStatus1.Text = "-"
        Me.SecurityStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecurityStatus1.valrevexDisableBackColor = False
        Me.SecurityStatus1.valrevexDisableText = False
        Me.SecurityStatus1.valrevexDpName = "SecurityStatus1"
        Me.SecurityStatus1.valrevexGrpIndex = 4
        ''
        '' ValrevexGbeLearn1
        ''
        Me.ValrevexGbeLearn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeLearn1.Location = New System.Drawing.Point(2, 16)
        Me.ValrevexGbeLearn1.ModA = 0
        Me.ValrevexGbeLearn1.ModB = 0
        Me.ValrevexGbeLearn1.Name = "ValrevexGbeLearn1"
        Me.ValrevexGbeLearn1.Paddleboard = 0
        Me.ValrevexGbeLearn1.Size = New System.Drawing.Size(600, 204)
        Me.ValrevexGbeLearn1.TabIndex = 1004
        Me.ValrevexGbeLearn1.valrevexGrpIndex = 3
        Me.ValrevexGbeLearn1.FirmwareVersion = 0
        ''
        '' TabDetails
        ''
        Me.TabDetails.BackColor = System.Drawing.SystemColors.Control
        Me.TabDetails.Controls.Add(Me.grbOutputRateLimit)
        Me.TabDetails.Controls.Add(Me.grbPortStatus)
        Me.TabDetails.Controls.Add(Me.grbRateLimit)
        Me.TabDetails.Controls.Add(Me.grbPriorityAlg)
        Me.TabDetails.Controls.Add(Me.grbPortConfig)
        Me.TabDetails.Controls.Add(Me.grbPortSel1)
        Me.TabDetails.Controls.Add(Me.grbSfpStatus)
        Me.TabDetails.Location = New System.Drawing.Point(4, 23)
        Me.TabDetails.Name = "TabDetails"
        Me.TabDetails.Size = New System.Drawing.Size(192, 73)
        Me.TabDetails.TabIndex = 13
        Me.TabDetails.Text = "Port Details"
        ''
        '' grbOutputRateLimit
        ''
        Me.grbOutputRateLimit.Controls.Add(Me.OutRateLimit)
        Me.grbOutputRateLimit.Controls.Add(Me.lblOutRateLimit)
        Me.grbOutputRateLimit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOutputRateLimit.Location = New System.Drawing.Point(68, 290)
        Me.grbOutputRateLimit.Name = "grbOutputRateLimit"
        Me.grbOutputRateLimit.Size = New System.Drawing.Size(536, 43)
        Me.grbOutputRateLimit.TabIndex = 94
        Me.grbOutputRateLimit.TabStop = False
        Me.grbOutputRateLimit.Text = "Output Rate Limit"
        ''
        '' OutRateLimit
        ''
        Me.OutRateLimit.BackColor = System.Drawing.SystemColors.Window
        Me.OutRateLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutRateLimit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutRateLimit.ForeColor = System.Drawing.Color.Black
        Me.OutRateLimit.FormatToType = valrevexComboBox.FormatType.None
        Me.OutRateLimit.ItemHeight = 13
        Me.OutRateLimit.Location = New System.Drawing.Point(116, 14)
        Me.OutRateLimit.MaxDropDownItems = 16
        Me.OutRateLimit.Name = "OutRateLimit"
        Me.OutRateLimit.Size = New System.Drawing.Size(116, 21)
        Me.OutRateLimit.TabIndex = 841
        Me.OutRateLimit.valrevexDisableText = False
        Me.OutRateLimit.valrevexDpAdditionalValue = "-"
        Me.OutRateLimit.valrevexDpMax = 15
        Me.OutRateLimit.valrevexDpMin = 1
        Me.OutRateLimit.valrevexDpName = "OutRateLimit"
        Me.OutRateLimit.valrevexGrpIndex = 3
        ''
        '' lblOutRateLimit
        ''
        Me.lblOutRateLimit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutRateLimit.Location = New System.Drawing.Point(8, 16)
        Me.lblOutRateLimit.Name = "lblOutRateLimit"
        Me.lblOutRateLimit.Size = New System.Drawing.Size(108, 21)
        Me.lblOutRateLimit.TabIndex = 840
        Me.lblOutRateLimit.Text = "Output Rate Limit"
        Me.lblOutRateLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutRateLimit.valrevexDpName = "OutRateLimit"
        Me.lblOutRateLimit.valrevexGrpIndex = 3
        ''
        '' grbPortStatus
        ''
        Me.grbPortStatus.Controls.Add(Me.lblPortStatus)
        Me.grbPortStatus.Controls.Add(Me.ValrevexGbePortStatus1)
        Me.grbPortStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortStatus.Location = New System.Drawing.Point(68, 1)
        Me.grbPortStatus.Name = "grbPortStatus"
        Me.grbPortStatus.Size = New System.Drawing.Size(204, 43)
        Me.grbPortStatus.TabIndex = 93
        Me.grbPortStatus.TabStop = False
        Me.grbPortStatus.Text = "Port Status"
        ''
        '' lblPortStatus
        ''
        Me.lblPortStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortStatus.Location = New System.Drawing.Point(4, 16)
        Me.lblPortStatus.Name = "lblPortStatus"
        Me.lblPortStatus.Size = New System.Drawing.Size(54, 21)
        Me.lblPortStatus.TabIndex = 837
        Me.lblPortStatus.Text = "Status"
        Me.lblPortStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortStatus.valrevexDpName = "EtherportStatus"
        Me.lblPortStatus.valrevexGrpIndex = 4
        ''
        '' ValrevexGbePortStatus1
        ''
        Me.ValrevexGbePortStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexGbePortStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexGbePortStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbePortStatus1.Location = New System.Drawing.Point(66, 16)
        Me.ValrevexGbePortStatus1.Name = "ValrevexGbePortStatus1"
        Me.ValrevexGbePortStatus1.PaddlboardMissing = False
        Me.ValrevexGbePortStatus1.Size = New System.Drawing.Size(132, 21)
        Me.ValrevexGbePortStatus1.TabIndex = 969
        Me.ValrevexGbePortStatus1.Tag = "This ethernet port is disabled"
        Me.ValrevexGbePortStatus1.Text = "Disabled"
        Me.ValrevexGbePortStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexGbePortStatus1.valrevexDisableText = False
        Me.ValrevexGbePortStatus1.valrevexGrpIndex = 4
        Me.ValrevexGbePortStatus1.valrevexSelectedPort = 0
        ''
        '' grbRateLimit
        ''
        Me.grbRateLimit.Controls.Add(Me.ValrevexGbeInRateLimit1)
        Me.grbRateLimit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbRateLimit.Location = New System.Drawing.Point(68, 120)
        Me.grbRateLimit.Name = "grbRateLimit"
        Me.grbRateLimit.Size = New System.Drawing.Size(536, 168)
        Me.grbRateLimit.TabIndex = 91
        Me.grbRateLimit.TabStop = False
        Me.grbRateLimit.Text = "Input Rate Limit"
        ''
        '' ValrevexGbeInRateLimit1
        ''
        Me.ValrevexGbeInRateLimit1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeInRateLimit1.Location = New System.Drawing.Point(2, 12)
        Me.ValrevexGbeInRateLimit1.Name = "ValrevexGbeInRateLimit1"
        Me.ValrevexGbeInRateLimit1.Port = 0
        Me.ValrevexGbeInRateLimit1.Size = New System.Drawing.Size(524, 150)
        Me.ValrevexGbeInRateLimit1.TabIndex = 840
        Me.ValrevexGbeInRateLimit1.valrevexDisableText = False
        Me.ValrevexGbeInRateLimit1.valrevexGrpIndex = 3
        Me.ValrevexGbeInRateLimit1.FirmwareVersion = 0
        ''
        '' grbPriorityAlg
        ''
        Me.grbPriorityAlg.Controls.Add(Me.ValrevexGbeEType1)
        Me.grbPriorityAlg.Controls.Add(Me.ValrevexGbePriority1)
        Me.grbPriorityAlg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPriorityAlg.Location = New System.Drawing.Point(68, 48)
        Me.grbPriorityAlg.Name = "grbPriorityAlg"
        Me.grbPriorityAlg.Size = New System.Drawing.Size(536, 64)
        Me.grbPriorityAlg.TabIndex = 90
        Me.grbPriorityAlg.TabStop = False
        Me.grbPriorityAlg.Text = "Priority"
        ''
        '' ValrevexGbeEType1
        ''
        Me.ValrevexGbeEType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeEType1.Location = New System.Drawing.Point(188, 37)
        Me.ValrevexGbeEType1.Name = "ValrevexGbeEType1"
        Me.ValrevexGbeEType1.Size = New System.Drawing.Size(315, 21)
        Me.ValrevexGbeEType1.TabIndex = 858
        Me.ValrevexGbeEType1.valrevexGrpIndex = 3
        ''
        '' ValrevexGbePriority1
        ''
        Me.ValrevexGbePriority1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbePriority1.FirmwareVersion = 0
        Me.ValrevexGbePriority1.Location = New System.Drawing.Point(4, 16)
        Me.ValrevexGbePriority1.Name = "ValrevexGbePriority1"
        Me.ValrevexGbePriority1.Size = New System.Drawing.Size(450, 46)
        Me.ValrevexGbePriority1.TabIndex = 859
        Me.ValrevexGbePriority1.valrevexDisableText = False
        Me.ValrevexGbePriority1.valrevexGrpIndex = 3
        ''
        '' grbPortConfig
        ''
        Me.grbPortConfig.Controls.Add(Me.ValrevexEt100EthPortLine1)
        Me.grbPortConfig.Controls.Add(Me.MdiSelected)
        Me.grbPortConfig.Controls.Add(Me.lblInUse)
        Me.grbPortConfig.Controls.Add(Me.RateSelected)
        Me.grbPortConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortConfig.Location = New System.Drawing.Point(68, 339)
        Me.grbPortConfig.Name = "grbPortConfig"
        Me.grbPortConfig.Size = New System.Drawing.Size(282, 74)
        Me.grbPortConfig.TabIndex = 87
        Me.grbPortConfig.TabStop = False
        Me.grbPortConfig.Text = "Cu Port"
        Me.grbPortConfig.Visible = False
        ''
        '' ValrevexEt100EthPortLine1
        ''
        Me.ValrevexEt100EthPortLine1.Location = New System.Drawing.Point(2, 11)
        Me.ValrevexEt100EthPortLine1.Name = "ValrevexEt100EthPortLine1"
        Me.ValrevexEt100EthPortLine1.Size = New System.Drawing.Size(146, 58)
        Me.ValrevexEt100EthPortLine1.TabIndex = 838
        Me.ValrevexEt100EthPortLine1.UnitType = "ET1000"
        Me.ValrevexEt100EthPortLine1.valrevexDisableText = False
        Me.ValrevexEt100EthPortLine1.vcidpArrayIndex = CType(0, Short)
        Me.ValrevexEt100EthPortLine1.valrevexDpName = "PortRate"
        Me.ValrevexEt100EthPortLine1.valrevexGrpIndex = 3
        Me.ValrevexEt100EthPortLine1.valrevexMdiModeName = "MdiMode"
        Me.ValrevexEt100EthPortLine1.valrevexShowMdi = True
        ''
        '' MdiSelected
        ''
        Me.MdiSelected.BackColor = System.Drawing.SystemColors.Control
        Me.MdiSelected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MdiSelected.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MdiSelected.ForeColor = System.Drawing.Color.Black
        Me.MdiSelected.FormatToType = valrevexLabel.FormatType.None
        Me.MdiSelected.Location = New System.Drawing.Point(150, 49)
        Me.MdiSelected.Name = "MdiSelected"
        Me.MdiSelected.Size = New System.Drawing.Size(72, 20)
        Me.MdiSelected.TabIndex = 837
        Me.MdiSelected.Text = "-"
        Me.MdiSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MdiSelected.valrevexDisableBackColor = False
        Me.MdiSelected.valrevexDisableText = False
        Me.MdiSelected.valrevexDpName = "MdiModeNow"
        Me.MdiSelected.valrevexGrpIndex = 4
        ''
        '' lblInUse
        ''
        Me.lblInUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInUse.Location = New System.Drawing.Point(149, 11)
        Me.lblInUse.Name = "lblInUse"
        Me.lblInUse.Size = New System.Drawing.Size(72, 16)
        Me.lblInUse.TabIndex = 835
        Me.lblInUse.Text = "In Use"
        Me.lblInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ''
        '' RateSelected
        ''
        Me.RateSelected.BackColor = System.Drawing.SystemColors.Control
        Me.RateSelected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RateSelected.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateSelected.ForeColor = System.Drawing.Color.Black
        Me.RateSelected.FormatToType = valrevexLabel.FormatType.None
        Me.RateSelected.Location = New System.Drawing.Point(150, 28)
        Me.RateSelected.Name = "RateSelected"
        Me.RateSelected.Size = New System.Drawing.Size(72, 20)
        Me.RateSelected.TabIndex = 830
        Me.RateSelected.Text = "-"
        Me.RateSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RateSelected.valrevexDisableBackColor = False
        Me.RateSelected.valrevexDisableText = False
        Me.RateSelected.valrevexDpName = "CurrentRate"
        Me.RateSelected.valrevexGrpIndex = 4
        ''
        '' grbPortSel1
        ''
        Me.grbPortSel1.Controls.Add(Me.PortSelect2)
        Me.grbPortSel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSel1.Location = New System.Drawing.Point(6, 1)
        Me.grbPortSel1.Name = "grbPortSel1"
        Me.grbPortSel1.Size = New System.Drawing.Size(54, 192)
        Me.grbPortSel1.TabIndex = 86
        Me.grbPortSel1.TabStop = False
        Me.grbPortSel1.Text = "Port"
        ''
        '' PortSelect2
        ''
        Me.PortSelect2.Location = New System.Drawing.Point(7, 11)
        Me.PortSelect2.Name = "PortSelect2"
        Me.PortSelect2.SelectedPort = -1
        Me.PortSelect2.SelectLoading = True
        Me.PortSelect2.SelectType = valrevexGbePortSelect.TabSelectTypes.DP
        Me.PortSelect2.Size = New System.Drawing.Size(38, 170)
        Me.PortSelect2.TabIndex = 2
        Me.PortSelect2.valrevexGrpIndex = 4
        ''
        '' grbSfpStatus
        ''
        Me.grbSfpStatus.Controls.Add(Me.ValrevexSfpStatus1)
        Me.grbSfpStatus.Controls.Add(Me.ValrevexGbeSfpStatus1)
        Me.grbSfpStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSfpStatus.Location = New System.Drawing.Point(68, 339)
        Me.grbSfpStatus.Name = "grbSfpStatus"
        Me.grbSfpStatus.Size = New System.Drawing.Size(288, 176)
        Me.grbSfpStatus.TabIndex = 88
        Me.grbSfpStatus.TabStop = False
        Me.grbSfpStatus.Text = "SFP Status"
        Me.grbSfpStatus.Visible = False
        ''
        '' ValrevexSfpStatus1
        ''
        Me.ValrevexSfpStatus1.AlertEnabled = True
        Me.ValrevexSfpStatus1.Location = New System.Drawing.Point(5, 14)
        Me.ValrevexSfpStatus1.Name = "ValrevexSfpStatus1"
        Me.ValrevexSfpStatus1.PortEnabled = False
        Me.ValrevexSfpStatus1.SfpDead = False
        Me.ValrevexSfpStatus1.SfpMissing = False
        Me.ValrevexSfpStatus1.ShowDmi = False
        Me.ValrevexSfpStatus1.Size = New System.Drawing.Size(276, 157)
        Me.ValrevexSfpStatus1.TabIndex = 0
        Me.ValrevexSfpStatus1.valrevexDisableText = False
        Me.ValrevexSfpStatus1.valrevexGrpIndex = 44
        ''
        '' ValrevexGbeSfpStatus1
        ''
        Me.ValrevexGbeSfpStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeSfpStatus1.Location = New System.Drawing.Point(6, 14)
        Me.ValrevexGbeSfpStatus1.Name = "ValrevexGbeSfpStatus1"
        Me.ValrevexGbeSfpStatus1.Size = New System.Drawing.Size(102, 157)
        Me.ValrevexGbeSfpStatus1.TabIndex = 1
        Me.ValrevexGbeSfpStatus1.valrevexGrpIndex = 4
        Me.ValrevexGbeSfpStatus1.Visible = False
        ''
        '' TabQvLans
        ''
        Me.TabQvLans.BackColor = System.Drawing.SystemColors.Control
        Me.TabQvLans.Controls.Add(Me.grbPvlanMembers)
        Me.TabQvLans.Controls.Add(Me.grbPortSel2)
        Me.TabQvLans.Controls.Add(Me.lblVlanNote1)
        Me.TabQvLans.Controls.Add(Me.lblVlanNote)
        Me.TabQvLans.Controls.Add(Me.grbPortType)
        Me.TabQvLans.Controls.Add(Me.grbFiltering)
        Me.TabQvLans.Controls.Add(Me.grbQVLanStaticMembers)
        Me.TabQvLans.Controls.Add(Me.grbDefaultId)
        Me.TabQvLans.Location = New System.Drawing.Point(4, 23)
        Me.TabQvLans.Name = "TabQvLans"
        Me.TabQvLans.Size = New System.Drawing.Size(682, 583)
        Me.TabQvLans.TabIndex = 18
        Me.TabQvLans.Text = "QVLANs"
        ''
        '' grbPvlanMembers
        ''
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers1)
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers2)
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers3)
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers4)
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers5)
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers6)
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers7)
        Me.grbPvlanMembers.Controls.Add(Me.GbePvLanMembers8)
        Me.grbPvlanMembers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPvlanMembers.Location = New System.Drawing.Point(70, 130)
        Me.grbPvlanMembers.Name = "grbPvlanMembers"
        Me.grbPvlanMembers.Size = New System.Drawing.Size(562, 370)
        Me.grbPvlanMembers.TabIndex = 95
        Me.grbPvlanMembers.TabStop = False
        Me.grbPvlanMembers.Text = "D-PVLAN Static Memberships"
        Me.grbPvlanMembers.Visible = False
        ''
        '' GbePvLanMembers1
        ''
        Me.GbePvLanMembers1.FirmwareVersion = 0
        Me.GbePvLanMembers1.Font = New System.Drawing.Font("Tahoma", 8.25!)
    End Sub

End Class
