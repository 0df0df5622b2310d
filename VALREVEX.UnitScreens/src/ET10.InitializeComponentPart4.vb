Partial Class ET10
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'LanUtilOut
        '
        Me.LanUtilOut.FormatToType = valrevexLabel.FormatType.Int
        Me.LanUtilOut.Location = New System.Drawing.Point(134, 140)
        Me.LanUtilOut.Name = "LanUtilOut"
        Me.LanUtilOut.Size = New System.Drawing.Size(108, 21)
        Me.LanUtilOut.TabIndex = 137
        Me.LanUtilOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanUtilOut.valrevexDisableBackColor = False
        Me.LanUtilOut.valrevexDisableText = False
        Me.LanUtilOut.valrevexDpName = "UtilizationOut"
        Me.LanUtilOut.valrevexGrpIndex = 2
        '
        'LanAlarm
        '
        Me.LanAlarm.BackColor = System.Drawing.SystemColors.Window
        Me.LanAlarm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanAlarm.ForeColor = System.Drawing.Color.Black
        Me.LanAlarm.FormatToType = valrevexComboBox.FormatType.None
        Me.LanAlarm.ItemHeight = 13
        Me.LanAlarm.Location = New System.Drawing.Point(134, 14)
        Me.LanAlarm.MaxDropDownItems = 15
        Me.LanAlarm.Name = "LanAlarm"
        Me.LanAlarm.Size = New System.Drawing.Size(108, 21)
        Me.LanAlarm.TabIndex = 125
        Me.LanAlarm.valrevexDisableText = False
        Me.LanAlarm.valrevexDpAdditionalValue = ""
        Me.LanAlarm.valrevexDpMax = CType(7, Long)
        Me.LanAlarm.valrevexDpMin = CType(1, Long)
        Me.LanAlarm.valrevexDpName = "LanAlarm"
        Me.LanAlarm.valrevexGrpIndex = 2
        '
        'lblLanAlarm
        '
        Me.lblLanAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanAlarm.Location = New System.Drawing.Point(8, 14)
        Me.lblLanAlarm.Name = "lblLanAlarm"
        Me.lblLanAlarm.Size = New System.Drawing.Size(110, 21)
        Me.lblLanAlarm.TabIndex = 124
        Me.lblLanAlarm.Text = "Alarm Enable"
        Me.lblLanAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanAlarm.valrevexDpName = "LanAlarm"
        Me.lblLanAlarm.valrevexGrpIndex = 2
        '
        'FarId
        '
        Me.FarId.BackColor = System.Drawing.SystemColors.Control
        Me.FarId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarId.ForeColor = System.Drawing.Color.Black
        Me.FarId.FormatToType = valrevexLabel.FormatType.Int
        Me.FarId.Location = New System.Drawing.Point(134, 77)
        Me.FarId.Name = "FarId"
        Me.FarId.Size = New System.Drawing.Size(108, 21)
        Me.FarId.TabIndex = 131
        Me.FarId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarId.valrevexDisableBackColor = False
        Me.FarId.valrevexDisableText = False
        Me.FarId.valrevexDpName = "FarId"
        Me.FarId.valrevexGrpIndex = 2
        '
        'MaxHops
        '
        Me.MaxHops.BackColor = System.Drawing.SystemColors.Control
        Me.MaxHops.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaxHops.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxHops.ForeColor = System.Drawing.Color.Black
        Me.MaxHops.FormatToType = valrevexLabel.FormatType.Int
        Me.MaxHops.Location = New System.Drawing.Point(134, 98)
        Me.MaxHops.Name = "MaxHops"
        Me.MaxHops.Size = New System.Drawing.Size(108, 21)
        Me.MaxHops.TabIndex = 133
        Me.MaxHops.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaxHops.valrevexDisableBackColor = False
        Me.MaxHops.valrevexDisableText = False
        Me.MaxHops.valrevexDpName = "MaxHops"
        Me.MaxHops.valrevexGrpIndex = 2
        '
        'lblMaxHops
        '
        Me.lblMaxHops.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHops.Location = New System.Drawing.Point(8, 98)
        Me.lblMaxHops.Name = "lblMaxHops"
        Me.lblMaxHops.Size = New System.Drawing.Size(110, 21)
        Me.lblMaxHops.TabIndex = 132
        Me.lblMaxHops.Text = "Maximum Hops"
        Me.lblMaxHops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxHops.valrevexDpName = "MaxHops"
        Me.lblMaxHops.valrevexGrpIndex = 2
        '
        'lblFarId
        '
        Me.lblFarId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarId.Location = New System.Drawing.Point(8, 77)
        Me.lblFarId.Name = "lblFarId"
        Me.lblFarId.Size = New System.Drawing.Size(110, 21)
        Me.lblFarId.TabIndex = 130
        Me.lblFarId.Text = "Farthest Site ID"
        Me.lblFarId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarId.valrevexDpName = "FarId"
        Me.lblFarId.valrevexGrpIndex = 2
        '
        'lblCompStatus
        '
        Me.lblCompStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompStatus.Location = New System.Drawing.Point(8, 56)
        Me.lblCompStatus.Name = "lblCompStatus"
        Me.lblCompStatus.Size = New System.Drawing.Size(110, 21)
        Me.lblCompStatus.TabIndex = 128
        Me.lblCompStatus.Text = "Companion Link"
        Me.lblCompStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompStatus.valrevexDpName = "CompanionStatus"
        Me.lblCompStatus.valrevexGrpIndex = 2
        '
        'lblLocStatus
        '
        Me.lblLocStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocStatus.Location = New System.Drawing.Point(8, 35)
        Me.lblLocStatus.Name = "lblLocStatus"
        Me.lblLocStatus.Size = New System.Drawing.Size(110, 21)
        Me.lblLocStatus.TabIndex = 126
        Me.lblLocStatus.Text = "Bridging Status"
        Me.lblLocStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocStatus.valrevexDpName = "LocalStatus"
        Me.lblLocStatus.valrevexGrpIndex = 2
        '
        'lblLanOutUtil
        '
        Me.lblLanOutUtil.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanOutUtil.Location = New System.Drawing.Point(8, 140)
        Me.lblLanOutUtil.Name = "lblLanOutUtil"
        Me.lblLanOutUtil.Size = New System.Drawing.Size(110, 21)
        Me.lblLanOutUtil.TabIndex = 136
        Me.lblLanOutUtil.Text = "LAN Out Utilization"
        Me.lblLanOutUtil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanOutUtil.valrevexDpName = "UtilizationOut"
        Me.lblLanOutUtil.valrevexGrpIndex = 2
        '
        'lblLanInUtil
        '
        Me.lblLanInUtil.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanInUtil.Location = New System.Drawing.Point(8, 119)
        Me.lblLanInUtil.Name = "lblLanInUtil"
        Me.lblLanInUtil.Size = New System.Drawing.Size(110, 21)
        Me.lblLanInUtil.TabIndex = 134
        Me.lblLanInUtil.Text = "LAN In Utilization"
        Me.lblLanInUtil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanInUtil.valrevexDpName = "UtilizationIn"
        Me.lblLanInUtil.valrevexGrpIndex = 2
        '
        'lblLanUtil
        '
        Me.lblLanUtil.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanUtil.Location = New System.Drawing.Point(8, 119)
        Me.lblLanUtil.Name = "lblLanUtil"
        Me.lblLanUtil.Size = New System.Drawing.Size(110, 21)
        Me.lblLanUtil.TabIndex = 302
        Me.lblLanUtil.Text = "LAN Utilization"
        Me.lblLanUtil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanUtil.valrevexDpName = "Utilization"
        Me.lblLanUtil.valrevexGrpIndex = 2
        Me.lblLanUtil.Visible = False
        '
        'LanUtilIn
        '
        Me.LanUtilIn.BackColor = System.Drawing.SystemColors.Control
        Me.LanUtilIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanUtilIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanUtilIn.ForeColor = System.Drawing.Color.Black
        Me.LanUtilIn.FormatToType = valrevexLabel.FormatType.Int
        Me.LanUtilIn.Location = New System.Drawing.Point(134, 119)
        Me.LanUtilIn.Name = "LanUtilIn"
        Me.LanUtilIn.Size = New System.Drawing.Size(108, 21)
        Me.LanUtilIn.TabIndex = 135
        Me.LanUtilIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanUtilIn.valrevexDisableBackColor = False
        Me.LanUtilIn.valrevexDisableText = False
        Me.LanUtilIn.valrevexDpName = "UtilizationIn"
        Me.LanUtilIn.valrevexGrpIndex = 2
        '
        'LanUtil
        '
        Me.LanUtil.BackColor = System.Drawing.SystemColors.Control
        Me.LanUtil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanUtil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanUtil.ForeColor = System.Drawing.Color.Black
        Me.LanUtil.FormatToType = valrevexLabel.FormatType.Int
        Me.LanUtil.Location = New System.Drawing.Point(134, 119)
        Me.LanUtil.Name = "LanUtil"
        Me.LanUtil.Size = New System.Drawing.Size(108, 21)
        Me.LanUtil.TabIndex = 301
        Me.LanUtil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanUtil.valrevexDisableBackColor = False
        Me.LanUtil.valrevexDisableText = False
        Me.LanUtil.valrevexDpName = "Utilization"
        Me.LanUtil.valrevexGrpIndex = 2
        Me.LanUtil.Visible = False
        '
        'LocStatus
        '
        Me.LocStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LocStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocStatus.ForeColor = System.Drawing.Color.Black
        Me.LocStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.LocStatus.Location = New System.Drawing.Point(134, 35)
        Me.LocStatus.Name = "LocStatus"
        Me.LocStatus.Size = New System.Drawing.Size(108, 21)
        Me.LocStatus.TabIndex = 127
        Me.LocStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocStatus.valrevexDisableBackColor = False
        Me.LocStatus.valrevexDisableText = False
        Me.LocStatus.valrevexDpName = "LocalStatus"
        Me.LocStatus.valrevexGrpIndex = 2
        '
        'LocStatus1
        '
        Me.LocStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.LocStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocStatus1.ForeColor = System.Drawing.Color.Black
        Me.LocStatus1.FormatToType = valrevexLabel.FormatType.Int
        Me.LocStatus1.Location = New System.Drawing.Point(134, 35)
        Me.LocStatus1.Name = "LocStatus1"
        Me.LocStatus1.Size = New System.Drawing.Size(108, 21)
        Me.LocStatus1.TabIndex = 300
        Me.LocStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocStatus1.valrevexDisableBackColor = False
        Me.LocStatus1.valrevexDisableText = False
        Me.LocStatus1.valrevexDpName = "SdhLocalStatus"
        Me.LocStatus1.valrevexGrpIndex = 2
        '
        'CompStatus
        '
        Me.CompStatus.BackColor = System.Drawing.SystemColors.Control
        Me.CompStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompStatus.ForeColor = System.Drawing.Color.Black
        Me.CompStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.CompStatus.Location = New System.Drawing.Point(134, 56)
        Me.CompStatus.Name = "CompStatus"
        Me.CompStatus.Size = New System.Drawing.Size(108, 21)
        Me.CompStatus.TabIndex = 129
        Me.CompStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CompStatus.valrevexDisableBackColor = False
        Me.CompStatus.valrevexDisableText = False
        Me.CompStatus.valrevexDpName = "CompanionStatus"
        Me.CompStatus.valrevexGrpIndex = 2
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
        Me.grbConfig.Size = New System.Drawing.Size(250, 125)
        Me.grbConfig.TabIndex = 112
        Me.grbConfig.TabStop = False
        Me.grbConfig.Text = "Configuration"
        '
        'StStatus
        '
        Me.StStatus.BackColor = System.Drawing.SystemColors.Control
        Me.StStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StStatus.ForeColor = System.Drawing.Color.Black
        Me.StStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.StStatus.Location = New System.Drawing.Point(128, 98)
        Me.StStatus.Name = "StStatus"
        Me.StStatus.Size = New System.Drawing.Size(114, 21)
        Me.StStatus.TabIndex = 122
        Me.StStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StStatus.valrevexDisableBackColor = False
        Me.StStatus.valrevexDisableText = False
        Me.StStatus.valrevexDpName = "SpanTreeStatus"
        Me.StStatus.valrevexGrpIndex = 2
        '
        'lblStStatus
        '
        Me.lblStStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStStatus.Location = New System.Drawing.Point(8, 98)
        Me.lblStStatus.Name = "lblStStatus"
        Me.lblStStatus.Size = New System.Drawing.Size(82, 21)
        Me.lblStStatus.TabIndex = 121
        Me.lblStStatus.Text = "Status"
        Me.lblStStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStStatus.valrevexDpName = "SpanTreeStatus"
        Me.lblStStatus.valrevexGrpIndex = 2
        '
        'SpTree
        '
        Me.SpTree.BackColor = System.Drawing.SystemColors.Window
        Me.SpTree.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SpTree.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpTree.ForeColor = System.Drawing.Color.Black
        Me.SpTree.FormatToType = valrevexComboBox.FormatType.None
        Me.SpTree.ItemHeight = 13
        Me.SpTree.Location = New System.Drawing.Point(128, 77)
        Me.SpTree.MaxDropDownItems = 15
        Me.SpTree.Name = "SpTree"
        Me.SpTree.Size = New System.Drawing.Size(114, 21)
        Me.SpTree.TabIndex = 120
        Me.SpTree.valrevexDisableText = False
        Me.SpTree.valrevexDpAdditionalValue = ""
        Me.SpTree.valrevexDpMax = CType(7, Long)
        Me.SpTree.valrevexDpMin = CType(1, Long)
        Me.SpTree.valrevexDpName = "SpanningTree"
        Me.SpTree.valrevexGrpIndex = 2
        '
        'lblSpTree
        '
        Me.lblSpTree.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpTree.Location = New System.Drawing.Point(8, 77)
        Me.lblSpTree.Name = "lblSpTree"
        Me.lblSpTree.Size = New System.Drawing.Size(112, 21)
        Me.lblSpTree.TabIndex = 119
        Me.lblSpTree.Text = "Spanning Tree"
        Me.lblSpTree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSpTree.valrevexDpName = "SpanningTree"
        Me.lblSpTree.valrevexGrpIndex = 2
        '
        'PortSel
        '
        Me.PortSel.BackColor = System.Drawing.SystemColors.Window
        Me.PortSel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSel.ForeColor = System.Drawing.Color.Black
        Me.PortSel.FormatToType = valrevexComboBox.FormatType.None
        Me.PortSel.ItemHeight = 13
        Me.PortSel.Location = New System.Drawing.Point(128, 35)
        Me.PortSel.MaxDropDownItems = 15
        Me.PortSel.Name = "PortSel"
        Me.PortSel.Size = New System.Drawing.Size(114, 21)
        Me.PortSel.TabIndex = 116
        Me.PortSel.valrevexDisableText = False
        Me.PortSel.valrevexDpAdditionalValue = ""
        Me.PortSel.valrevexDpMax = CType(7, Long)
        Me.PortSel.valrevexDpMin = CType(1, Long)
        Me.PortSel.valrevexDpName = "PortSelect"
        Me.PortSel.valrevexGrpIndex = 2
        '
        'grpType
        '
        Me.grpType.BackColor = System.Drawing.SystemColors.Window
        Me.grpType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.grpType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpType.ForeColor = System.Drawing.Color.Black
        Me.grpType.FormatToType = valrevexComboBox.FormatType.None
        Me.grpType.ItemHeight = 13
        Me.grpType.Location = New System.Drawing.Point(128, 14)
        Me.grpType.MaxDropDownItems = 15
        Me.grpType.Name = "grpType"
        Me.grpType.Size = New System.Drawing.Size(114, 21)
        Me.grpType.TabIndex = 114
        Me.grpType.valrevexDisableText = False
        Me.grpType.valrevexDpAdditionalValue = ""
        Me.grpType.valrevexDpMax = CType(7, Long)
        Me.grpType.valrevexDpMin = CType(1, Long)
        Me.grpType.valrevexDpName = "GroupType"
        Me.grpType.valrevexGrpIndex = 2
        '
        'PortInUse
        '
        Me.PortInUse.BackColor = System.Drawing.SystemColors.Control
        Me.PortInUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortInUse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortInUse.ForeColor = System.Drawing.Color.Black
        Me.PortInUse.FormatToType = valrevexLabel.FormatType.Int
        Me.PortInUse.Location = New System.Drawing.Point(128, 56)
        Me.PortInUse.Name = "PortInUse"
        Me.PortInUse.Size = New System.Drawing.Size(114, 21)
        Me.PortInUse.TabIndex = 118
        Me.PortInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortInUse.valrevexDisableBackColor = False
        Me.PortInUse.valrevexDisableText = False
        Me.PortInUse.valrevexDpName = "CurrentPort"
        Me.PortInUse.valrevexGrpIndex = 2
        '
        'lblPortInUse
        '
        Me.lblPortInUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortInUse.Location = New System.Drawing.Point(8, 56)
        Me.lblPortInUse.Name = "lblPortInUse"
        Me.lblPortInUse.Size = New System.Drawing.Size(112, 21)
        Me.lblPortInUse.TabIndex = 117
        Me.lblPortInUse.Text = "LAN Type in Use"
        Me.lblPortInUse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortInUse.valrevexDpName = "CurrentPort"
        Me.lblPortInUse.valrevexGrpIndex = 2
        '
        'lblPortSel
        '
        Me.lblPortSel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortSel.Location = New System.Drawing.Point(8, 35)
        Me.lblPortSel.Name = "lblPortSel"
        Me.lblPortSel.Size = New System.Drawing.Size(112, 21)
        Me.lblPortSel.TabIndex = 115
        Me.lblPortSel.Text = "LAN Type Select"
        Me.lblPortSel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortSel.valrevexDpName = "PortSelect"
        Me.lblPortSel.valrevexGrpIndex = 2
        '
        'lblGrpType
        '
        Me.lblGrpType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrpType.Location = New System.Drawing.Point(8, 14)
        Me.lblGrpType.Name = "lblGrpType"
        Me.lblGrpType.Size = New System.Drawing.Size(112, 21)
        Me.lblGrpType.TabIndex = 113
        Me.lblGrpType.Text = "Node Type"
        Me.lblGrpType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TabJvtData.ToolTipText = "JVT Data Information"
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
        Me.grbJvtSel.Location = New System.Drawing.Point(50, 32)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 44)
        Me.grbJvtSel.TabIndex = 168
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "JIFport Slot"
        '
        'Jvt7
        '
        Me.Jvt7.Location = New System.Drawing.Point(339, 14)
        Me.Jvt7.Name = "Jvt7"
        Me.Jvt7.Size = New System.Drawing.Size(32, 22)
        Me.Jvt7.TabIndex = 175
        Me.Jvt7.Text = "7"
        '
        'Jvt6
        '
        Me.Jvt6.Location = New System.Drawing.Point(286, 14)
        Me.Jvt6.Name = "Jvt6"
        Me.Jvt6.Size = New System.Drawing.Size(32, 22)
        Me.Jvt6.TabIndex = 174
        Me.Jvt6.Text = "6"
        '
        'Jvt5
        '
        Me.Jvt5.Location = New System.Drawing.Point(233, 14)
        Me.Jvt5.Name = "Jvt5"
        Me.Jvt5.Size = New System.Drawing.Size(32, 22)
        Me.Jvt5.TabIndex = 173
        Me.Jvt5.Text = "5"
        '
        'Jvt4
        '
        Me.Jvt4.Location = New System.Drawing.Point(180, 14)
        Me.Jvt4.Name = "Jvt4"
        Me.Jvt4.Size = New System.Drawing.Size(32, 22)
        Me.Jvt4.TabIndex = 172
        Me.Jvt4.Text = "4"
        '
        'Jvt3
        '
        Me.Jvt3.Location = New System.Drawing.Point(127, 14)
        Me.Jvt3.Name = "Jvt3"
        Me.Jvt3.Size = New System.Drawing.Size(32, 22)
        Me.Jvt3.TabIndex = 171
        Me.Jvt3.Text = "3"
        '
        'Jvt2
        '
        Me.Jvt2.Location = New System.Drawing.Point(74, 14)
        Me.Jvt2.Name = "Jvt2"
        Me.Jvt2.Size = New System.Drawing.Size(32, 22)
        Me.Jvt2.TabIndex = 170
        Me.Jvt2.Text = "2"
        '
        'Jvt1
        '
        Me.Jvt1.Location = New System.Drawing.Point(21, 14)
        Me.Jvt1.Name = "Jvt1"
        Me.Jvt1.Size = New System.Drawing.Size(32, 22)
        Me.Jvt1.TabIndex = 169
        Me.Jvt1.Text = "1"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(50, 312)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(390, 22)
        Me.pnlLegend.TabIndex = 178
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(240, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 181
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
        Me.lblV2.TabIndex = 180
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
        Me.lblV1.TabIndex = 179
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.jvtDataTable)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grbJvtData.Location = New System.Drawing.Point(50, 77)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(390, 232)
        Me.grbJvtData.TabIndex = 176
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtDataTable
        '
        Me.jvtDataTable.Location = New System.Drawing.Point(8, 14)
        Me.jvtDataTable.Name = "jvtDataTable"
        Me.jvtDataTable.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTable.TabIndex = 177
        Me.jvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTable.valrevexDpName = "JvtDataTable"
        Me.jvtDataTable.valrevexDpV5Location = ""
        Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.ETH10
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
        'ET10
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "ET10"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbMacTable.ResumeLayout(False)
        Me.grbMonitor.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbJvt.ResumeLayout(False)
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
