Imports VALREVEXControls

Partial Public Class SERV2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.lblNMSAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMSAlert.Location = New System.Drawing.Point(292, 12)
        Me.lblNMSAlert.Name = "lblNMSAlert"
        Me.lblNMSAlert.Size = New System.Drawing.Size(44, 29)
        Me.lblNMSAlert.TabIndex = 134
        Me.lblNMSAlert.Text = "NMS Alert"
        Me.lblNMSAlert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNMSAlert.valrevexDpName = "NMS Alert"
        Me.lblNMSAlert.valrevexGrpIndex = 1
        '
        'lblExtInput
        '
        Me.lblExtInput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtInput.Location = New System.Drawing.Point(130, 12)
        Me.lblExtInput.Name = "lblExtInput"
        Me.lblExtInput.Size = New System.Drawing.Size(58, 29)
        Me.lblExtInput.TabIndex = 134
        Me.lblExtInput.Text = "Ext. Input"
        Me.lblExtInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblExtInput.valrevexDpName = "External Input"
        Me.lblExtInput.valrevexGrpIndex = 1
        '
        'lblAlias
        '
        Me.lblAlias.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlias.Location = New System.Drawing.Point(31, 25)
        Me.lblAlias.Name = "lblAlias"
        Me.lblAlias.Size = New System.Drawing.Size(92, 16)
        Me.lblAlias.TabIndex = 134
        Me.lblAlias.Text = "Alias"
        Me.lblAlias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAlias.valrevexDpName = "Input Contact Alias"
        Me.lblAlias.valrevexGrpIndex = 1
        '
        'NMSAlert1
        '
        Me.NMSAlert1.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert1.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert1.Location = New System.Drawing.Point(309, 45)
        Me.NMSAlert1.Name = "NMSAlert1"
        Me.NMSAlert1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert1.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert1.TabIndex = 67
        Me.NMSAlert1.UseVisualStyleBackColor = False
        Me.NMSAlert1.valrevexDisableBackColor = False
        Me.NMSAlert1.valrevexDisableText = False
        Me.NMSAlert1.valrevexDpName = "NMS Alert"
        Me.NMSAlert1.valrevexGrpIndex = 1
        '
        'Invert1
        '
        Me.Invert1.BackColor = System.Drawing.SystemColors.Window
        Me.Invert1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert1.ForeColor = System.Drawing.Color.Black
        Me.Invert1.Location = New System.Drawing.Point(205, 45)
        Me.Invert1.Name = "Invert1"
        Me.Invert1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert1.Size = New System.Drawing.Size(21, 20)
        Me.Invert1.TabIndex = 65
        Me.Invert1.UseVisualStyleBackColor = False
        Me.Invert1.valrevexDisableBackColor = False
        Me.Invert1.valrevexDisableText = False
        Me.Invert1.valrevexDpName = "Invert"
        Me.Invert1.valrevexGrpIndex = 1
        '
        'DeclaredState1
        '
        Me.DeclaredState1.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState1.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState1.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState1.Location = New System.Drawing.Point(234, 45)
        Me.DeclaredState1.Name = "DeclaredState1"
        Me.DeclaredState1.Size = New System.Drawing.Size(60, 20)
        Me.DeclaredState1.TabIndex = 66
        Me.DeclaredState1.Text = "-"
        Me.DeclaredState1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState1.valrevexDisableBackColor = False
        Me.DeclaredState1.valrevexDisableText = False
        Me.DeclaredState1.valrevexDpName = "Declared State"
        Me.DeclaredState1.valrevexGrpIndex = 1
        '
        'ExtInput1
        '
        Me.ExtInput1.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput1.ForeColor = System.Drawing.Color.Black
        Me.ExtInput1.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput1.Location = New System.Drawing.Point(130, 45)
        Me.ExtInput1.Name = "ExtInput1"
        Me.ExtInput1.Size = New System.Drawing.Size(58, 20)
        Me.ExtInput1.TabIndex = 64
        Me.ExtInput1.Text = "-"
        Me.ExtInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput1.valrevexDisableBackColor = False
        Me.ExtInput1.valrevexDisableText = False
        Me.ExtInput1.valrevexDpName = "External Input"
        Me.ExtInput1.valrevexGrpIndex = 1
        '
        'lblInputContact1
        '
        Me.lblInputContact1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact1.Location = New System.Drawing.Point(5, 45)
        Me.lblInputContact1.Name = "lblInputContact1"
        Me.lblInputContact1.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact1.TabIndex = 62
        Me.lblInputContact1.Text = "#1"
        Me.lblInputContact1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias1
        '
        Me.Alias1.BackColor = System.Drawing.SystemColors.Window
        Me.Alias1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias1.ForeColor = System.Drawing.Color.Black
        Me.Alias1.FormatToType = valrevexTextBox.FormatType.None
        Me.Alias1.Location = New System.Drawing.Point(31, 45)
        Me.Alias1.MaxLength = 20
        Me.Alias1.Name = "Alias1"
        Me.Alias1.Size = New System.Drawing.Size(92, 20)
        Me.Alias1.TabIndex = 63
        Me.Alias1.valrevexDisableText = False
        Me.Alias1.valrevexDpName = "Input Contact Alias"
        Me.Alias1.valrevexGrpIndex = 1
        '
        'lblDeclaredState
        '
        Me.lblDeclaredState.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeclaredState.Location = New System.Drawing.Point(227, 9)
        Me.lblDeclaredState.Name = "lblDeclaredState"
        Me.lblDeclaredState.Size = New System.Drawing.Size(75, 32)
        Me.lblDeclaredState.TabIndex = 134
        Me.lblDeclaredState.Text = "Declared State"
        Me.lblDeclaredState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDeclaredState.valrevexDpName = "Declared State"
        Me.lblDeclaredState.valrevexGrpIndex = 1
        '
        'grbSetupOverhead
        '
        Me.grbSetupOverhead.Controls.Add(Me.OverheadAlloc)
        Me.grbSetupOverhead.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupOverhead.Location = New System.Drawing.Point(5, 16)
        Me.grbSetupOverhead.Name = "grbSetupOverhead"
        Me.grbSetupOverhead.Size = New System.Drawing.Size(250, 256)
        Me.grbSetupOverhead.TabIndex = 42
        Me.grbSetupOverhead.TabStop = False
        Me.grbSetupOverhead.Text = " Overhead Allocation"
        '
        'OverheadAlloc
        '
        Me.OverheadAlloc.Location = New System.Drawing.Point(20, 19)
        Me.OverheadAlloc.Name = "OverheadAlloc"
        Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
        Me.OverheadAlloc.Size = New System.Drawing.Size(217, 232)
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
        Me.grbSetupNode.Location = New System.Drawing.Point(287, 192)
        Me.grbSetupNode.Name = "grbSetupNode"
        Me.grbSetupNode.Size = New System.Drawing.Size(272, 81)
        Me.grbSetupNode.TabIndex = 44
        Me.grbSetupNode.TabStop = False
        Me.grbSetupNode.Text = " Equipped Units"
        '
        'SyncRight
        '
        Me.SyncRight.BackColor = System.Drawing.SystemColors.Window
        Me.SyncRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncRight.ForeColor = System.Drawing.Color.Black
        Me.SyncRight.Location = New System.Drawing.Point(142, 52)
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
        Me.JmuxRight.Location = New System.Drawing.Point(142, 26)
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
        Me.SyncLeft.Location = New System.Drawing.Point(26, 52)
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
        Me.JmuxLeft.Location = New System.Drawing.Point(26, 26)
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
        Me.grbSetupServiceUnit.Controls.Add(Me.NodeNameSNMP)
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
        Me.grbSetupServiceUnit.Controls.Add(Me.lblNodeNameSNMP)
        Me.grbSetupServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupServiceUnit.Location = New System.Drawing.Point(287, 17)
        Me.grbSetupServiceUnit.Name = "grbSetupServiceUnit"
        Me.grbSetupServiceUnit.Size = New System.Drawing.Size(272, 169)
        Me.grbSetupServiceUnit.TabIndex = 43
        Me.grbSetupServiceUnit.TabStop = False
        Me.grbSetupServiceUnit.Text = " Service Unit"
        '
        'NodeNameSNMP
        '
        Me.NodeNameSNMP.BackColor = System.Drawing.SystemColors.Window
        Me.NodeNameSNMP.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NodeNameSNMP.ForeColor = System.Drawing.Color.Black
        Me.NodeNameSNMP.FormatToType = valrevexTextBox.FormatType.None
        Me.NodeNameSNMP.Location = New System.Drawing.Point(158, 17)
        Me.NodeNameSNMP.MaxLength = 20
        Me.NodeNameSNMP.Name = "NodeNameSNMP"
        Me.NodeNameSNMP.Size = New System.Drawing.Size(104, 20)
        Me.NodeNameSNMP.TabIndex = 47
        Me.NodeNameSNMP.valrevexDisableText = False
        Me.NodeNameSNMP.valrevexDpName = "Node Name SNMP"
        Me.NodeNameSNMP.valrevexGrpIndex = 1
        '
        'OpticRate
        '
        Me.OpticRate.BackColor = System.Drawing.SystemColors.Window
        Me.OpticRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpticRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRate.ForeColor = System.Drawing.Color.Black
        Me.OpticRate.FormatToType = valrevexComboBox.FormatType.None
        Me.OpticRate.ItemHeight = 13
        Me.OpticRate.Location = New System.Drawing.Point(158, 116)
        Me.OpticRate.MaxDropDownItems = 15
        Me.OpticRate.Name = "OpticRate"
        Me.OpticRate.Size = New System.Drawing.Size(104, 21)
        Me.OpticRate.TabIndex = 55
        Me.OpticRate.valrevexDisableText = False
        Me.OpticRate.valrevexDpAdditionalValue = Nothing
        Me.OpticRate.valrevexDpMax = 0
        Me.OpticRate.valrevexDpMin = 0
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
        Me.SentinelMode.Location = New System.Drawing.Point(158, 140)
        Me.SentinelMode.MaxDropDownItems = 15
        Me.SentinelMode.Name = "SentinelMode"
        Me.SentinelMode.Size = New System.Drawing.Size(104, 21)
        Me.SentinelMode.TabIndex = 57
        Me.SentinelMode.valrevexDisableText = False
        Me.SentinelMode.valrevexDpAdditionalValue = Nothing
        Me.SentinelMode.valrevexDpMax = 0
        Me.SentinelMode.valrevexDpMin = 0
        Me.SentinelMode.valrevexDpName = "SentinelMode"
        Me.SentinelMode.valrevexGrpIndex = 1
        '
        'lblOpticRate
        '
        Me.lblOpticRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRate.Location = New System.Drawing.Point(8, 116)
        Me.lblOpticRate.Name = "lblOpticRate"
        Me.lblOpticRate.Size = New System.Drawing.Size(144, 21)
        Me.lblOpticRate.TabIndex = 54
        Me.lblOpticRate.Text = "Optic Rate"
        Me.lblOpticRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRate.valrevexDpName = "OpticRate"
        Me.lblOpticRate.valrevexGrpIndex = 1
        '
        'lblSentinelMode
        '
        Me.lblSentinelMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentinelMode.Location = New System.Drawing.Point(8, 140)
        Me.lblSentinelMode.Name = "lblSentinelMode"
        Me.lblSentinelMode.Size = New System.Drawing.Size(145, 21)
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
        Me.MaxHops.Location = New System.Drawing.Point(158, 91)
        Me.MaxHops.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MaxHops.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MaxHops.Name = "MaxHops"
        Me.MaxHops.Size = New System.Drawing.Size(104, 21)
        Me.MaxHops.TabIndex = 53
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
        Me.Ring.Location = New System.Drawing.Point(158, 41)
        Me.Ring.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Ring.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Ring.Name = "Ring"
        Me.Ring.Size = New System.Drawing.Size(104, 21)
        Me.Ring.TabIndex = 49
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
        Me.Node.Location = New System.Drawing.Point(158, 66)
        Me.Node.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Node.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Node.Name = "Node"
        Me.Node.Size = New System.Drawing.Size(104, 21)
        Me.Node.TabIndex = 51
        Me.Node.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Node.valrevexDpMax = 255
        Me.Node.valrevexDpMin = 1
        Me.Node.valrevexDpName = "Node"
        Me.Node.valrevexGrpIndex = 1
        '
        'lblNode
        '
        Me.lblNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNode.Location = New System.Drawing.Point(7, 66)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(145, 21)
        Me.lblNode.TabIndex = 50
        Me.lblNode.Text = "Node"
        Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNode.valrevexDpName = "Node"
        Me.lblNode.valrevexGrpIndex = 1
        '
        'lblMaxHops
        '
        Me.lblMaxHops.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHops.Location = New System.Drawing.Point(7, 91)
        Me.lblMaxHops.Name = "lblMaxHops"
        Me.lblMaxHops.Size = New System.Drawing.Size(145, 21)
        Me.lblMaxHops.TabIndex = 52
        Me.lblMaxHops.Text = "Max Node Hops"
        Me.lblMaxHops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxHops.valrevexDpName = "MaxHops"
        Me.lblMaxHops.valrevexGrpIndex = 1
        '
        'lblRing
        '
        Me.lblRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing.Location = New System.Drawing.Point(7, 41)
        Me.lblRing.Name = "lblRing"
        Me.lblRing.Size = New System.Drawing.Size(145, 21)
        Me.lblRing.TabIndex = 48
        Me.lblRing.Text = "Ring"
        Me.lblRing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRing.valrevexDpName = "Ring"
        Me.lblRing.valrevexGrpIndex = 1
        '
        'lblNodeNameSNMP
        '
        Me.lblNodeNameSNMP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNodeNameSNMP.Location = New System.Drawing.Point(7, 17)
        Me.lblNodeNameSNMP.Name = "lblNodeNameSNMP"
        Me.lblNodeNameSNMP.Size = New System.Drawing.Size(145, 21)
        Me.lblNodeNameSNMP.TabIndex = 46
        Me.lblNodeNameSNMP.Text = "Node Name (SNMP)"
        Me.lblNodeNameSNMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNodeNameSNMP.valrevexDpName = "Node Name SNMP"
        Me.lblNodeNameSNMP.valrevexGrpIndex = 1
        '
        'NetworkSetup
        '
        Me.NetworkSetup.BackColor = System.Drawing.SystemColors.Control
        Me.NetworkSetup.Controls.Add(Me.grbTCPUDPPorts)
        Me.NetworkSetup.Controls.Add(Me.grbRearEthernetPort)
        Me.NetworkSetup.Controls.Add(Me.grbFrontEthernetPort)
        Me.NetworkSetup.Location = New System.Drawing.Point(4, 23)
        Me.NetworkSetup.Name = "NetworkSetup"
        Me.NetworkSetup.Padding = New System.Windows.Forms.Padding(3)
        Me.NetworkSetup.Size = New System.Drawing.Size(565, 485)
        Me.NetworkSetup.TabIndex = 3
        Me.NetworkSetup.Text = "Network Setup"
        '
        'grbTCPUDPPorts
        '
        Me.grbTCPUDPPorts.Controls.Add(Me.RemoteDataTCPPort)
        Me.grbTCPUDPPorts.Controls.Add(Me.lblRemoteDataTCPPort)
        Me.grbTCPUDPPorts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTCPUDPPorts.Location = New System.Drawing.Point(11, 267)
        Me.grbTCPUDPPorts.Name = "grbTCPUDPPorts"
        Me.grbTCPUDPPorts.Size = New System.Drawing.Size(260, 63)
        Me.grbTCPUDPPorts.TabIndex = 142
        Me.grbTCPUDPPorts.TabStop = False
        Me.grbTCPUDPPorts.Text = "TCP/UDP Listening Ports"
        '
        'RemoteDataTCPPort
        '
        Me.RemoteDataTCPPort.BackColor = System.Drawing.SystemColors.Window
        Me.RemoteDataTCPPort.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteDataTCPPort.ForeColor = System.Drawing.Color.Black
        Me.RemoteDataTCPPort.FormatToType = valrevexTextBox.FormatType.None
        Me.RemoteDataTCPPort.Location = New System.Drawing.Point(137, 24)
        Me.RemoteDataTCPPort.MaxLength = 5
        Me.RemoteDataTCPPort.Name = "RemoteDataTCPPort"
        Me.RemoteDataTCPPort.Size = New System.Drawing.Size(110, 20)
        Me.RemoteDataTCPPort.TabIndex = 144
        Me.RemoteDataTCPPort.valrevexDisableText = False
        Me.RemoteDataTCPPort.valrevexDpName = "Remote Data TCP Port"
        Me.RemoteDataTCPPort.valrevexGrpIndex = 2
        '
        'lblRemoteDataTCPPort
        '
        Me.lblRemoteDataTCPPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemoteDataTCPPort.Location = New System.Drawing.Point(7, 24)
        Me.lblRemoteDataTCPPort.Name = "lblRemoteDataTCPPort"
        Me.lblRemoteDataTCPPort.Size = New System.Drawing.Size(129, 21)
        Me.lblRemoteDataTCPPort.TabIndex = 143
        Me.lblRemoteDataTCPPort.Text = "Remote Data (TCP)"
        Me.lblRemoteDataTCPPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemoteDataTCPPort.valrevexDpName = "Remote Data TCP Port"
        Me.lblRemoteDataTCPPort.valrevexGrpIndex = 2
        '
        'grbRearEthernetPort
        '
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortStatus)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortDNSServerIPR)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortGatewayIPR)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortMacAddress)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortSubnetMaskR)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortDHCP)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortLocalIPR)
        Me.grbRearEthernetPort.Controls.Add(Me.lblRearEtherPortDHCP)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortDNSServerIP)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortGatewayIP)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortSubnetMask)
        Me.grbRearEthernetPort.Controls.Add(Me.RearEtherPortLocalIP)
        Me.grbRearEthernetPort.Controls.Add(Me.lblRearEtherPortDNSServerIP)
        Me.grbRearEthernetPort.Controls.Add(Me.lblRearEtherPortGatewayIP)
        Me.grbRearEthernetPort.Controls.Add(Me.lblRearEtherPortSubnetMask)
        Me.grbRearEthernetPort.Controls.Add(Me.lblRearEtherPortLocalIP)
        Me.grbRearEthernetPort.Controls.Add(Me.lblRearEtherPortMacAddress)
        Me.grbRearEthernetPort.Controls.Add(Me.RearPortEnabled)
        Me.grbRearEthernetPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbRearEthernetPort.Location = New System.Drawing.Point(291, 24)
        Me.grbRearEthernetPort.Name = "grbRearEthernetPort"
        Me.grbRearEthernetPort.Size = New System.Drawing.Size(260, 199)
        Me.grbRearEthernetPort.TabIndex = 126
        Me.grbRearEthernetPort.TabStop = False
        Me.grbRearEthernetPort.Text = "Rear Ethernet Port"
        '
        'RearEtherPortStatus
        '
        Me.RearEtherPortStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RearEtherPortStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RearEtherPortStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortStatus.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortStatus.FormatToType = valrevexLabel.FormatType.None
        Me.RearEtherPortStatus.Location = New System.Drawing.Point(155, 21)
        Me.RearEtherPortStatus.Name = "RearEtherPortStatus"
        Me.RearEtherPortStatus.Size = New System.Drawing.Size(90, 21)
        Me.RearEtherPortStatus.TabIndex = 142
        Me.RearEtherPortStatus.Text = "-"
        Me.RearEtherPortStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RearEtherPortStatus.valrevexDisableBackColor = False
        Me.RearEtherPortStatus.valrevexDisableText = True
        Me.RearEtherPortStatus.valrevexDpName = "Rear Ether Port Status"
        Me.RearEtherPortStatus.valrevexGrpIndex = 2
        '
        'RearEtherPortDNSServerIPR
        '
        Me.RearEtherPortDNSServerIPR.BackColor = System.Drawing.SystemColors.Control
        Me.RearEtherPortDNSServerIPR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RearEtherPortDNSServerIPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortDNSServerIPR.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortDNSServerIPR.FormatToType = valrevexLabel.FormatType.None
        Me.RearEtherPortDNSServerIPR.Location = New System.Drawing.Point(135, 142)
        Me.RearEtherPortDNSServerIPR.Name = "RearEtherPortDNSServerIPR"
        Me.RearEtherPortDNSServerIPR.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortDNSServerIPR.TabIndex = 126
        Me.RearEtherPortDNSServerIPR.Text = "-"
        Me.RearEtherPortDNSServerIPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RearEtherPortDNSServerIPR.valrevexDisableBackColor = False
        Me.RearEtherPortDNSServerIPR.valrevexDisableText = False
        Me.RearEtherPortDNSServerIPR.valrevexDpName = "Rear Ether Port DNS Server IP dynamic"
        Me.RearEtherPortDNSServerIPR.valrevexGrpIndex = 2
        '
        'RearEtherPortGatewayIPR
        '
        Me.RearEtherPortGatewayIPR.BackColor = System.Drawing.SystemColors.Control
        Me.RearEtherPortGatewayIPR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RearEtherPortGatewayIPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortGatewayIPR.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortGatewayIPR.FormatToType = valrevexLabel.FormatType.None
        Me.RearEtherPortGatewayIPR.Location = New System.Drawing.Point(135, 118)
        Me.RearEtherPortGatewayIPR.Name = "RearEtherPortGatewayIPR"
        Me.RearEtherPortGatewayIPR.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortGatewayIPR.TabIndex = 126
        Me.RearEtherPortGatewayIPR.Text = "-"
        Me.RearEtherPortGatewayIPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RearEtherPortGatewayIPR.valrevexDisableBackColor = False
        Me.RearEtherPortGatewayIPR.valrevexDisableText = False
        Me.RearEtherPortGatewayIPR.valrevexDpName = "Rear Ether Port Gateway IP dynamic"
        Me.RearEtherPortGatewayIPR.valrevexGrpIndex = 2
        '
        'RearEtherPortMacAddress
        '
        Me.RearEtherPortMacAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RearEtherPortMacAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RearEtherPortMacAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortMacAddress.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortMacAddress.FormatToType = valrevexLabel.FormatType.None
        Me.RearEtherPortMacAddress.Location = New System.Drawing.Point(135, 167)
        Me.RearEtherPortMacAddress.Name = "RearEtherPortMacAddress"
        Me.RearEtherPortMacAddress.Size = New System.Drawing.Size(110, 20)
        Me.RearEtherPortMacAddress.TabIndex = 141
        Me.RearEtherPortMacAddress.Text = "-"
        Me.RearEtherPortMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RearEtherPortMacAddress.valrevexDisableBackColor = False
        Me.RearEtherPortMacAddress.valrevexDisableText = False
        Me.RearEtherPortMacAddress.valrevexDpName = "Rear Ether Port Mac Address"
        Me.RearEtherPortMacAddress.valrevexGrpIndex = 2
        '
        'RearEtherPortSubnetMaskR
        '
        Me.RearEtherPortSubnetMaskR.BackColor = System.Drawing.SystemColors.Control
        Me.RearEtherPortSubnetMaskR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RearEtherPortSubnetMaskR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortSubnetMaskR.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortSubnetMaskR.FormatToType = valrevexLabel.FormatType.None
        Me.RearEtherPortSubnetMaskR.Location = New System.Drawing.Point(135, 94)
        Me.RearEtherPortSubnetMaskR.Name = "RearEtherPortSubnetMaskR"
        Me.RearEtherPortSubnetMaskR.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortSubnetMaskR.TabIndex = 126
        Me.RearEtherPortSubnetMaskR.Text = "-"
        Me.RearEtherPortSubnetMaskR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RearEtherPortSubnetMaskR.valrevexDisableBackColor = False
        Me.RearEtherPortSubnetMaskR.valrevexDisableText = False
        Me.RearEtherPortSubnetMaskR.valrevexDpName = "Rear Ether Port Subnet Mask dynamic"
        Me.RearEtherPortSubnetMaskR.valrevexGrpIndex = 2
        '
        'RearEtherPortDHCP
        '
        Me.RearEtherPortDHCP.BackColor = System.Drawing.SystemColors.Window
        Me.RearEtherPortDHCP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RearEtherPortDHCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortDHCP.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortDHCP.FormatToType = valrevexComboBox.FormatType.None
        Me.RearEtherPortDHCP.ItemHeight = 13
        Me.RearEtherPortDHCP.Location = New System.Drawing.Point(135, 46)
        Me.RearEtherPortDHCP.MaxDropDownItems = 15
        Me.RearEtherPortDHCP.Name = "RearEtherPortDHCP"
        Me.RearEtherPortDHCP.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortDHCP.TabIndex = 129
        Me.RearEtherPortDHCP.valrevexDisableText = False
        Me.RearEtherPortDHCP.valrevexDpAdditionalValue = Nothing
        Me.RearEtherPortDHCP.valrevexDpMax = 0
        Me.RearEtherPortDHCP.valrevexDpMin = 0
        Me.RearEtherPortDHCP.valrevexDpName = "Rear Ether Port DHCP"
        Me.RearEtherPortDHCP.valrevexGrpIndex = 2
        '
        'RearEtherPortLocalIPR
        '
        Me.RearEtherPortLocalIPR.BackColor = System.Drawing.SystemColors.Control
        Me.RearEtherPortLocalIPR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RearEtherPortLocalIPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortLocalIPR.ForeColor = System.Drawing.Color.Black
        Me.RearEtherPortLocalIPR.FormatToType = valrevexLabel.FormatType.None
        Me.RearEtherPortLocalIPR.Location = New System.Drawing.Point(135, 70)
        Me.RearEtherPortLocalIPR.Name = "RearEtherPortLocalIPR"
        Me.RearEtherPortLocalIPR.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortLocalIPR.TabIndex = 126
        Me.RearEtherPortLocalIPR.Text = "-"
        Me.RearEtherPortLocalIPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RearEtherPortLocalIPR.valrevexDisableBackColor = False
        Me.RearEtherPortLocalIPR.valrevexDisableText = False
        Me.RearEtherPortLocalIPR.valrevexDpName = "Rear Ether Port IP dynamic"
        Me.RearEtherPortLocalIPR.valrevexGrpIndex = 2
        '
        'lblRearEtherPortDHCP
        '
        Me.lblRearEtherPortDHCP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearEtherPortDHCP.Location = New System.Drawing.Point(8, 46)
        Me.lblRearEtherPortDHCP.Name = "lblRearEtherPortDHCP"
        Me.lblRearEtherPortDHCP.Size = New System.Drawing.Size(129, 21)
        Me.lblRearEtherPortDHCP.TabIndex = 128
        Me.lblRearEtherPortDHCP.Text = "DHCP "
        Me.lblRearEtherPortDHCP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRearEtherPortDHCP.valrevexDpName = "Rear Ether Port DHCP"
        Me.lblRearEtherPortDHCP.valrevexGrpIndex = 2
        '
        'RearEtherPortDNSServerIP
        '
        Me.RearEtherPortDNSServerIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortDNSServerIP.Location = New System.Drawing.Point(135, 142)
        Me.RearEtherPortDNSServerIP.Name = "RearEtherPortDNSServerIP"
        Me.RearEtherPortDNSServerIP.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortDNSServerIP.TabIndex = 139
        Me.RearEtherPortDNSServerIP.valrevexDisableBackColor = True
        Me.RearEtherPortDNSServerIP.valrevexDisableText = True
        Me.RearEtherPortDNSServerIP.valrevexDpName = "Rear Ether Port DNS Server IP"
        Me.RearEtherPortDNSServerIP.valrevexGrpIndex = 2
        '
        'RearEtherPortGatewayIP
        '
        Me.RearEtherPortGatewayIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortGatewayIP.Location = New System.Drawing.Point(135, 118)
        Me.RearEtherPortGatewayIP.Name = "RearEtherPortGatewayIP"
        Me.RearEtherPortGatewayIP.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortGatewayIP.TabIndex = 137
        Me.RearEtherPortGatewayIP.valrevexDisableBackColor = True
        Me.RearEtherPortGatewayIP.valrevexDisableText = True
        Me.RearEtherPortGatewayIP.valrevexDpName = "Rear Ether Port Gateway IP"
        Me.RearEtherPortGatewayIP.valrevexGrpIndex = 2
        '
        'RearEtherPortSubnetMask
        '
        Me.RearEtherPortSubnetMask.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortSubnetMask.Location = New System.Drawing.Point(135, 94)
        Me.RearEtherPortSubnetMask.Name = "RearEtherPortSubnetMask"
        Me.RearEtherPortSubnetMask.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortSubnetMask.TabIndex = 135
        Me.RearEtherPortSubnetMask.valrevexDisableBackColor = True
        Me.RearEtherPortSubnetMask.valrevexDisableText = True
        Me.RearEtherPortSubnetMask.valrevexDpName = "Rear Ether Port Subnet Mask"
        Me.RearEtherPortSubnetMask.valrevexGrpIndex = 2
        '
        'RearEtherPortLocalIP
        '
        Me.RearEtherPortLocalIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearEtherPortLocalIP.Location = New System.Drawing.Point(135, 70)
        Me.RearEtherPortLocalIP.Name = "RearEtherPortLocalIP"
        Me.RearEtherPortLocalIP.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortLocalIP.TabIndex = 133
        Me.RearEtherPortLocalIP.valrevexDisableBackColor = True
        Me.RearEtherPortLocalIP.valrevexDisableText = True
        Me.RearEtherPortLocalIP.valrevexDpName = "Rear Ether Port IP to set"
        Me.RearEtherPortLocalIP.valrevexGrpIndex = 2
        '
        'lblRearEtherPortDNSServerIP
        '
        Me.lblRearEtherPortDNSServerIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearEtherPortDNSServerIP.Location = New System.Drawing.Point(8, 142)
        Me.lblRearEtherPortDNSServerIP.Name = "lblRearEtherPortDNSServerIP"
        Me.lblRearEtherPortDNSServerIP.Size = New System.Drawing.Size(129, 21)
        Me.lblRearEtherPortDNSServerIP.TabIndex = 138
        Me.lblRearEtherPortDNSServerIP.Text = "DNS Server IP"
        Me.lblRearEtherPortDNSServerIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRearEtherPortDNSServerIP.valrevexDpName = "Rear Ether Port DNS Server IP"
        Me.lblRearEtherPortDNSServerIP.valrevexGrpIndex = 2
        '
        'lblRearEtherPortGatewayIP
        '
        Me.lblRearEtherPortGatewayIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearEtherPortGatewayIP.Location = New System.Drawing.Point(8, 118)
        Me.lblRearEtherPortGatewayIP.Name = "lblRearEtherPortGatewayIP"
        Me.lblRearEtherPortGatewayIP.Size = New System.Drawing.Size(129, 21)
        Me.lblRearEtherPortGatewayIP.TabIndex = 136
        Me.lblRearEtherPortGatewayIP.Text = "Gateway IP"
        Me.lblRearEtherPortGatewayIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRearEtherPortGatewayIP.valrevexDpName = "Rear Ether Port Gateway IP"
        Me.lblRearEtherPortGatewayIP.valrevexGrpIndex = 2
        '
        'lblRearEtherPortSubnetMask
        '
        Me.lblRearEtherPortSubnetMask.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearEtherPortSubnetMask.Location = New System.Drawing.Point(8, 94)
        Me.lblRearEtherPortSubnetMask.Name = "lblRearEtherPortSubnetMask"
        Me.lblRearEtherPortSubnetMask.Size = New System.Drawing.Size(129, 21)
        Me.lblRearEtherPortSubnetMask.TabIndex = 134
        Me.lblRearEtherPortSubnetMask.Text = "Subnet Mask"
        Me.lblRearEtherPortSubnetMask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRearEtherPortSubnetMask.valrevexDpName = "Rear Ether Port Subnet Mask"
        Me.lblRearEtherPortSubnetMask.valrevexGrpIndex = 2
        '
        'lblRearEtherPortLocalIP
        '
        Me.lblRearEtherPortLocalIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearEtherPortLocalIP.Location = New System.Drawing.Point(8, 70)
        Me.lblRearEtherPortLocalIP.Name = "lblRearEtherPortLocalIP"
        Me.lblRearEtherPortLocalIP.Size = New System.Drawing.Size(129, 21)
        Me.lblRearEtherPortLocalIP.TabIndex = 132
        Me.lblRearEtherPortLocalIP.Text = "Local IP"
        Me.lblRearEtherPortLocalIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRearEtherPortLocalIP.valrevexDpName = "Rear Ether Port IP to set"
        Me.lblRearEtherPortLocalIP.valrevexGrpIndex = 2
        '
        'lblRearEtherPortMacAddress
        '
        Me.lblRearEtherPortMacAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearEtherPortMacAddress.Location = New System.Drawing.Point(8, 167)
        Me.lblRearEtherPortMacAddress.Name = "lblRearEtherPortMacAddress"
    End Sub

End Class
