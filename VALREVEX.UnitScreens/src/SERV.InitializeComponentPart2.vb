Partial Class SERV
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'lblRcvPackets
        '
        Me.lblRcvPackets.Location = New System.Drawing.Point(7, 47)
        Me.lblRcvPackets.Name = "lblRcvPackets"
        Me.lblRcvPackets.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvPackets.TabIndex = 18
        Me.lblRcvPackets.Text = "Packets RCV"
        Me.lblRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvPackets.valrevexDpName = "RcvPackets"
        Me.lblRcvPackets.valrevexGrpIndex = 1
        '
        'lblXmtPackets
        '
        Me.lblXmtPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtPackets.Location = New System.Drawing.Point(7, 23)
        Me.lblXmtPackets.Name = "lblXmtPackets"
        Me.lblXmtPackets.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtPackets.TabIndex = 16
        Me.lblXmtPackets.Text = "Packets XMT"
        Me.lblXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtPackets.valrevexDpName = "XmtPackets"
        Me.lblXmtPackets.valrevexGrpIndex = 1
        '
        'TabSetup
        '
        Me.TabSetup.Controls.Add(Me.grbSetupOverhead)
        Me.TabSetup.Controls.Add(Me.grbSetupNode)
        Me.TabSetup.Controls.Add(Me.grbSetupServiceUnit)
        Me.TabSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSetup.Location = New System.Drawing.Point(4, 23)
        Me.TabSetup.Name = "TabSetup"
        Me.TabSetup.Size = New System.Drawing.Size(493, 343)
        Me.TabSetup.TabIndex = 1
        Me.TabSetup.Text = "Setup"
        '
        'grbSetupOverhead
        '
        Me.grbSetupOverhead.Controls.Add(Me.OverheadAlloc)
        Me.grbSetupOverhead.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupOverhead.Location = New System.Drawing.Point(24, 40)
        Me.grbSetupOverhead.Name = "grbSetupOverhead"
        Me.grbSetupOverhead.Size = New System.Drawing.Size(216, 256)
        Me.grbSetupOverhead.TabIndex = 42
        Me.grbSetupOverhead.TabStop = False
        Me.grbSetupOverhead.Text = " Overhead Allocation"
        '
        'OverheadAlloc
        '
        Me.OverheadAlloc.Location = New System.Drawing.Point(6, 19)
        Me.OverheadAlloc.Name = "OverheadAlloc"
        Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.STM
        Me.OverheadAlloc.Size = New System.Drawing.Size(200, 232)
        Me.OverheadAlloc.TabIndex = 45
        Me.OverheadAlloc.valrevexDpArrayIndex = 0
        Me.OverheadAlloc.valrevexGrpIndex = 1
        '
        'grbSetupNode
        '
        Me.grbSetupNode.Controls.Add(Me.SyncRight)
        Me.grbSetupNode.Controls.Add(Me.JmuxRight)
        Me.grbSetupNode.Controls.Add(Me.SyncLeft)
        Me.grbSetupNode.Controls.Add(Me.JmuxLeft)
        Me.grbSetupNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupNode.Location = New System.Drawing.Point(248, 208)
        Me.grbSetupNode.Name = "grbSetupNode"
        Me.grbSetupNode.Size = New System.Drawing.Size(224, 88)
        Me.grbSetupNode.TabIndex = 44
        Me.grbSetupNode.TabStop = False
        Me.grbSetupNode.Text = " Equipped Units"
        '
        'SyncRight
        '
        Me.SyncRight.BackColor = System.Drawing.SystemColors.Window
        Me.SyncRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncRight.ForeColor = System.Drawing.Color.Black
        Me.SyncRight.Location = New System.Drawing.Point(126, 52)
        Me.SyncRight.Name = "SyncRight"
        Me.SyncRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SyncRight.Size = New System.Drawing.Size(85, 20)
        Me.SyncRight.TabIndex = 61
        Me.SyncRight.Text = "Sync Right"
        Me.SyncRight.UseVisualStyleBackColor = False
        Me.SyncRight.valrevexDisableBackColor = False
        Me.SyncRight.valrevexDisableText = False
        Me.SyncRight.valrevexDpName = "SyncRightEquipped"
        Me.SyncRight.valrevexGrpIndex = 1
        '
        'JmuxRight
        '
        Me.JmuxRight.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxRight.ForeColor = System.Drawing.Color.Black
        Me.JmuxRight.Location = New System.Drawing.Point(126, 26)
        Me.JmuxRight.Name = "JmuxRight"
        Me.JmuxRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxRight.Size = New System.Drawing.Size(85, 20)
        Me.JmuxRight.TabIndex = 59
        Me.JmuxRight.Text = "JMUX Right"
        Me.JmuxRight.UseVisualStyleBackColor = False
        Me.JmuxRight.valrevexDisableBackColor = False
        Me.JmuxRight.valrevexDisableText = False
        Me.JmuxRight.valrevexDpName = "JmuxRightEquipped"
        Me.JmuxRight.valrevexGrpIndex = 1
        '
        'SyncLeft
        '
        Me.SyncLeft.BackColor = System.Drawing.SystemColors.Window
        Me.SyncLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncLeft.ForeColor = System.Drawing.Color.Black
        Me.SyncLeft.Location = New System.Drawing.Point(16, 52)
        Me.SyncLeft.Name = "SyncLeft"
        Me.SyncLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SyncLeft.Size = New System.Drawing.Size(80, 20)
        Me.SyncLeft.TabIndex = 60
        Me.SyncLeft.Text = "Sync Left"
        Me.SyncLeft.UseVisualStyleBackColor = False
        Me.SyncLeft.valrevexDisableBackColor = False
        Me.SyncLeft.valrevexDisableText = False
        Me.SyncLeft.valrevexDpName = "SyncLeftEquipped"
        Me.SyncLeft.valrevexGrpIndex = 1
        '
        'JmuxLeft
        '
        Me.JmuxLeft.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxLeft.ForeColor = System.Drawing.Color.Black
        Me.JmuxLeft.Location = New System.Drawing.Point(16, 26)
        Me.JmuxLeft.Name = "JmuxLeft"
        Me.JmuxLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxLeft.Size = New System.Drawing.Size(80, 20)
        Me.JmuxLeft.TabIndex = 58
        Me.JmuxLeft.Text = "JMUX Left"
        Me.JmuxLeft.UseVisualStyleBackColor = False
        Me.JmuxLeft.valrevexDisableBackColor = False
        Me.JmuxLeft.valrevexDisableText = False
        Me.JmuxLeft.valrevexDpName = "JmuxLeftEquipped"
        Me.JmuxLeft.valrevexGrpIndex = 1
        '
        'grbSetupServiceUnit
        '
        Me.grbSetupServiceUnit.Controls.Add(Me.OpticRate)
        Me.grbSetupServiceUnit.Controls.Add(Me.SentinelMode)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblOpticRate)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblSentinelMode)
        Me.grbSetupServiceUnit.Controls.Add(Me.MaxHops)
        Me.grbSetupServiceUnit.Controls.Add(Me.Ring)
        Me.grbSetupServiceUnit.Controls.Add(Me.Node)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblNode)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblMaxHops)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblRing)
        Me.grbSetupServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupServiceUnit.Location = New System.Drawing.Point(248, 40)
        Me.grbSetupServiceUnit.Name = "grbSetupServiceUnit"
        Me.grbSetupServiceUnit.Size = New System.Drawing.Size(224, 152)
        Me.grbSetupServiceUnit.TabIndex = 43
        Me.grbSetupServiceUnit.TabStop = False
        Me.grbSetupServiceUnit.Text = " Service Unit"
        '
        'OpticRate
        '
        Me.OpticRate.BackColor = System.Drawing.SystemColors.Window
        Me.OpticRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpticRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRate.ForeColor = System.Drawing.Color.Black
        Me.OpticRate.FormatToType = valrevexComboBox.FormatType.None
        Me.OpticRate.ItemHeight = 13
        Me.OpticRate.Location = New System.Drawing.Point(136, 96)
        Me.OpticRate.MaxDropDownItems = 15
        Me.OpticRate.Name = "OpticRate"
        Me.OpticRate.Size = New System.Drawing.Size(80, 21)
        Me.OpticRate.TabIndex = 55
        Me.OpticRate.valrevexDisableText = False
        Me.OpticRate.valrevexDpAdditionalValue = Nothing
        Me.OpticRate.valrevexDpMax = CType(0, Long)
        Me.OpticRate.valrevexDpMin = CType(0, Long)
        Me.OpticRate.valrevexDpName = "OpticRate"
        Me.OpticRate.valrevexGrpIndex = 1
        '
        'SentinelMode
        '
        Me.SentinelMode.BackColor = System.Drawing.SystemColors.Window
        Me.SentinelMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SentinelMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentinelMode.ForeColor = System.Drawing.Color.Black
        Me.SentinelMode.FormatToType = valrevexComboBox.FormatType.None
        Me.SentinelMode.ItemHeight = 13
        Me.SentinelMode.Location = New System.Drawing.Point(136, 120)
        Me.SentinelMode.MaxDropDownItems = 15
        Me.SentinelMode.Name = "SentinelMode"
        Me.SentinelMode.Size = New System.Drawing.Size(80, 21)
        Me.SentinelMode.TabIndex = 57
        Me.SentinelMode.valrevexDisableText = False
        Me.SentinelMode.valrevexDpAdditionalValue = Nothing
        Me.SentinelMode.valrevexDpMax = CType(0, Long)
        Me.SentinelMode.valrevexDpMin = CType(0, Long)
        Me.SentinelMode.valrevexDpName = "SentinelMode"
        Me.SentinelMode.valrevexGrpIndex = 1
        '
        'lblOpticRate
        '
        Me.lblOpticRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRate.Location = New System.Drawing.Point(8, 96)
        Me.lblOpticRate.Name = "lblOpticRate"
        Me.lblOpticRate.Size = New System.Drawing.Size(128, 21)
        Me.lblOpticRate.TabIndex = 54
        Me.lblOpticRate.Text = "Optic Rate"
        Me.lblOpticRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRate.valrevexDpName = "OpticRate"
        Me.lblOpticRate.valrevexGrpIndex = 1
        '
        'lblSentinelMode
        '
        Me.lblSentinelMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentinelMode.Location = New System.Drawing.Point(8, 120)
        Me.lblSentinelMode.Name = "lblSentinelMode"
        Me.lblSentinelMode.Size = New System.Drawing.Size(129, 21)
        Me.lblSentinelMode.TabIndex = 56
        Me.lblSentinelMode.Text = "Sentinel Mode"
        Me.lblSentinelMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSentinelMode.valrevexDpName = "SentinelMode"
        Me.lblSentinelMode.valrevexGrpIndex = 1
        '
        'MaxHops
        '
        Me.MaxHops.BackColor = System.Drawing.SystemColors.Window
        Me.MaxHops.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxHops.ForeColor = System.Drawing.Color.Black
        Me.MaxHops.Location = New System.Drawing.Point(136, 71)
        Me.MaxHops.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MaxHops.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MaxHops.Name = "MaxHops"
        Me.MaxHops.Size = New System.Drawing.Size(80, 21)
        Me.MaxHops.TabIndex = 51
        Me.MaxHops.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaxHops.valrevexDpMax = 255
        Me.MaxHops.valrevexDpMin = 1
        Me.MaxHops.valrevexDpName = "MaxHops"
        Me.MaxHops.valrevexGrpIndex = 1
        '
        'Ring
        '
        Me.Ring.BackColor = System.Drawing.SystemColors.Window
        Me.Ring.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ring.ForeColor = System.Drawing.Color.Black
        Me.Ring.Location = New System.Drawing.Point(136, 21)
        Me.Ring.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Ring.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Ring.Name = "Ring"
        Me.Ring.Size = New System.Drawing.Size(80, 21)
        Me.Ring.TabIndex = 47
        Me.Ring.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ring.valrevexDpMax = 254
        Me.Ring.valrevexDpMin = 1
        Me.Ring.valrevexDpName = "Ring"
        Me.Ring.valrevexGrpIndex = 1
        '
        'Node
        '
        Me.Node.BackColor = System.Drawing.SystemColors.Window
        Me.Node.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Node.ForeColor = System.Drawing.Color.Black
        Me.Node.Location = New System.Drawing.Point(136, 46)
        Me.Node.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Node.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Node.Name = "Node"
        Me.Node.Size = New System.Drawing.Size(80, 21)
        Me.Node.TabIndex = 49
        Me.Node.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Node.valrevexDpMax = 255
        Me.Node.valrevexDpMin = 1
        Me.Node.valrevexDpName = "Node"
        Me.Node.valrevexGrpIndex = 1
        '
        'lblNode
        '
        Me.lblNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNode.Location = New System.Drawing.Point(7, 46)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(129, 21)
        Me.lblNode.TabIndex = 48
        Me.lblNode.Text = "Node"
        Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNode.valrevexDpName = "Node"
        Me.lblNode.valrevexGrpIndex = 1
        '
        'lblMaxHops
        '
        Me.lblMaxHops.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHops.Location = New System.Drawing.Point(7, 71)
        Me.lblMaxHops.Name = "lblMaxHops"
        Me.lblMaxHops.Size = New System.Drawing.Size(129, 21)
        Me.lblMaxHops.TabIndex = 50
        Me.lblMaxHops.Text = "Max Node Hops"
        Me.lblMaxHops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxHops.valrevexDpName = "MaxHops"
        Me.lblMaxHops.valrevexGrpIndex = 1
        '
        'lblRing
        '
        Me.lblRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing.Location = New System.Drawing.Point(7, 21)
        Me.lblRing.Name = "lblRing"
        Me.lblRing.Size = New System.Drawing.Size(129, 21)
        Me.lblRing.TabIndex = 46
        Me.lblRing.Text = "Ring"
        Me.lblRing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRing.valrevexDpName = "Ring"
        Me.lblRing.valrevexGrpIndex = 1
        '
        'TabTbos
        '
        Me.TabTbos.Controls.Add(Me.tabTbosIn)
        Me.TabTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTbos.Location = New System.Drawing.Point(4, 23)
        Me.TabTbos.Name = "TabTbos"
        Me.TabTbos.Size = New System.Drawing.Size(493, 343)
        Me.TabTbos.TabIndex = 2
        Me.TabTbos.Text = "TBOS Monitor"
        Me.TabTbos.Visible = False
        '
        'tabTbosIn
        '
        Me.tabTbosIn.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabTbosIn.Controls.Add(Me.tpNetworkElements)
        Me.tabTbosIn.Controls.Add(Me.tabNetSetup)
        Me.tabTbosIn.Location = New System.Drawing.Point(-1, -1)
        Me.tabTbosIn.Multiline = True
        Me.tabTbosIn.Name = "tabTbosIn"
        Me.tabTbosIn.SelectedIndex = 0
        Me.tabTbosIn.Size = New System.Drawing.Size(496, 345)
        Me.tabTbosIn.TabIndex = 62
        '
        'tpNetworkElements
        '
        Me.tpNetworkElements.Controls.Add(Me.GroupBox1)
        Me.tpNetworkElements.Controls.Add(Me.grbNetworkElement)
        Me.tpNetworkElements.Location = New System.Drawing.Point(4, 4)
        Me.tpNetworkElements.Name = "tpNetworkElements"
        Me.tpNetworkElements.Size = New System.Drawing.Size(488, 318)
        Me.tpNetworkElements.TabIndex = 2
        Me.tpNetworkElements.Text = "Network Element Display"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TbosRateR)
        Me.GroupBox1.Controls.Add(Me.TbosStatusR)
        Me.GroupBox1.Controls.Add(Me.lblTbosStatusR)
        Me.GroupBox1.Controls.Add(Me.lblTbosRateR)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 56)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " TBOS"
        '
        'TbosRateR
        '
        Me.TbosRateR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRateR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosRateR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRateR.ForeColor = System.Drawing.Color.Black
        Me.TbosRateR.FormatToType = valrevexLabel.FormatType.None
        Me.TbosRateR.Location = New System.Drawing.Point(296, 20)
        Me.TbosRateR.Name = "TbosRateR"
        Me.TbosRateR.Size = New System.Drawing.Size(88, 21)
        Me.TbosRateR.TabIndex = 67
        Me.TbosRateR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRateR.valrevexDisableBackColor = True
        Me.TbosRateR.valrevexDisableText = False
        Me.TbosRateR.valrevexDpName = "TbosRate"
        Me.TbosRateR.valrevexGrpIndex = 2
        '
        'TbosStatusR
        '
        Me.TbosStatusR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosStatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosStatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosStatusR.ForeColor = System.Drawing.Color.Black
        Me.TbosStatusR.FormatToType = valrevexLabel.FormatType.None
        Me.TbosStatusR.Location = New System.Drawing.Point(72, 20)
        Me.TbosStatusR.Name = "TbosStatusR"
        Me.TbosStatusR.Size = New System.Drawing.Size(88, 21)
        Me.TbosStatusR.TabIndex = 65
        Me.TbosStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosStatusR.valrevexDisableBackColor = True
        Me.TbosStatusR.valrevexDisableText = False
        Me.TbosStatusR.valrevexDpName = "TbosStatus"
        Me.TbosStatusR.valrevexGrpIndex = 2
        '
        'lblTbosStatusR
        '
        Me.lblTbosStatusR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosStatusR.Location = New System.Drawing.Point(21, 20)
        Me.lblTbosStatusR.Name = "lblTbosStatusR"
        Me.lblTbosStatusR.Size = New System.Drawing.Size(64, 21)
        Me.lblTbosStatusR.TabIndex = 64
        Me.lblTbosStatusR.Text = "Status"
        Me.lblTbosStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosStatusR.valrevexDpName = "TbosStatus"
        Me.lblTbosStatusR.valrevexGrpIndex = 2
        '
        'lblTbosRateR
        '
        Me.lblTbosRateR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRateR.Location = New System.Drawing.Point(248, 20)
        Me.lblTbosRateR.Name = "lblTbosRateR"
        Me.lblTbosRateR.Size = New System.Drawing.Size(64, 21)
        Me.lblTbosRateR.TabIndex = 66
        Me.lblTbosRateR.Text = "Rate"
        Me.lblTbosRateR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRateR.valrevexDpName = "TbosRate"
        Me.lblTbosRateR.valrevexGrpIndex = 2
        '
        'grbNetworkElement
        '
        Me.grbNetworkElement.Controls.Add(Me.AisLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.SpeLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.JmuxLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.ChannelLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.PowerTbos)
        Me.grbNetworkElement.Controls.Add(Me.MajorTbos)
        Me.grbNetworkElement.Controls.Add(Me.SyncLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.ElementNumber)
        Me.grbNetworkElement.Controls.Add(Me.MinorTbos)
        Me.grbNetworkElement.Controls.Add(Me.lblElemNumber)
        Me.grbNetworkElement.Controls.Add(Me.LinkTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl18)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl17)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl16)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl14)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl15)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl13)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl12)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl11)
        Me.grbNetworkElement.Controls.Add(Me.JmuxRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.AisRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl1)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl2)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl4)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl9)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl10)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl8)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl5)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl6)
        Me.grbNetworkElement.Controls.Add(Me.SpeRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl3)
        Me.grbNetworkElement.Controls.Add(Me.ChannelRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.SyncRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.ElementComboBox)
        Me.grbNetworkElement.Controls.Add(Me.TbosNodeR)
        Me.grbNetworkElement.Controls.Add(Me.TbosRingR)
        Me.grbNetworkElement.Controls.Add(Me.lblTbosRingR)
        Me.grbNetworkElement.Controls.Add(Me.lblElementComboBox)
        Me.grbNetworkElement.Controls.Add(Me.lblTbosNodeR)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl7)
        Me.grbNetworkElement.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbNetworkElement.Location = New System.Drawing.Point(14, 68)
        Me.grbNetworkElement.Name = "grbNetworkElement"
        Me.grbNetworkElement.Size = New System.Drawing.Size(464, 240)
        Me.grbNetworkElement.TabIndex = 68
        Me.grbNetworkElement.TabStop = False
        Me.grbNetworkElement.Text = " Network Element Display"
        '
        'AisLeftTbos
        '
        Me.AisLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AisLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AisLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AisLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.AisLeftTbos.Location = New System.Drawing.Point(400, 88)
        Me.AisLeftTbos.Name = "AisLeftTbos"
        Me.AisLeftTbos.Size = New System.Drawing.Size(56, 37)
        Me.AisLeftTbos.TabIndex = 84
        Me.AisLeftTbos.Tag = "3"
        Me.AisLeftTbos.Text = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.AisLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AisLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.AisLeftTbos.valrevexAlarmText = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.AisLeftTbos.valrevexDisableText = False
        Me.AisLeftTbos.valrevexDpName = "JmuxAisAlarmLeft"
        Me.AisLeftTbos.valrevexGrpIndex = 2
        Me.AisLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.AisLeftTbos.valrevexOnDisabledText = Nothing
        '
        'SpeLeftTbos
        '
        Me.SpeLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpeLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.SpeLeftTbos.Location = New System.Drawing.Point(344, 88)
        Me.SpeLeftTbos.Name = "SpeLeftTbos"
        Me.SpeLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.SpeLeftTbos.TabIndex = 83
        Me.SpeLeftTbos.Tag = "2"
        Me.SpeLeftTbos.Text = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SpeLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SpeLeftTbos.valrevexAlarmText = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SpeLeftTbos.valrevexDisableText = False
        Me.SpeLeftTbos.valrevexDpName = "SpeAlarmLeft"
        Me.SpeLeftTbos.valrevexGrpIndex = 2
        Me.SpeLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SpeLeftTbos.valrevexOnDisabledText = Nothing
        '
        'JmuxLeftTbos
        '
        Me.JmuxLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.JmuxLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JmuxLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.JmuxLeftTbos.Location = New System.Drawing.Point(288, 88)
        Me.JmuxLeftTbos.Name = "JmuxLeftTbos"
        Me.JmuxLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.JmuxLeftTbos.TabIndex = 82
        Me.JmuxLeftTbos.Tag = "1"
        Me.JmuxLeftTbos.Text = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.JmuxLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.JmuxLeftTbos.valrevexAlarmText = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.JmuxLeftTbos.valrevexDisableText = False
        Me.JmuxLeftTbos.valrevexDpName = "JmuxAlarmLeft"
        Me.JmuxLeftTbos.valrevexGrpIndex = 2
        Me.JmuxLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.JmuxLeftTbos.valrevexOnDisabledText = Nothing
        '
        'ChannelLeftTbos
        '
        Me.ChannelLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChannelLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChannelLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.ChannelLeftTbos.Location = New System.Drawing.Point(232, 88)
        Me.ChannelLeftTbos.Name = "ChannelLeftTbos"
        Me.ChannelLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.ChannelLeftTbos.TabIndex = 81
        Me.ChannelLeftTbos.Tag = "0"
        Me.ChannelLeftTbos.Text = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.ChannelLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChannelLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.ChannelLeftTbos.valrevexAlarmText = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.ChannelLeftTbos.valrevexDisableText = False
        Me.ChannelLeftTbos.valrevexDpName = "ChannelAlarmLeft"
        Me.ChannelLeftTbos.valrevexGrpIndex = 2
        Me.ChannelLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.ChannelLeftTbos.valrevexOnDisabledText = Nothing
        '
        'PowerTbos
        '
        Me.PowerTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PowerTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PowerTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerTbos.ForeColor = System.Drawing.Color.Black
        Me.PowerTbos.Location = New System.Drawing.Point(176, 88)
        Me.PowerTbos.Name = "PowerTbos"
        Me.PowerTbos.Size = New System.Drawing.Size(57, 37)
        Me.PowerTbos.TabIndex = 80
        Me.PowerTbos.Tag = "3"
        Me.PowerTbos.Text = "Power"
        Me.PowerTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PowerTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.PowerTbos.valrevexAlarmText = "Power"
        Me.PowerTbos.valrevexDisableText = False
        Me.PowerTbos.valrevexDpName = "PowerAlarm"
        Me.PowerTbos.valrevexGrpIndex = 2
        Me.PowerTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.PowerTbos.valrevexOnDisabledText = Nothing
        '
        'MajorTbos
        '
        Me.MajorTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MajorTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MajorTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MajorTbos.ForeColor = System.Drawing.Color.Black
        Me.MajorTbos.Location = New System.Drawing.Point(120, 88)
        Me.MajorTbos.Name = "MajorTbos"
        Me.MajorTbos.Size = New System.Drawing.Size(57, 37)
        Me.MajorTbos.TabIndex = 79
        Me.MajorTbos.Tag = "2"
        Me.MajorTbos.Text = "Major"
        Me.MajorTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MajorTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.MajorTbos.valrevexAlarmText = "Major"
        Me.MajorTbos.valrevexDisableText = False
        Me.MajorTbos.valrevexDpName = "MajorAlarm"
        Me.MajorTbos.valrevexGrpIndex = 2
        Me.MajorTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.MajorTbos.valrevexOnDisabledText = Nothing
        '
        'SyncLeftTbos
        '
        Me.SyncLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SyncLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SyncLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.SyncLeftTbos.Location = New System.Drawing.Point(64, 88)
        Me.SyncLeftTbos.Name = "SyncLeftTbos"
        Me.SyncLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.SyncLeftTbos.TabIndex = 78
        Me.SyncLeftTbos.Tag = "1"
        Me.SyncLeftTbos.Text = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SyncLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SyncLeftTbos.valrevexAlarmText = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SyncLeftTbos.valrevexDisableText = False
        Me.SyncLeftTbos.valrevexDpName = "SyncAlarmLeft"
        Me.SyncLeftTbos.valrevexGrpIndex = 2
        Me.SyncLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SyncLeftTbos.valrevexOnDisabledText = Nothing
        '
        'ElementNumber
        '
        Me.ElementNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ElementNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementNumber.Location = New System.Drawing.Point(109, 60)
        Me.ElementNumber.Name = "ElementNumber"
        Me.ElementNumber.Size = New System.Drawing.Size(50, 21)
        Me.ElementNumber.TabIndex = 72
        Me.ElementNumber.Text = "01"
        Me.ElementNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MinorTbos
        '
        Me.MinorTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MinorTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinorTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinorTbos.ForeColor = System.Drawing.Color.Black
        Me.MinorTbos.Location = New System.Drawing.Point(8, 88)
        Me.MinorTbos.Name = "MinorTbos"
        Me.MinorTbos.Size = New System.Drawing.Size(57, 37)
        Me.MinorTbos.TabIndex = 77
        Me.MinorTbos.Tag = "0"
        Me.MinorTbos.Text = "Minor"
        Me.MinorTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinorTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.MinorTbos.valrevexAlarmText = "Minor"
        Me.MinorTbos.valrevexDisableText = False
        Me.MinorTbos.valrevexDpName = "MinorAlarm"
        Me.MinorTbos.valrevexGrpIndex = 2
        Me.MinorTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.MinorTbos.valrevexOnDisabledText = Nothing
        '
        'lblElemNumber
        '
        Me.lblElemNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemNumber.Location = New System.Drawing.Point(8, 60)
        Me.lblElemNumber.Name = "lblElemNumber"
        Me.lblElemNumber.Size = New System.Drawing.Size(105, 21)
        Me.lblElemNumber.TabIndex = 71
        Me.lblElemNumber.Text = "Element Number"
        Me.lblElemNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkTbos
        '
        Me.LinkTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkTbos.ForeColor = System.Drawing.Color.Black
        Me.LinkTbos.Location = New System.Drawing.Point(400, 196)
        Me.LinkTbos.Name = "LinkTbos"
        Me.LinkTbos.Size = New System.Drawing.Size(56, 37)
        Me.LinkTbos.TabIndex = 108
        Me.LinkTbos.Tag = "3"
        Me.LinkTbos.Text = "Link"
        Me.LinkTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.LinkTbos.valrevexAlarmText = "Link"
        Me.LinkTbos.valrevexDisableText = False
        Me.LinkTbos.valrevexDpName = "LinkAlarm"
        Me.LinkTbos.valrevexGrpIndex = 2
        Me.LinkTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.LinkTbos.valrevexOnDisabledText = Nothing
        '
        'TbosLbl18
        '
        Me.TbosLbl18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl18.Location = New System.Drawing.Point(344, 196)
        Me.TbosLbl18.Name = "TbosLbl18"
        Me.TbosLbl18.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl18.TabIndex = 107
        Me.TbosLbl18.Tag = "2"
        Me.TbosLbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl17
        '
        Me.TbosLbl17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl17.Location = New System.Drawing.Point(288, 196)
        Me.TbosLbl17.Name = "TbosLbl17"
        Me.TbosLbl17.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl17.TabIndex = 106
        Me.TbosLbl17.Tag = "1"
        Me.TbosLbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl16
        '
        Me.TbosLbl16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl16.Location = New System.Drawing.Point(232, 196)
        Me.TbosLbl16.Name = "TbosLbl16"
        Me.TbosLbl16.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl16.TabIndex = 105
        Me.TbosLbl16.Tag = "0"
        Me.TbosLbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl14
        '
        Me.TbosLbl14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl14.Location = New System.Drawing.Point(120, 196)
        Me.TbosLbl14.Name = "TbosLbl14"
        Me.TbosLbl14.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl14.TabIndex = 103
        Me.TbosLbl14.Tag = "2"
        Me.TbosLbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl15
        '
        Me.TbosLbl15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl15.Location = New System.Drawing.Point(176, 196)
        Me.TbosLbl15.Name = "TbosLbl15"
        Me.TbosLbl15.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl15.TabIndex = 104
        Me.TbosLbl15.Tag = "3"
        Me.TbosLbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl13
        '
        Me.TbosLbl13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl13.Location = New System.Drawing.Point(64, 196)
        Me.TbosLbl13.Name = "TbosLbl13"
        Me.TbosLbl13.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl13.TabIndex = 102
        Me.TbosLbl13.Tag = "1"
        Me.TbosLbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl12
        '
        Me.TbosLbl12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl12.Location = New System.Drawing.Point(8, 196)
        Me.TbosLbl12.Name = "TbosLbl12"
        Me.TbosLbl12.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl12.TabIndex = 101
        Me.TbosLbl12.Tag = "0"
        Me.TbosLbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl11
        '
        Me.TbosLbl11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl11.Location = New System.Drawing.Point(400, 160)
        Me.TbosLbl11.Name = "TbosLbl11"
        Me.TbosLbl11.Size = New System.Drawing.Size(56, 37)
        Me.TbosLbl11.TabIndex = 100
        Me.TbosLbl11.Tag = "3"
        Me.TbosLbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JmuxRightTbos
        '
        Me.JmuxRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.JmuxRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JmuxRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxRightTbos.ForeColor = System.Drawing.Color.Black
        Me.JmuxRightTbos.Location = New System.Drawing.Point(288, 124)
        Me.JmuxRightTbos.Name = "JmuxRightTbos"
        Me.JmuxRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.JmuxRightTbos.TabIndex = 90
        Me.JmuxRightTbos.Tag = "1"
        Me.JmuxRightTbos.Text = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.JmuxRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.JmuxRightTbos.valrevexAlarmText = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.JmuxRightTbos.valrevexDisableText = False
        Me.JmuxRightTbos.valrevexDpName = "JmuxAlarmRight"
        Me.JmuxRightTbos.valrevexGrpIndex = 2
        Me.JmuxRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.JmuxRightTbos.valrevexOnDisabledText = Nothing
        '
        'AisRightTbos
        '
        Me.AisRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AisRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AisRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AisRightTbos.ForeColor = System.Drawing.Color.Black
        Me.AisRightTbos.Location = New System.Drawing.Point(400, 124)
        Me.AisRightTbos.Name = "AisRightTbos"
        Me.AisRightTbos.Size = New System.Drawing.Size(56, 37)
        Me.AisRightTbos.TabIndex = 92
        Me.AisRightTbos.Tag = "3"
        Me.AisRightTbos.Text = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.AisRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AisRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.AisRightTbos.valrevexAlarmText = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.AisRightTbos.valrevexDisableText = False
        Me.AisRightTbos.valrevexDpName = "JmuxAisAlarmRight"
        Me.AisRightTbos.valrevexGrpIndex = 2
        Me.AisRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.AisRightTbos.valrevexOnDisabledText = Nothing
        '
        'TbosLbl1
        '
        Me.TbosLbl1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl1.Location = New System.Drawing.Point(8, 124)
        Me.TbosLbl1.Name = "TbosLbl1"
        Me.TbosLbl1.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl1.TabIndex = 85
        Me.TbosLbl1.Tag = "0"
        Me.TbosLbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl2
        '
        Me.TbosLbl2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
