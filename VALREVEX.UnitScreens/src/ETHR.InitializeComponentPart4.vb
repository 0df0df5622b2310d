Partial Public Class ETHR
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'LanUtil
        '
        Me.LanUtil.FormatToType = valrevexLabel.FormatType.Int
        CType(Me.LanUtil, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanUtil.valrevexDisableBackColor = False
        Me.LanUtil.valrevexDisableText = False
        Me.LanUtil.valrevexDpName = "Utilization"
        Me.LanUtil.valrevexGrpIndex = 2
        '
        'lblLanUtil
        '
        Me.lblLanUtil.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanUtil.Location = New System.Drawing.Point(8, 118)
        Me.lblLanUtil.Name = "lblLanUtil"
        Me.lblLanUtil.Size = New System.Drawing.Size(112, 21)
        Me.lblLanUtil.TabIndex = 126
        CType(Me.lblLanUtil, System.Windows.Forms.Label).Text = "LAN Utilization (%)"
        CType(Me.lblLanUtil, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanUtil.valrevexDpName = "Utilization"
        Me.lblLanUtil.valrevexGrpIndex = 2
        '
        'MaxHops
        '
        Me.MaxHops.BackColor = System.Drawing.SystemColors.Control
        CType(Me.MaxHops, System.Windows.Forms.Label).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaxHops.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxHops.ForeColor = System.Drawing.Color.Black
        Me.MaxHops.FormatToType = valrevexLabel.FormatType.None
        Me.MaxHops.Location = New System.Drawing.Point(120, 97)
        Me.MaxHops.Name = "MaxHops"
        Me.MaxHops.Size = New System.Drawing.Size(104, 21)
        Me.MaxHops.TabIndex = 125
        CType(Me.MaxHops, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaxHops.valrevexDisableBackColor = False
        Me.MaxHops.valrevexDisableText = False
        Me.MaxHops.valrevexDpName = "MaxHops"
        Me.MaxHops.valrevexGrpIndex = 2
        '
        'lblMaxHops
        '
        Me.lblMaxHops.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHops.Location = New System.Drawing.Point(8, 97)
        Me.lblMaxHops.Name = "lblMaxHops"
        Me.lblMaxHops.Size = New System.Drawing.Size(112, 21)
        Me.lblMaxHops.TabIndex = 124
        CType(Me.lblMaxHops, System.Windows.Forms.Label).Text = "Maximum Hops"
        CType(Me.lblMaxHops, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxHops.valrevexDpName = "MaxHops"
        Me.lblMaxHops.valrevexGrpIndex = 2
        '
        'FarId
        '
        Me.FarId.BackColor = System.Drawing.SystemColors.Control
        CType(Me.FarId, System.Windows.Forms.Label).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarId.ForeColor = System.Drawing.Color.Black
        Me.FarId.FormatToType = valrevexLabel.FormatType.None
        Me.FarId.Location = New System.Drawing.Point(120, 76)
        Me.FarId.Name = "FarId"
        Me.FarId.Size = New System.Drawing.Size(104, 21)
        Me.FarId.TabIndex = 123
        CType(Me.FarId, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarId.valrevexDisableBackColor = False
        Me.FarId.valrevexDisableText = False
        Me.FarId.valrevexDpName = "FarId"
        Me.FarId.valrevexGrpIndex = 2
        '
        'lblFarId
        '
        Me.lblFarId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarId.Location = New System.Drawing.Point(8, 76)
        Me.lblFarId.Name = "lblFarId"
        Me.lblFarId.Size = New System.Drawing.Size(112, 21)
        Me.lblFarId.TabIndex = 122
        CType(Me.lblFarId, System.Windows.Forms.Label).Text = "Farthest Site ID"
        CType(Me.lblFarId, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarId.valrevexDpName = "FarId"
        Me.lblFarId.valrevexGrpIndex = 2
        '
        'BrdgStatus
        '
        Me.BrdgStatus.BackColor = System.Drawing.SystemColors.Control
        CType(Me.BrdgStatus, System.Windows.Forms.Label).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BrdgStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrdgStatus.ForeColor = System.Drawing.Color.Black
        Me.BrdgStatus.FormatToType = valrevexLabel.FormatType.None
        Me.BrdgStatus.Location = New System.Drawing.Point(120, 34)
        Me.BrdgStatus.Name = "BrdgStatus"
        Me.BrdgStatus.Size = New System.Drawing.Size(104, 21)
        Me.BrdgStatus.TabIndex = 119
        CType(Me.BrdgStatus, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BrdgStatus.valrevexDisableBackColor = False
        Me.BrdgStatus.valrevexDisableText = False
        Me.BrdgStatus.valrevexDpName = "LocalStatus"
        Me.BrdgStatus.valrevexGrpIndex = 2
        '
        'lblBrdgStatus
        '
        Me.lblBrdgStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrdgStatus.Location = New System.Drawing.Point(8, 34)
        Me.lblBrdgStatus.Name = "lblBrdgStatus"
        Me.lblBrdgStatus.Size = New System.Drawing.Size(112, 21)
        Me.lblBrdgStatus.TabIndex = 118
        CType(Me.lblBrdgStatus, System.Windows.Forms.Label).Text = "Bridging Status"
        CType(Me.lblBrdgStatus, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBrdgStatus.valrevexDpName = "LocalStatus"
        Me.lblBrdgStatus.valrevexGrpIndex = 2
        '
        'IdleProbe
        '
        Me.IdleProbe.valrevexDpArrayIndex = 0
        Me.IdleProbe.BackColor = System.Drawing.SystemColors.Window
        CType(Me.IdleProbe, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.IdleProbe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdleProbe.ForeColor = System.Drawing.Color.Black
        Me.IdleProbe.FormatToType = valrevexComboBox.FormatType.None
        Me.IdleProbe.FormattingEnabled = True
        CType(Me.IdleProbe, System.Windows.Forms.ComboBox).ItemHeight = 13
        Me.IdleProbe.Location = New System.Drawing.Point(120, 13)
        Me.IdleProbe.MaxDropDownItems = 15
        Me.IdleProbe.Name = "IdleProbe"
        Me.IdleProbe.Size = New System.Drawing.Size(104, 21)
        Me.IdleProbe.TabIndex = 117
        Me.IdleProbe.valrevexDisableText = False
        Me.IdleProbe.valrevexDpAdditionalValue = ""
        Me.IdleProbe.valrevexDpMax = 7
        Me.IdleProbe.valrevexDpMin = 1
        Me.IdleProbe.valrevexDpName = "IdleProbe"
        Me.IdleProbe.valrevexGrpIndex = 2
        '
        'lblIdleProbe
        '
        Me.lblIdleProbe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdleProbe.Location = New System.Drawing.Point(8, 16)
        Me.lblIdleProbe.Name = "lblIdleProbe"
        Me.lblIdleProbe.Size = New System.Drawing.Size(112, 18)
        Me.lblIdleProbe.TabIndex = 116
        CType(Me.lblIdleProbe, System.Windows.Forms.Label).Text = "Alarm Enable"
        CType(Me.lblIdleProbe, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIdleProbe.valrevexDpName = "IdleProbe"
        Me.lblIdleProbe.valrevexGrpIndex = 2
        '
        'CompLinkALm
        '
        Me.CompLinkALm.BackColor = System.Drawing.SystemColors.Control
        CType(Me.CompLinkALm, System.Windows.Forms.Label).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompLinkALm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompLinkALm.ForeColor = System.Drawing.Color.Black
        Me.CompLinkALm.FormatToType = valrevexLabel.FormatType.None
        Me.CompLinkALm.Location = New System.Drawing.Point(120, 55)
        Me.CompLinkALm.Name = "CompLinkALm"
        Me.CompLinkALm.Size = New System.Drawing.Size(104, 21)
        Me.CompLinkALm.TabIndex = 121
        CType(Me.CompLinkALm, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CompLinkALm.valrevexDisableBackColor = False
        Me.CompLinkALm.valrevexDisableText = False
        Me.CompLinkALm.valrevexDpName = "CompanionStatus"
        Me.CompLinkALm.valrevexGrpIndex = 2
        '
        'lblCompLinkAlm
        '
        Me.lblCompLinkAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompLinkAlm.Location = New System.Drawing.Point(8, 55)
        Me.lblCompLinkAlm.Name = "lblCompLinkAlm"
        Me.lblCompLinkAlm.Size = New System.Drawing.Size(110, 21)
        Me.lblCompLinkAlm.TabIndex = 120
        CType(Me.lblCompLinkAlm, System.Windows.Forms.Label).Text = "Companion Link"
        CType(Me.lblCompLinkAlm, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompLinkAlm.valrevexDpName = "CompanionStatus"
        Me.lblCompLinkAlm.valrevexGrpIndex = 2
        '
        'grbConfig
        '
        Me.grbConfig.Controls.Add(Me.StStatus)
        Me.grbConfig.Controls.Add(Me.lblStStatus)
        Me.grbConfig.Controls.Add(Me.SpTree)
        Me.grbConfig.Controls.Add(Me.lblSpTree)
        Me.grbConfig.Controls.Add(Me.PortSel)
        Me.grbConfig.Controls.Add(Me.grpType)
        Me.grbConfig.Controls.Add(Me.PortInUse)
        Me.grbConfig.Controls.Add(Me.lblPortInUse)
        Me.grbConfig.Controls.Add(Me.lblPortSel)
        Me.grbConfig.Controls.Add(Me.lblGrpType)
        Me.grbConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbConfig.Location = New System.Drawing.Point(8, 8)
        Me.grbConfig.Name = "grbConfig"
        Me.grbConfig.Size = New System.Drawing.Size(232, 124)
        Me.grbConfig.TabIndex = 104
        Me.grbConfig.TabStop = False
        Me.grbConfig.Text = "Configuration"
        '
        'StStatus
        '
        Me.StStatus.BackColor = System.Drawing.SystemColors.Control
        CType(Me.StStatus, System.Windows.Forms.Label).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StStatus.ForeColor = System.Drawing.Color.Black
        Me.StStatus.FormatToType = valrevexLabel.FormatType.None
        Me.StStatus.Location = New System.Drawing.Point(120, 97)
        Me.StStatus.Name = "StStatus"
        Me.StStatus.Size = New System.Drawing.Size(104, 21)
        Me.StStatus.TabIndex = 114
        CType(Me.StStatus, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StStatus.valrevexDisableBackColor = False
        Me.StStatus.valrevexDisableText = False
        Me.StStatus.valrevexDpName = "SpanTreeStatus"
        Me.StStatus.valrevexGrpIndex = 2
        '
        'lblStStatus
        '
        Me.lblStStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStStatus.Location = New System.Drawing.Point(54, 97)
        Me.lblStStatus.Name = "lblStStatus"
        Me.lblStStatus.Size = New System.Drawing.Size(66, 21)
        Me.lblStStatus.TabIndex = 113
        CType(Me.lblStStatus, System.Windows.Forms.Label).Text = "Status"
        CType(Me.lblStStatus, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStStatus.valrevexDpName = "SpanTreeStatus"
        Me.lblStStatus.valrevexGrpIndex = 2
        '
        'SpTree
        '
        Me.SpTree.valrevexDpArrayIndex = 0
        Me.SpTree.BackColor = System.Drawing.SystemColors.Window
        CType(Me.SpTree, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SpTree.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpTree.ForeColor = System.Drawing.Color.Black
        Me.SpTree.FormatToType = valrevexComboBox.FormatType.None
        Me.SpTree.FormattingEnabled = True
        CType(Me.SpTree, System.Windows.Forms.ComboBox).ItemHeight = 13
        Me.SpTree.Location = New System.Drawing.Point(120, 76)
        Me.SpTree.MaxDropDownItems = 15
        Me.SpTree.Name = "SpTree"
        Me.SpTree.Size = New System.Drawing.Size(104, 21)
        Me.SpTree.TabIndex = 112
        Me.SpTree.valrevexDisableText = False
        Me.SpTree.valrevexDpAdditionalValue = ""
        Me.SpTree.valrevexDpMax = 7
        Me.SpTree.valrevexDpMin = 1
        Me.SpTree.valrevexDpName = "SpanningTree"
        Me.SpTree.valrevexGrpIndex = 2
        '
        'lblSpTree
        '
        Me.lblSpTree.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpTree.Location = New System.Drawing.Point(8, 79)
        Me.lblSpTree.Name = "lblSpTree"
        Me.lblSpTree.Size = New System.Drawing.Size(112, 18)
        Me.lblSpTree.TabIndex = 111
        CType(Me.lblSpTree, System.Windows.Forms.Label).Text = "Spanning Tree"
        CType(Me.lblSpTree, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSpTree.valrevexDpName = "SpanningTree"
        Me.lblSpTree.valrevexGrpIndex = 2
        '
        'PortSel
        '
        Me.PortSel.valrevexDpArrayIndex = 0
        Me.PortSel.BackColor = System.Drawing.SystemColors.Window
        CType(Me.PortSel, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSel.ForeColor = System.Drawing.Color.Black
        Me.PortSel.FormatToType = valrevexComboBox.FormatType.None
        Me.PortSel.FormattingEnabled = True
        CType(Me.PortSel, System.Windows.Forms.ComboBox).ItemHeight = 13
        Me.PortSel.Location = New System.Drawing.Point(120, 34)
        Me.PortSel.MaxDropDownItems = 15
        Me.PortSel.Name = "PortSel"
        Me.PortSel.Size = New System.Drawing.Size(104, 21)
        Me.PortSel.TabIndex = 108
        Me.PortSel.valrevexDisableText = False
        Me.PortSel.valrevexDpAdditionalValue = ""
        Me.PortSel.valrevexDpMax = 7
        Me.PortSel.valrevexDpMin = 1
        Me.PortSel.valrevexDpName = "PortSelect"
        Me.PortSel.valrevexGrpIndex = 2
        '
        'grpType
        '
        Me.grpType.valrevexDpArrayIndex = 0
        Me.grpType.BackColor = System.Drawing.SystemColors.Window
        CType(Me.grpType, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.grpType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpType.ForeColor = System.Drawing.Color.Black
        Me.grpType.FormatToType = valrevexComboBox.FormatType.None
        Me.grpType.FormattingEnabled = True
        CType(Me.grpType, System.Windows.Forms.ComboBox).ItemHeight = 13
        Me.grpType.Location = New System.Drawing.Point(120, 13)
        Me.grpType.MaxDropDownItems = 15
        Me.grpType.Name = "grpType"
        Me.grpType.Size = New System.Drawing.Size(104, 21)
        Me.grpType.TabIndex = 106
        Me.grpType.valrevexDisableText = False
        Me.grpType.valrevexDpAdditionalValue = ""
        Me.grpType.valrevexDpMax = 7
        Me.grpType.valrevexDpMin = 1
        Me.grpType.valrevexDpName = "GroupType"
        Me.grpType.valrevexGrpIndex = 2
        '
        'PortInUse
        '
        Me.PortInUse.BackColor = System.Drawing.SystemColors.Control
        CType(Me.PortInUse, System.Windows.Forms.Label).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortInUse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortInUse.ForeColor = System.Drawing.Color.Black
        Me.PortInUse.FormatToType = valrevexLabel.FormatType.None
        Me.PortInUse.Location = New System.Drawing.Point(120, 55)
        Me.PortInUse.Name = "PortInUse"
        Me.PortInUse.Size = New System.Drawing.Size(104, 21)
        Me.PortInUse.TabIndex = 110
        CType(Me.PortInUse, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortInUse.valrevexDisableBackColor = False
        Me.PortInUse.valrevexDisableText = False
        Me.PortInUse.valrevexDpName = "CurrentPort"
        Me.PortInUse.valrevexGrpIndex = 2
        '
        'lblPortInUse
        '
        Me.lblPortInUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortInUse.Location = New System.Drawing.Point(8, 55)
        Me.lblPortInUse.Name = "lblPortInUse"
        Me.lblPortInUse.Size = New System.Drawing.Size(112, 21)
        Me.lblPortInUse.TabIndex = 109
        CType(Me.lblPortInUse, System.Windows.Forms.Label).Text = "Port in Use"
        CType(Me.lblPortInUse, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortInUse.valrevexDpName = "CurrentPort"
        Me.lblPortInUse.valrevexGrpIndex = 2
        '
        'lblPortSel
        '
        Me.lblPortSel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortSel.Location = New System.Drawing.Point(8, 37)
        Me.lblPortSel.Name = "lblPortSel"
        Me.lblPortSel.Size = New System.Drawing.Size(112, 18)
        Me.lblPortSel.TabIndex = 107
        CType(Me.lblPortSel, System.Windows.Forms.Label).Text = "LAN Port Select"
        CType(Me.lblPortSel, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortSel.valrevexDpName = "PortSelect"
        Me.lblPortSel.valrevexGrpIndex = 2
        '
        'lblGrpType
        '
        Me.lblGrpType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrpType.Location = New System.Drawing.Point(8, 16)
        Me.lblGrpType.Name = "lblGrpType"
        Me.lblGrpType.Size = New System.Drawing.Size(112, 18)
        Me.lblGrpType.TabIndex = 105
        CType(Me.lblGrpType, System.Windows.Forms.Label).Text = "Node Type"
        CType(Me.lblGrpType, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGrpType.valrevexDpName = "GroupType"
        Me.lblGrpType.valrevexGrpIndex = 2
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        Me.TabJvtData.Visible = False
        '
        'grbJvtSel
        '
        Me.grbJvtSel.Controls.Add(Me.Jvt7)
        Me.grbJvtSel.Controls.Add(Me.Jvt6)
        Me.grbJvtSel.Controls.Add(Me.Jvt5)
        Me.grbJvtSel.Controls.Add(Me.Jvt4)
        Me.grbJvtSel.Controls.Add(Me.Jvt3)
        Me.grbJvtSel.Controls.Add(Me.Jvt2)
        Me.grbJvtSel.Controls.Add(Me.Jvt1)
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grbJvtSel.Location = New System.Drawing.Point(50, 30)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 44)
        Me.grbJvtSel.TabIndex = 171
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "JIFport Slot"
        '
        'Jvt7
        '
        Me.Jvt7.Location = New System.Drawing.Point(334, 14)
        Me.Jvt7.Name = "Jvt7"
        Me.Jvt7.Size = New System.Drawing.Size(30, 22)
        Me.Jvt7.TabIndex = 178
        Me.Jvt7.TabStop = True
        Me.Jvt7.Text = "7"
        '
        'Jvt6
        '
        Me.Jvt6.Location = New System.Drawing.Point(282, 14)
        Me.Jvt6.Name = "Jvt6"
        Me.Jvt6.Size = New System.Drawing.Size(30, 22)
        Me.Jvt6.TabIndex = 177
        Me.Jvt6.TabStop = True
        Me.Jvt6.Text = "6"
        '
        'Jvt5
        '
        Me.Jvt5.Location = New System.Drawing.Point(230, 14)
        Me.Jvt5.Name = "Jvt5"
        Me.Jvt5.Size = New System.Drawing.Size(30, 22)
        Me.Jvt5.TabIndex = 176
        Me.Jvt5.TabStop = True
        Me.Jvt5.Text = "5"
        '
        'Jvt4
        '
        Me.Jvt4.Location = New System.Drawing.Point(178, 14)
        Me.Jvt4.Name = "Jvt4"
        Me.Jvt4.Size = New System.Drawing.Size(30, 22)
        Me.Jvt4.TabIndex = 175
        Me.Jvt4.TabStop = True
        Me.Jvt4.Text = "4"
        '
        'Jvt3
        '
        Me.Jvt3.Location = New System.Drawing.Point(126, 14)
        Me.Jvt3.Name = "Jvt3"
        Me.Jvt3.Size = New System.Drawing.Size(30, 22)
        Me.Jvt3.TabIndex = 174
        Me.Jvt3.TabStop = True
        Me.Jvt3.Text = "3"
        '
        'Jvt2
        '
        Me.Jvt2.Location = New System.Drawing.Point(74, 14)
        Me.Jvt2.Name = "Jvt2"
        Me.Jvt2.Size = New System.Drawing.Size(30, 22)
        Me.Jvt2.TabIndex = 173
        Me.Jvt2.TabStop = True
        Me.Jvt2.Text = "2"
        '
        'Jvt1
        '
        Me.Jvt1.Location = New System.Drawing.Point(22, 14)
        Me.Jvt1.Name = "Jvt1"
        Me.Jvt1.Size = New System.Drawing.Size(30, 22)
        Me.Jvt1.TabIndex = 172
        Me.Jvt1.TabStop = True
        Me.Jvt1.Text = "1"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(50, 316)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(390, 22)
        Me.pnlLegend.TabIndex = 181
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(240, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 184
        Me.lblV5.Text = "V5 = Start of VT-SPE"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(102, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(114, 16)
        Me.lblV2.TabIndex = 183
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(24, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(54, 16)
        Me.lblV1.TabIndex = 182
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.jvtDataTable)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grbJvtData.Location = New System.Drawing.Point(50, 79)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(390, 232)
        Me.grbJvtData.TabIndex = 179
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtDataTable
        '
        Me.jvtDataTable.Location = New System.Drawing.Point(8, 14)
        Me.jvtDataTable.Name = "jvtDataTable"
        Me.jvtDataTable.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTable.TabIndex = 180
        Me.jvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTable.valrevexDpName = "JvtDataTable"
        Me.jvtDataTable.valrevexDpV5Location = "JvtV5Loc"
        Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.JIFETHER
        Me.jvtDataTable.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTable.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTable.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTable.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(95, 110)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned.TabIndex = 480
        Me.lblNoAssigned.Text = "There are no Slots assigned"
        Me.lblNoAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAssigned.Visible = False
        '
        'ETHR
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "ETHR"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbJvt.ResumeLayout(False)
        Me.grbMonitor.ResumeLayout(False)
        Me.TabEther.ResumeLayout(False)
        Me.grbFrameCount.ResumeLayout(False)
        Me.grbEtherAlarms.ResumeLayout(False)
        Me.grbConfig.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
