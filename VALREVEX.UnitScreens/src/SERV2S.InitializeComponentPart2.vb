Partial Public Class SERV2S
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        JIFAlarmStatusLeft.ForeColor = System.Drawing.Color.Black
        JIFAlarmStatusLeft.FormatToType = valrevexLabel.FormatType.None
        JIFAlarmStatusLeft.Location = New System.Drawing.Point(127, 74)
        JIFAlarmStatusLeft.Name = "JIFAlarmStatusLeft"
        JIFAlarmStatusLeft.Size = New System.Drawing.Size(110, 20)
        JIFAlarmStatusLeft.TabIndex = 35
        JIFAlarmStatusLeft.Text = "-"
        JIFAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JIFAlarmStatusLeft.valrevexDisableBackColor = False
        JIFAlarmStatusLeft.valrevexDisableText = False
        JIFAlarmStatusLeft.valrevexDpName = "JIFAlarmStatusLeft"
        JIFAlarmStatusLeft.valrevexGrpIndex = 1
        JmuxAlarmStatusLeft.BackColor = System.Drawing.SystemColors.Control
        JmuxAlarmStatusLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JmuxAlarmStatusLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JmuxAlarmStatusLeft.ForeColor = System.Drawing.Color.Black
        JmuxAlarmStatusLeft.FormatToType = valrevexLabel.FormatType.None
        JmuxAlarmStatusLeft.Location = New System.Drawing.Point(127, 52)
        JmuxAlarmStatusLeft.Name = "JmuxAlarmStatusLeft"
        JmuxAlarmStatusLeft.Size = New System.Drawing.Size(110, 20)
        JmuxAlarmStatusLeft.TabIndex = 32
        JmuxAlarmStatusLeft.Text = "-"
        JmuxAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JmuxAlarmStatusLeft.valrevexDisableBackColor = False
        JmuxAlarmStatusLeft.valrevexDisableText = False
        JmuxAlarmStatusLeft.valrevexDpName = "JmuxAlarmStatusLeft"
        JmuxAlarmStatusLeft.valrevexGrpIndex = 1
        SyncAlarmStatusLeft.BackColor = System.Drawing.SystemColors.Control
        SyncAlarmStatusLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SyncAlarmStatusLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SyncAlarmStatusLeft.ForeColor = System.Drawing.Color.Black
        SyncAlarmStatusLeft.FormatToType = valrevexLabel.FormatType.None
        SyncAlarmStatusLeft.Location = New System.Drawing.Point(127, 30)
        SyncAlarmStatusLeft.Name = "SyncAlarmStatusLeft"
        SyncAlarmStatusLeft.Size = New System.Drawing.Size(110, 20)
        SyncAlarmStatusLeft.TabIndex = 29
        SyncAlarmStatusLeft.Text = "-"
        SyncAlarmStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SyncAlarmStatusLeft.valrevexDisableBackColor = False
        SyncAlarmStatusLeft.valrevexDisableText = False
        SyncAlarmStatusLeft.valrevexDpName = "SyncAlarmStatusLeft"
        SyncAlarmStatusLeft.valrevexGrpIndex = 1
        lblRightNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblRightNode.Location = New System.Drawing.Point(260, 10)
        lblRightNode.Name = "lblRightNode"
        lblRightNode.Size = New System.Drawing.Size(110, 20)
        lblRightNode.TabIndex = 27
        lblRightNode.Text = "Right"
        lblRightNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblLeftNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLeftNode.Location = New System.Drawing.Point(127, 10)
        lblLeftNode.Name = "lblLeftNode"
        lblLeftNode.Size = New System.Drawing.Size(110, 20)
        lblLeftNode.TabIndex = 26
        lblLeftNode.Text = "Left"
        lblLeftNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblSyncAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSyncAlarmStatus.Location = New System.Drawing.Point(15, 30)
        lblSyncAlarmStatus.Name = "lblSyncAlarmStatus"
        lblSyncAlarmStatus.Size = New System.Drawing.Size(120, 21)
        lblSyncAlarmStatus.TabIndex = 28
        lblSyncAlarmStatus.Text = "Sync"
        lblSyncAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblSyncAlarmStatus.valrevexDpName = "SyncAlarmStatusLeft"
        lblSyncAlarmStatus.valrevexGrpIndex = 1
        lblJIFAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJIFAlarmStatus.Location = New System.Drawing.Point(14, 74)
        lblJIFAlarmStatus.Name = "lblJIFAlarmStatus"
        lblJIFAlarmStatus.Size = New System.Drawing.Size(120, 21)
        lblJIFAlarmStatus.TabIndex = 34
        lblJIFAlarmStatus.Text = "JIF/SPE/CBW"
        lblJIFAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblJIFAlarmStatus.valrevexDpName = "JIFAlarmStatusLeft"
        lblJIFAlarmStatus.valrevexGrpIndex = 1
        lblChanAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblChanAlarmStatus.Location = New System.Drawing.Point(15, 96)
        lblChanAlarmStatus.Name = "lblChanAlarmStatus"
        lblChanAlarmStatus.Size = New System.Drawing.Size(120, 21)
        lblChanAlarmStatus.TabIndex = 37
        lblChanAlarmStatus.Text = "Channel"
        lblChanAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblChanAlarmStatus.valrevexDpName = "ChanAlarmStatusLeft"
        lblChanAlarmStatus.valrevexGrpIndex = 1
        lblJmuxAlarmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJmuxAlarmStatus.Location = New System.Drawing.Point(14, 52)
        lblJmuxAlarmStatus.Name = "lblJmuxAlarmStatus"
        lblJmuxAlarmStatus.Size = New System.Drawing.Size(120, 21)
        lblJmuxAlarmStatus.TabIndex = 31
        lblJmuxAlarmStatus.Text = "JMUX"
        lblJmuxAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblJmuxAlarmStatus.valrevexDpName = "JmuxAlarmStatusLeft"
        lblJmuxAlarmStatus.valrevexGrpIndex = 1
        '  grbStatusNMS
        grbStatusNMS.Controls.Add(ClearCountersButton)
        grbStatusNMS.Controls.Add(TabControl1)
        grbStatusNMS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbStatusNMS.Location = New System.Drawing.Point(12, 134)
        grbStatusNMS.Name = "grbStatusNMS"
        grbStatusNMS.Size = New System.Drawing.Size(583, 180)
        grbStatusNMS.TabIndex = 3
        grbStatusNMS.TabStop = False
        grbStatusNMS.Text = " Communications Monitor"
        '  ClearCountersButton
        ClearCountersButton.Appearance = System.Windows.Forms.Appearance.Button
        ClearCountersButton.BackColor = System.Drawing.SystemColors.Control
        ClearCountersButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        ClearCountersButton.Font = New System.Drawing.Font("Tahoma", 9.0!)
        ClearCountersButton.ForeColor = System.Drawing.Color.Black
        ClearCountersButton.Location = New System.Drawing.Point(483, 79)
        ClearCountersButton.Name = "ClearCountersButton"
        ClearCountersButton.Size = New System.Drawing.Size(71, 47)
        ClearCountersButton.TabIndex = 7
        ClearCountersButton.Text = "Clear Counters"
        ClearCountersButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ClearCountersButton.UseVisualStyleBackColor = False
        ClearCountersButton.valrevexAllowCheckedWhenDisabled = False
        ClearCountersButton.valrevexDisableBackColor = False
        ClearCountersButton.valrevexDisableText = False
        ClearCountersButton.valrevexDpName = "Clear Counters"
        ClearCountersButton.valrevexGrpIndex = 1
        '  TabControl1
        TabControl1.Controls.Add(NmsTab)
        TabControl1.Controls.Add(MntTab)
        TabControl1.Location = New System.Drawing.Point(16, 17)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(437, 158)
        TabControl1.TabIndex = 5
        '  NmsTab
        NmsTab.BackColor = System.Drawing.SystemColors.Control
        NmsTab.Controls.Add(lblNmsTieS)
        NmsTab.Controls.Add(NmsTieSPacketRate)
        NmsTab.Controls.Add(NmsTieSXmtPackets)
        NmsTab.Controls.Add(NmsTieSPBOC)
        NmsTab.Controls.Add(NmsTieSRcvErrors)
        NmsTab.Controls.Add(NmsTieSRcvPackets)
        NmsTab.Controls.Add(lblNmsTieM)
        NmsTab.Controls.Add(lblNmsRight)
        NmsTab.Controls.Add(lblNmsLeft)
        NmsTab.Controls.Add(NmsTieMPacketRate)
        NmsTab.Controls.Add(NmsTieMXmtPackets)
        NmsTab.Controls.Add(NmsTieMPBOC)
        NmsTab.Controls.Add(NmsTieMRcvErrors)
        NmsTab.Controls.Add(NmsTieMRcvPackets)
        NmsTab.Controls.Add(NmsRightPacketRate)
        NmsTab.Controls.Add(NmsRightXmtPackets)
        NmsTab.Controls.Add(NmsRightPBOC)
        NmsTab.Controls.Add(NmsRightRcvErrors)
        NmsTab.Controls.Add(NmsRightRcvPackets)
        NmsTab.Controls.Add(NmsLeftPacketRate)
        NmsTab.Controls.Add(NmsLeftXmtPackets)
        NmsTab.Controls.Add(NmsLeftPBOC)
        NmsTab.Controls.Add(lblNmsRcvErrors)
        NmsTab.Controls.Add(lblNmsPBOC)
        NmsTab.Controls.Add(NmsLeftRcvErrors)
        NmsTab.Controls.Add(lblNmsRcvPackets)
        NmsTab.Controls.Add(lblNmsPacketRate)
        NmsTab.Controls.Add(NmsLeftRcvPackets)
        NmsTab.Controls.Add(lblNmsXmtPackets)
        NmsTab.Location = New System.Drawing.Point(4, 22)
        NmsTab.Name = "NmsTab"
        NmsTab.Padding = New System.Windows.Forms.Padding(3)
        NmsTab.Size = New System.Drawing.Size(429, 132)
        NmsTab.TabIndex = 0
        NmsTab.Text = "NMS"
        NmsTab.ToolTipText = "Communications monitor for NMS data."
        '  lblNmsTieS
        lblNmsTieS.AutoSize = True
        lblNmsTieS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        lblNmsTieS.Location = New System.Drawing.Point(336, 6)
        lblNmsTieS.Name = "lblNmsTieS"
        lblNmsTieS.Size = New System.Drawing.Size(73, 13)
        lblNmsTieS.TabIndex = 44
        lblNmsTieS.Text = "NMS-Tie (S)"
        '  NmsTieSPacketRate
        NmsTieSPacketRate.BackColor = System.Drawing.SystemColors.Control
        NmsTieSPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieSPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieSPacketRate.ForeColor = System.Drawing.Color.Black
        NmsTieSPacketRate.FormatToType = valrevexLabel.FormatType.None
        NmsTieSPacketRate.Location = New System.Drawing.Point(332, 84)
        NmsTieSPacketRate.Name = "NmsTieSPacketRate"
        NmsTieSPacketRate.Size = New System.Drawing.Size(76, 21)
        NmsTieSPacketRate.TabIndex = 42
        NmsTieSPacketRate.Text = "-"
        NmsTieSPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieSPacketRate.valrevexDisableBackColor = False
        NmsTieSPacketRate.valrevexDisableText = False
        NmsTieSPacketRate.valrevexDpName = "NMS Tie Slave Packet Rate"
        NmsTieSPacketRate.valrevexGrpIndex = 2
        '  NmsTieSXmtPackets
        NmsTieSXmtPackets.BackColor = System.Drawing.SystemColors.Control
        NmsTieSXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieSXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieSXmtPackets.ForeColor = System.Drawing.Color.Black
        NmsTieSXmtPackets.FormatToType = valrevexLabel.FormatType.None
        NmsTieSXmtPackets.Location = New System.Drawing.Point(332, 24)
        NmsTieSXmtPackets.Name = "NmsTieSXmtPackets"
        NmsTieSXmtPackets.Size = New System.Drawing.Size(76, 21)
        NmsTieSXmtPackets.TabIndex = 39
        NmsTieSXmtPackets.Text = "-"
        NmsTieSXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieSXmtPackets.valrevexDisableBackColor = False
        NmsTieSXmtPackets.valrevexDisableText = False
        NmsTieSXmtPackets.valrevexDpName = "NMS Tie Slave Sent Packets"
        NmsTieSXmtPackets.valrevexGrpIndex = 2
        '  NmsTieSPBOC
        NmsTieSPBOC.BackColor = System.Drawing.SystemColors.Control
        NmsTieSPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieSPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieSPBOC.ForeColor = System.Drawing.Color.Black
        NmsTieSPBOC.FormatToType = valrevexLabel.FormatType.None
        NmsTieSPBOC.Location = New System.Drawing.Point(332, 104)
        NmsTieSPBOC.Name = "NmsTieSPBOC"
        NmsTieSPBOC.Size = New System.Drawing.Size(76, 21)
        NmsTieSPBOC.TabIndex = 43
        NmsTieSPBOC.Text = "-"
        NmsTieSPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieSPBOC.valrevexDisableBackColor = False
        NmsTieSPBOC.valrevexDisableText = False
        NmsTieSPBOC.valrevexDpName = "NMS Tie Slave PBOC"
        NmsTieSPBOC.valrevexGrpIndex = 2
        '  NmsTieSRcvErrors
        NmsTieSRcvErrors.BackColor = System.Drawing.SystemColors.Control
        NmsTieSRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieSRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieSRcvErrors.ForeColor = System.Drawing.Color.Black
        NmsTieSRcvErrors.FormatToType = valrevexLabel.FormatType.None
        NmsTieSRcvErrors.Location = New System.Drawing.Point(332, 64)
        NmsTieSRcvErrors.Name = "NmsTieSRcvErrors"
        NmsTieSRcvErrors.Size = New System.Drawing.Size(76, 21)
        NmsTieSRcvErrors.TabIndex = 41
        NmsTieSRcvErrors.Text = "-"
        NmsTieSRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieSRcvErrors.valrevexDisableBackColor = False
        NmsTieSRcvErrors.valrevexDisableText = False
        NmsTieSRcvErrors.valrevexDpName = "NMS Tie Slave Received Errors"
        NmsTieSRcvErrors.valrevexGrpIndex = 2
        '  NmsTieSRcvPackets
        NmsTieSRcvPackets.BackColor = System.Drawing.SystemColors.Control
        NmsTieSRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieSRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieSRcvPackets.ForeColor = System.Drawing.Color.Black
        NmsTieSRcvPackets.FormatToType = valrevexLabel.FormatType.None
        NmsTieSRcvPackets.Location = New System.Drawing.Point(332, 44)
        NmsTieSRcvPackets.Name = "NmsTieSRcvPackets"
        NmsTieSRcvPackets.Size = New System.Drawing.Size(76, 21)
        NmsTieSRcvPackets.TabIndex = 40
        NmsTieSRcvPackets.Text = "-"
        NmsTieSRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieSRcvPackets.valrevexDisableBackColor = False
        NmsTieSRcvPackets.valrevexDisableText = False
        NmsTieSRcvPackets.valrevexDpName = "NMS Tie Slave Received Packets"
        NmsTieSRcvPackets.valrevexGrpIndex = 2
        '  lblNmsTieM
        lblNmsTieM.AutoSize = True
        lblNmsTieM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        lblNmsTieM.Location = New System.Drawing.Point(259, 6)
        lblNmsTieM.Name = "lblNmsTieM"
        lblNmsTieM.Size = New System.Drawing.Size(76, 13)
        lblNmsTieM.TabIndex = 38
        lblNmsTieM.Text = "NMS-Tie (M)"
        '  lblNmsRight
        lblNmsRight.AutoSize = True
        lblNmsRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        lblNmsRight.Location = New System.Drawing.Point(201, 6)
        lblNmsRight.Name = "lblNmsRight"
        lblNmsRight.Size = New System.Drawing.Size(37, 13)
        lblNmsRight.TabIndex = 37
        lblNmsRight.Text = "Right"
        '  lblNmsLeft
        lblNmsLeft.AutoSize = True
        lblNmsLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        lblNmsLeft.ForeColor = System.Drawing.SystemColors.ControlText
        lblNmsLeft.Location = New System.Drawing.Point(130, 6)
        lblNmsLeft.Name = "lblNmsLeft"
        lblNmsLeft.Size = New System.Drawing.Size(29, 13)
        lblNmsLeft.TabIndex = 36
        lblNmsLeft.Text = "Left"
        '  NmsTieMPacketRate
        NmsTieMPacketRate.BackColor = System.Drawing.SystemColors.Control
        NmsTieMPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieMPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieMPacketRate.ForeColor = System.Drawing.Color.Black
        NmsTieMPacketRate.FormatToType = valrevexLabel.FormatType.None
        NmsTieMPacketRate.Location = New System.Drawing.Point(257, 84)
        NmsTieMPacketRate.Name = "NmsTieMPacketRate"
        NmsTieMPacketRate.Size = New System.Drawing.Size(76, 21)
        NmsTieMPacketRate.TabIndex = 34
        NmsTieMPacketRate.Text = "-"
        NmsTieMPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieMPacketRate.valrevexDisableBackColor = False
        NmsTieMPacketRate.valrevexDisableText = False
        NmsTieMPacketRate.valrevexDpName = "NMS Tie Master Packet Rate"
        NmsTieMPacketRate.valrevexGrpIndex = 2
        '  NmsTieMXmtPackets
        NmsTieMXmtPackets.BackColor = System.Drawing.SystemColors.Control
        NmsTieMXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieMXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieMXmtPackets.ForeColor = System.Drawing.Color.Black
        NmsTieMXmtPackets.FormatToType = valrevexLabel.FormatType.None
        NmsTieMXmtPackets.Location = New System.Drawing.Point(257, 24)
        NmsTieMXmtPackets.Name = "NmsTieMXmtPackets"
        NmsTieMXmtPackets.Size = New System.Drawing.Size(76, 21)
        NmsTieMXmtPackets.TabIndex = 31
        NmsTieMXmtPackets.Text = "-"
        NmsTieMXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieMXmtPackets.valrevexDisableBackColor = False
        NmsTieMXmtPackets.valrevexDisableText = False
        NmsTieMXmtPackets.valrevexDpName = "NMS Tie Master Sent Packets"
        NmsTieMXmtPackets.valrevexGrpIndex = 2
        '  NmsTieMPBOC
        NmsTieMPBOC.BackColor = System.Drawing.SystemColors.Control
        NmsTieMPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieMPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieMPBOC.ForeColor = System.Drawing.Color.Black
        NmsTieMPBOC.FormatToType = valrevexLabel.FormatType.None
        NmsTieMPBOC.Location = New System.Drawing.Point(257, 104)
        NmsTieMPBOC.Name = "NmsTieMPBOC"
        NmsTieMPBOC.Size = New System.Drawing.Size(76, 21)
        NmsTieMPBOC.TabIndex = 35
        NmsTieMPBOC.Text = "-"
        NmsTieMPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieMPBOC.valrevexDisableBackColor = False
        NmsTieMPBOC.valrevexDisableText = False
        NmsTieMPBOC.valrevexDpName = "NMS Tie Master PBOC"
        NmsTieMPBOC.valrevexGrpIndex = 2
        '  NmsTieMRcvErrors
        NmsTieMRcvErrors.BackColor = System.Drawing.SystemColors.Control
        NmsTieMRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieMRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieMRcvErrors.ForeColor = System.Drawing.Color.Black
        NmsTieMRcvErrors.FormatToType = valrevexLabel.FormatType.None
        NmsTieMRcvErrors.Location = New System.Drawing.Point(257, 64)
        NmsTieMRcvErrors.Name = "NmsTieMRcvErrors"
        NmsTieMRcvErrors.Size = New System.Drawing.Size(76, 21)
        NmsTieMRcvErrors.TabIndex = 33
        NmsTieMRcvErrors.Text = "-"
        NmsTieMRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieMRcvErrors.valrevexDisableBackColor = False
        NmsTieMRcvErrors.valrevexDisableText = False
        NmsTieMRcvErrors.valrevexDpName = "NMS Tie Master Received Errors"
        NmsTieMRcvErrors.valrevexGrpIndex = 2
        '  NmsTieMRcvPackets
        NmsTieMRcvPackets.BackColor = System.Drawing.SystemColors.Control
        NmsTieMRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsTieMRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsTieMRcvPackets.ForeColor = System.Drawing.Color.Black
        NmsTieMRcvPackets.FormatToType = valrevexLabel.FormatType.None
        NmsTieMRcvPackets.Location = New System.Drawing.Point(257, 44)
        NmsTieMRcvPackets.Name = "NmsTieMRcvPackets"
        NmsTieMRcvPackets.Size = New System.Drawing.Size(76, 21)
        NmsTieMRcvPackets.TabIndex = 32
        NmsTieMRcvPackets.Text = "-"
        NmsTieMRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsTieMRcvPackets.valrevexDisableBackColor = False
        NmsTieMRcvPackets.valrevexDisableText = False
        NmsTieMRcvPackets.valrevexDpName = "NMS Tie Master Received Packets"
        NmsTieMRcvPackets.valrevexGrpIndex = 2
        '  NmsRightPacketRate
        NmsRightPacketRate.BackColor = System.Drawing.SystemColors.Control
        NmsRightPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsRightPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsRightPacketRate.ForeColor = System.Drawing.Color.Black
        NmsRightPacketRate.FormatToType = valrevexLabel.FormatType.None
        NmsRightPacketRate.Location = New System.Drawing.Point(182, 84)
        NmsRightPacketRate.Name = "NmsRightPacketRate"
        NmsRightPacketRate.Size = New System.Drawing.Size(76, 21)
        NmsRightPacketRate.TabIndex = 29
        NmsRightPacketRate.Text = "-"
        NmsRightPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsRightPacketRate.valrevexDisableBackColor = False
        NmsRightPacketRate.valrevexDisableText = False
        NmsRightPacketRate.valrevexDpName = "NMS Right Packet Rate"
        NmsRightPacketRate.valrevexGrpIndex = 2
        '  NmsRightXmtPackets
        NmsRightXmtPackets.BackColor = System.Drawing.SystemColors.Control
        NmsRightXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsRightXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsRightXmtPackets.ForeColor = System.Drawing.Color.Black
        NmsRightXmtPackets.FormatToType = valrevexLabel.FormatType.None
        NmsRightXmtPackets.Location = New System.Drawing.Point(182, 24)
        NmsRightXmtPackets.Name = "NmsRightXmtPackets"
        NmsRightXmtPackets.Size = New System.Drawing.Size(76, 21)
        NmsRightXmtPackets.TabIndex = 26
        NmsRightXmtPackets.Text = "-"
        NmsRightXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsRightXmtPackets.valrevexDisableBackColor = False
        NmsRightXmtPackets.valrevexDisableText = False
        NmsRightXmtPackets.valrevexDpName = "NMS Right Sent Packets"
        NmsRightXmtPackets.valrevexGrpIndex = 2
        '  NmsRightPBOC
        NmsRightPBOC.BackColor = System.Drawing.SystemColors.Control
        NmsRightPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsRightPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsRightPBOC.ForeColor = System.Drawing.Color.Black
        NmsRightPBOC.FormatToType = valrevexLabel.FormatType.None
        NmsRightPBOC.Location = New System.Drawing.Point(182, 104)
        NmsRightPBOC.Name = "NmsRightPBOC"
        NmsRightPBOC.Size = New System.Drawing.Size(76, 21)
        NmsRightPBOC.TabIndex = 30
        NmsRightPBOC.Text = "-"
        NmsRightPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsRightPBOC.valrevexDisableBackColor = False
        NmsRightPBOC.valrevexDisableText = False
        NmsRightPBOC.valrevexDpName = "NMS Right PBOC"
        NmsRightPBOC.valrevexGrpIndex = 2
        '  NmsRightRcvErrors
        NmsRightRcvErrors.BackColor = System.Drawing.SystemColors.Control
        NmsRightRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsRightRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsRightRcvErrors.ForeColor = System.Drawing.Color.Black
        NmsRightRcvErrors.FormatToType = valrevexLabel.FormatType.None
        NmsRightRcvErrors.Location = New System.Drawing.Point(182, 64)
        NmsRightRcvErrors.Name = "NmsRightRcvErrors"
        NmsRightRcvErrors.Size = New System.Drawing.Size(76, 21)
        NmsRightRcvErrors.TabIndex = 28
        NmsRightRcvErrors.Text = "-"
        NmsRightRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsRightRcvErrors.valrevexDisableBackColor = False
        NmsRightRcvErrors.valrevexDisableText = False
        NmsRightRcvErrors.valrevexDpName = "NMS Right Received Errors"
        NmsRightRcvErrors.valrevexGrpIndex = 2
        '  NmsRightRcvPackets
        NmsRightRcvPackets.BackColor = System.Drawing.SystemColors.Control
        NmsRightRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsRightRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsRightRcvPackets.ForeColor = System.Drawing.Color.Black
        NmsRightRcvPackets.FormatToType = valrevexLabel.FormatType.None
        NmsRightRcvPackets.Location = New System.Drawing.Point(182, 44)
        NmsRightRcvPackets.Name = "NmsRightRcvPackets"
        NmsRightRcvPackets.Size = New System.Drawing.Size(76, 21)
        NmsRightRcvPackets.TabIndex = 27
        NmsRightRcvPackets.Text = "-"
        NmsRightRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsRightRcvPackets.valrevexDisableBackColor = False
        NmsRightRcvPackets.valrevexDisableText = False
        NmsRightRcvPackets.valrevexDpName = "NMS Right Received Packets"
        NmsRightRcvPackets.valrevexGrpIndex = 2
        '  NmsLeftPacketRate
        NmsLeftPacketRate.BackColor = System.Drawing.SystemColors.Control
        NmsLeftPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsLeftPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsLeftPacketRate.ForeColor = System.Drawing.Color.Black
        NmsLeftPacketRate.FormatToType = valrevexLabel.FormatType.None
        NmsLeftPacketRate.Location = New System.Drawing.Point(107, 84)
        NmsLeftPacketRate.Name = "NmsLeftPacketRate"
        NmsLeftPacketRate.Size = New System.Drawing.Size(76, 21)
        NmsLeftPacketRate.TabIndex = 23
        NmsLeftPacketRate.Text = "-"
        NmsLeftPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsLeftPacketRate.valrevexDisableBackColor = False
        NmsLeftPacketRate.valrevexDisableText = False
        NmsLeftPacketRate.valrevexDpName = "NMS Left Packet Rate"
        NmsLeftPacketRate.valrevexGrpIndex = 2
        '  NmsLeftXmtPackets
        NmsLeftXmtPackets.BackColor = System.Drawing.SystemColors.Control
        NmsLeftXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsLeftXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsLeftXmtPackets.ForeColor = System.Drawing.Color.Black
        NmsLeftXmtPackets.FormatToType = valrevexLabel.FormatType.None
        NmsLeftXmtPackets.Location = New System.Drawing.Point(107, 24)
        NmsLeftXmtPackets.Name = "NmsLeftXmtPackets"
        NmsLeftXmtPackets.Size = New System.Drawing.Size(76, 21)
        NmsLeftXmtPackets.TabIndex = 17
        NmsLeftXmtPackets.Text = "-"
        NmsLeftXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsLeftXmtPackets.valrevexDisableBackColor = False
        NmsLeftXmtPackets.valrevexDisableText = False
        NmsLeftXmtPackets.valrevexDpName = "NMS Left Sent Packets"
        NmsLeftXmtPackets.valrevexGrpIndex = 2
        '  NmsLeftPBOC
        NmsLeftPBOC.BackColor = System.Drawing.SystemColors.Control
        NmsLeftPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsLeftPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsLeftPBOC.ForeColor = System.Drawing.Color.Black
        NmsLeftPBOC.FormatToType = valrevexLabel.FormatType.None
        NmsLeftPBOC.Location = New System.Drawing.Point(107, 104)
        NmsLeftPBOC.Name = "NmsLeftPBOC"
        NmsLeftPBOC.Size = New System.Drawing.Size(76, 21)
        NmsLeftPBOC.TabIndex = 25
        NmsLeftPBOC.Text = "-"
        NmsLeftPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsLeftPBOC.valrevexDisableBackColor = False
        NmsLeftPBOC.valrevexDisableText = False
        NmsLeftPBOC.valrevexDpName = "NMS Left PBOC"
        NmsLeftPBOC.valrevexGrpIndex = 2
        '  lblNmsRcvErrors
        lblNmsRcvErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNmsRcvErrors.Location = New System.Drawing.Point(14, 64)
        lblNmsRcvErrors.Name = "lblNmsRcvErrors"
        lblNmsRcvErrors.Size = New System.Drawing.Size(87, 21)
        lblNmsRcvErrors.TabIndex = 20
        lblNmsRcvErrors.Text = "Receive Errors"
        lblNmsRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblNmsRcvErrors.valrevexDpName = ""
        lblNmsRcvErrors.valrevexGrpIndex = 1
        '  lblNmsPBOC
        lblNmsPBOC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNmsPBOC.Location = New System.Drawing.Point(14, 104)
        lblNmsPBOC.Name = "lblNmsPBOC"
        lblNmsPBOC.Size = New System.Drawing.Size(87, 21)
        lblNmsPBOC.TabIndex = 24
        lblNmsPBOC.Text = "PBOC"
        lblNmsPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblNmsPBOC.valrevexDpName = ""
        lblNmsPBOC.valrevexGrpIndex = 1
        '  NmsLeftRcvErrors
        NmsLeftRcvErrors.BackColor = System.Drawing.SystemColors.Control
        NmsLeftRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsLeftRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsLeftRcvErrors.ForeColor = System.Drawing.Color.Black
        NmsLeftRcvErrors.FormatToType = valrevexLabel.FormatType.None
        NmsLeftRcvErrors.Location = New System.Drawing.Point(107, 64)
        NmsLeftRcvErrors.Name = "NmsLeftRcvErrors"
        NmsLeftRcvErrors.Size = New System.Drawing.Size(76, 21)
        NmsLeftRcvErrors.TabIndex = 21
        NmsLeftRcvErrors.Text = "-"
        NmsLeftRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsLeftRcvErrors.valrevexDisableBackColor = False
        NmsLeftRcvErrors.valrevexDisableText = False
        NmsLeftRcvErrors.valrevexDpName = "NMS Left Received Errors"
        NmsLeftRcvErrors.valrevexGrpIndex = 2
        '  lblNmsRcvPackets
        lblNmsRcvPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNmsRcvPackets.Location = New System.Drawing.Point(14, 44)
        lblNmsRcvPackets.Name = "lblNmsRcvPackets"
        lblNmsRcvPackets.Size = New System.Drawing.Size(87, 21)
        lblNmsRcvPackets.TabIndex = 18
        lblNmsRcvPackets.Text = "Packets RCV"
        lblNmsRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblNmsRcvPackets.valrevexDpName = ""
        lblNmsRcvPackets.valrevexGrpIndex = 1
        '  lblNmsPacketRate
        lblNmsPacketRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNmsPacketRate.Location = New System.Drawing.Point(14, 84)
        lblNmsPacketRate.Name = "lblNmsPacketRate"
        lblNmsPacketRate.Size = New System.Drawing.Size(87, 21)
        lblNmsPacketRate.TabIndex = 22
        lblNmsPacketRate.Text = "Packet Rate"
        lblNmsPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblNmsPacketRate.valrevexDpName = ""
        lblNmsPacketRate.valrevexGrpIndex = 1
        '  NmsLeftRcvPackets
        NmsLeftRcvPackets.BackColor = System.Drawing.SystemColors.Control
        NmsLeftRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        NmsLeftRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NmsLeftRcvPackets.ForeColor = System.Drawing.Color.Black
        NmsLeftRcvPackets.FormatToType = valrevexLabel.FormatType.None
        NmsLeftRcvPackets.Location = New System.Drawing.Point(107, 44)
        NmsLeftRcvPackets.Name = "NmsLeftRcvPackets"
        NmsLeftRcvPackets.Size = New System.Drawing.Size(76, 21)
        NmsLeftRcvPackets.TabIndex = 19
        NmsLeftRcvPackets.Text = "-"
        NmsLeftRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NmsLeftRcvPackets.valrevexDisableBackColor = False
        NmsLeftRcvPackets.valrevexDisableText = False
        NmsLeftRcvPackets.valrevexDpName = "NMS Left Received Packets"
        NmsLeftRcvPackets.valrevexGrpIndex = 2
        '  lblNmsXmtPackets
        lblNmsXmtPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNmsXmtPackets.Location = New System.Drawing.Point(14, 24)
        lblNmsXmtPackets.Name = "lblNmsXmtPackets"
        lblNmsXmtPackets.Size = New System.Drawing.Size(87, 21)
        lblNmsXmtPackets.TabIndex = 16
        lblNmsXmtPackets.Text = "Packets XMT"
        lblNmsXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblNmsXmtPackets.valrevexDpName = ""
        lblNmsXmtPackets.valrevexGrpIndex = 1
        '  MntTab
        MntTab.BackColor = System.Drawing.SystemColors.Control
        MntTab.Controls.Add(lblMntTieS)
        MntTab.Controls.Add(MntTieSPacketRate)
        MntTab.Controls.Add(MntTieSXmtPackets)
        MntTab.Controls.Add(MntTieSPBOC)
        MntTab.Controls.Add(MntTieSRcvErrors)
        MntTab.Controls.Add(MntTieSRcvPackets)
        MntTab.Controls.Add(lblMntTieM)
        MntTab.Controls.Add(MntTieMPacketRate)
        MntTab.Controls.Add(MntTieMXmtPackets)
        MntTab.Controls.Add(MntTieMPBOC)
        MntTab.Controls.Add(MntTieMRcvErrors)
        MntTab.Controls.Add(MntTieMRcvPackets)
        MntTab.Controls.Add(lblMntRight)
        MntTab.Controls.Add(lblMntLeft)
        MntTab.Controls.Add(MntRightPacketRate)
        MntTab.Controls.Add(MntRightXmtPackets)
        MntTab.Controls.Add(MntRightPBOC)
        MntTab.Controls.Add(MntRightRcvErrors)
        MntTab.Controls.Add(MntRightRcvPackets)
        MntTab.Controls.Add(MntLeftPacketRate)
        MntTab.Controls.Add(MntLeftXmtPackets)
        MntTab.Controls.Add(MntLeftPBOC)
        MntTab.Controls.Add(lblMntRcvErrors)
        MntTab.Controls.Add(lblMntPBOC)
        MntTab.Controls.Add(MntLeftRcvErrors)
        MntTab.Controls.Add(lblMntRcvPackets)
        MntTab.Controls.Add(lblMntPacketRate)
        MntTab.Controls.Add(MntLeftRcvPackets)
        MntTab.Controls.Add(lblMntXmtPackets)
        MntTab.Location = New System.Drawing.Point(4, 22)
        MntTab.Name = "MntTab"
        MntTab.Padding = New System.Windows.Forms.Padding(3)
        MntTab.Size = New System.Drawing.Size(429, 132)
        MntTab.TabIndex = 1
        MntTab.Text = "Maintenance"
        MntTab.ToolTipText = "Communications monitor for Security Maintenance data."
        '  lblMntTieS
        lblMntTieS.AutoSize = True
        lblMntTieS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        lblMntTieS.Location = New System.Drawing.Point(336, 6)
        lblMntTieS.Name = "lblMntTieS"
        lblMntTieS.Size = New System.Drawing.Size(73, 13)
        lblMntTieS.TabIndex = 72
        lblMntTieS.Text = "NMS-Tie (S)"
        '  MntTieSPacketRate
        MntTieSPacketRate.BackColor = System.Drawing.SystemColors.Control
        MntTieSPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MntTieSPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MntTieSPacketRate.ForeColor = System.Drawing.Color.Black
        MntTieSPacketRate.FormatToType = valrevexLabel.FormatType.None
        MntTieSPacketRate.Location = New System.Drawing.Point(332, 84)
        MntTieSPacketRate.Name = "MntTieSPacketRate"
        MntTieSPacketRate.Size = New System.Drawing.Size(76, 21)
        MntTieSPacketRate.TabIndex = 70
        MntTieSPacketRate.Text = "-"
        MntTieSPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MntTieSPacketRate.valrevexDisableBackColor = False
        MntTieSPacketRate.valrevexDisableText = False
        MntTieSPacketRate.valrevexDpName = "Maintenance NMS Tie Slave Packet Rate"
        MntTieSPacketRate.valrevexGrpIndex = 2
        '  MntTieSXmtPackets
        MntTieSXmtPackets.BackColor = System.Drawing.SystemColors.Control
        MntTieSXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MntTieSXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MntTieSXmtPackets.ForeColor = System.Drawing.Color.Black
        MntTieSXmtPackets.FormatToType = valrevexLabel.FormatType.None
        MntTieSXmtPackets.Location = New System.Drawing.Point(332, 24)
        MntTieSXmtPackets.Name = "MntTieSXmtPackets"
        MntTieSXmtPackets.Size = New System.Drawing.Size(76, 21)
        MntTieSXmtPackets.TabIndex = 67
        MntTieSXmtPackets.Text = "-"
        MntTieSXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MntTieSXmtPackets.valrevexDisableBackColor = False
        MntTieSXmtPackets.valrevexDisableText = False
        MntTieSXmtPackets.valrevexDpName = "Maintenance NMS Tie Slave Sent Packets"
        MntTieSXmtPackets.valrevexGrpIndex = 2
        '  MntTieSPBOC
        MntTieSPBOC.BackColor = System.Drawing.SystemColors.Control
        MntTieSPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MntTieSPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MntTieSPBOC.ForeColor = System.Drawing.Color.Black
        MntTieSPBOC.FormatToType = valrevexLabel.FormatType.None
        MntTieSPBOC.Location = New System.Drawing.Point(332, 104)
        MntTieSPBOC.Name = "MntTieSPBOC"
        MntTieSPBOC.Size = New System.Drawing.Size(76, 21)
        MntTieSPBOC.TabIndex = 71
        MntTieSPBOC.Text = "-"
        MntTieSPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MntTieSPBOC.valrevexDisableBackColor = False
        MntTieSPBOC.valrevexDisableText = False
        MntTieSPBOC.valrevexDpName = "Maintenance NMS Tie Slave PBOC"
        MntTieSPBOC.valrevexGrpIndex = 2
        '  MntTieSRcvErrors
        MntTieSRcvErrors.BackColor = System.Drawing.SystemColors.Control
        MntTieSRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        MntTieSRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MntTieSRcvErrors.ForeColor = System.Drawing.Color.Black
        MntTieSRcvErrors.FormatToType = valrevexLabel.FormatType.None
        MntTieSRcvErrors.Location = New System.Drawing.Point(332, 64)
        MntTieSRcvErrors.Name = "MntTieSRcvErrors"
        MntTieSRcvErrors.Size = New System.Drawing.Size(76, 21)
        MntTieSRcvErrors.TabIndex = 69
        MntTieSRcvErrors.Text = "-"
        MntTieSRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MntTieSRcvErrors.valrevexDisableBackColor = False
        MntTieSRcvErrors.valrevexDisableText = False
        MntTieSRcvErrors.valrevexDpName = "Maintenance NMS Tie Slave Received Errors"
    End Sub

End Class
