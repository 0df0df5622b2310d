Partial Public Class Evolution2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.grbPseudoStp.Controls.Add(Me.lblPseudoStpWanStatus)
        Me.grbPseudoStp.Controls.Add(Me.PseudoStpLanStatus)
        Me.grbPseudoStp.Controls.Add(Me.lblPseudoStpLanStatus)
        Me.grbPseudoStp.Controls.Add(Me.PseudoSTP)
        Me.grbPseudoStp.Controls.Add(Me.lblPseudoSTP)
        Me.grbPseudoStp.Controls.Add(Me.RemoteEuMacAddress)
        Me.grbPseudoStp.Controls.Add(Me.VLanId)
        Me.grbPseudoStp.Controls.Add(Me.lblVlanId)
        Me.grbPseudoStp.Controls.Add(Me.lblEtherType)
        Me.grbPseudoStp.Controls.Add(Me.lblLocalEuMacAddress)
        Me.grbPseudoStp.Controls.Add(Me.lblRemoteEuMacAddress)
        Me.grbPseudoStp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPseudoStp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPseudoStp.Location = New System.Drawing.Point(8, 77)
        Me.grbPseudoStp.Name = "grbPseudoStp"
        Me.grbPseudoStp.Size = New System.Drawing.Size(639, 116)
        Me.grbPseudoStp.TabIndex = 92
        Me.grbPseudoStp.TabStop = False
        Me.grbPseudoStp.Text = "Pseudo-STP"
        '
        'EtherType
        '
        Me.EtherType.BackColor = System.Drawing.SystemColors.Control
        Me.EtherType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtherType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtherType.ForeColor = System.Drawing.Color.Black
        Me.EtherType.FormatToType = ValrevexLabel.FormatType.None
        Me.EtherType.Location = New System.Drawing.Point(484, 86)
        Me.EtherType.Name = "EtherType"
        Me.EtherType.Size = New System.Drawing.Size(145, 21)
        Me.EtherType.TabIndex = 854
        Me.EtherType.Text = "-"
        Me.EtherType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtherType.valrevexDisableBackColor = False
        Me.EtherType.valrevexDisableText = True
        Me.EtherType.valrevexDpName = "EtherType"
        Me.EtherType.valrevexGrpIndex = 1
        '
        'LocalEuMacAddress
        '
        Me.LocalEuMacAddress.BackColor = System.Drawing.SystemColors.Control
        Me.LocalEuMacAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocalEuMacAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalEuMacAddress.ForeColor = System.Drawing.Color.Black
        Me.LocalEuMacAddress.FormatToType = ValrevexLabel.FormatType.None
        Me.LocalEuMacAddress.Location = New System.Drawing.Point(169, 64)
        Me.LocalEuMacAddress.Name = "LocalEuMacAddress"
        Me.LocalEuMacAddress.Size = New System.Drawing.Size(162, 20)
        Me.LocalEuMacAddress.TabIndex = 853
        Me.LocalEuMacAddress.Text = "-"
        Me.LocalEuMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocalEuMacAddress.valrevexDisableBackColor = False
        Me.LocalEuMacAddress.valrevexDisableText = False
        Me.LocalEuMacAddress.valrevexDpName = "LocalEuMacAddress"
        Me.LocalEuMacAddress.valrevexGrpIndex = 1
        '
        'PseudoStpWanStatus
        '
        Me.PseudoStpWanStatus.BackColor = System.Drawing.SystemColors.Control
        Me.PseudoStpWanStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PseudoStpWanStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PseudoStpWanStatus.ForeColor = System.Drawing.Color.Black
        Me.PseudoStpWanStatus.FormatToType = ValrevexLabel.FormatType.None
        Me.PseudoStpWanStatus.Location = New System.Drawing.Point(484, 15)
        Me.PseudoStpWanStatus.Name = "PseudoStpWanStatus"
        Me.PseudoStpWanStatus.Size = New System.Drawing.Size(145, 21)
        Me.PseudoStpWanStatus.TabIndex = 852
        Me.PseudoStpWanStatus.Text = "-"
        Me.PseudoStpWanStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PseudoStpWanStatus.valrevexDisableBackColor = False
        Me.PseudoStpWanStatus.valrevexDisableText = True
        Me.PseudoStpWanStatus.valrevexDpName = "PseudoStpWanStatus"
        Me.PseudoStpWanStatus.valrevexGrpIndex = 1
        '
        'lblPseudoStpWanStatus
        '
        Me.lblPseudoStpWanStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPseudoStpWanStatus.Location = New System.Drawing.Point(390, 15)
        Me.lblPseudoStpWanStatus.Name = "lblPseudoStpWanStatus"
        Me.lblPseudoStpWanStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblPseudoStpWanStatus.TabIndex = 851
        Me.lblPseudoStpWanStatus.Text = "WAN Status"
        Me.lblPseudoStpWanStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPseudoStpWanStatus.valrevexDpName = "PseudoStpWanStatus"
        Me.lblPseudoStpWanStatus.valrevexGrpIndex = 1
        '
        'PseudoStpLanStatus
        '
        Me.PseudoStpLanStatus.BackColor = System.Drawing.SystemColors.Control
        Me.PseudoStpLanStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PseudoStpLanStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PseudoStpLanStatus.ForeColor = System.Drawing.Color.Black
        Me.PseudoStpLanStatus.FormatToType = ValrevexLabel.FormatType.None
        Me.PseudoStpLanStatus.Location = New System.Drawing.Point(484, 38)
        Me.PseudoStpLanStatus.Name = "PseudoStpLanStatus"
        Me.PseudoStpLanStatus.Size = New System.Drawing.Size(145, 21)
        Me.PseudoStpLanStatus.TabIndex = 852
        Me.PseudoStpLanStatus.Text = "-"
        Me.PseudoStpLanStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PseudoStpLanStatus.valrevexDisableBackColor = False
        Me.PseudoStpLanStatus.valrevexDisableText = True
        Me.PseudoStpLanStatus.valrevexDpName = "PseudoStpLanStatus"
        Me.PseudoStpLanStatus.valrevexGrpIndex = 1
        '
        'lblPseudoStpLanStatus
        '
        Me.lblPseudoStpLanStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPseudoStpLanStatus.Location = New System.Drawing.Point(390, 38)
        Me.lblPseudoStpLanStatus.Name = "lblPseudoStpLanStatus"
        Me.lblPseudoStpLanStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblPseudoStpLanStatus.TabIndex = 851
        Me.lblPseudoStpLanStatus.Text = "LAN Status"
        Me.lblPseudoStpLanStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPseudoStpLanStatus.valrevexDpName = "PseudoStpLanStatus"
        Me.lblPseudoStpLanStatus.valrevexGrpIndex = 1
        '
        'PseudoSTP
        '
        Me.PseudoSTP.BackColor = System.Drawing.SystemColors.Window
        Me.PseudoSTP.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PseudoSTP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PseudoSTP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PseudoSTP.ForeColor = System.Drawing.Color.Black
        Me.PseudoSTP.FormatToType = ValrevexComboBox.FormatType.None
        Me.PseudoSTP.ItemHeight = 13
        Me.PseudoSTP.Location = New System.Drawing.Point(168, 16)
        Me.PseudoSTP.Name = "PseudoSTP"
        Me.PseudoSTP.Size = New System.Drawing.Size(163, 21)
        Me.PseudoSTP.TabIndex = 843
        Me.PseudoSTP.ValuesToDiscard = Nothing
        Me.PseudoSTP.ValuesToKeep = Nothing
        Me.PseudoSTP.valrevexDisableText = False
        Me.PseudoSTP.valrevexDpAdditionalValue = Nothing
        Me.PseudoSTP.valrevexDpMax = 0
        Me.PseudoSTP.valrevexDpMin = 0
        Me.PseudoSTP.valrevexDpName = "PseudoSTP"
        Me.PseudoSTP.valrevexGrpIndex = 1
        '
        'lblPseudoSTP
        '
        Me.lblPseudoSTP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPseudoSTP.Location = New System.Drawing.Point(7, 16)
        Me.lblPseudoSTP.Name = "lblPseudoSTP"
        Me.lblPseudoSTP.Size = New System.Drawing.Size(137, 21)
        Me.lblPseudoSTP.TabIndex = 89
        Me.lblPseudoSTP.Text = "Pseudo-STP"
        Me.lblPseudoSTP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPseudoSTP.valrevexDpName = "PseudoSTP"
        Me.lblPseudoSTP.valrevexGrpIndex = 1
        '
        'RemoteEuMacAddress
        '
        Me.RemoteEuMacAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RemoteEuMacAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteEuMacAddress.Location = New System.Drawing.Point(169, 41)
        Me.RemoteEuMacAddress.Name = "RemoteEuMacAddress"
        Me.RemoteEuMacAddress.Size = New System.Drawing.Size(162, 21)
        Me.RemoteEuMacAddress.TabIndex = 850
        Me.RemoteEuMacAddress.valrevexDisableBackColor = False
        Me.RemoteEuMacAddress.valrevexDisableText = True
        Me.RemoteEuMacAddress.valrevexDpName = "RemoteEuMacAddress"
        Me.RemoteEuMacAddress.valrevexGrpIndex = 1
        '
        'VLanId
        '
        Me.VLanId.BackColor = System.Drawing.SystemColors.Control
        Me.VLanId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VLanId.ForeColor = System.Drawing.SystemColors.Control
        Me.VLanId.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VLanId.Location = New System.Drawing.Point(484, 62)
        Me.VLanId.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.VLanId.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.VLanId.Name = "VLanId"
        Me.VLanId.ReadOnly = True
        Me.VLanId.Size = New System.Drawing.Size(145, 21)
        Me.VLanId.TabIndex = 845
        Me.VLanId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VLanId.valrevexDisableText = True
        Me.VLanId.valrevexDpMax = 4000
        Me.VLanId.valrevexDpMin = 1
        Me.VLanId.valrevexDpName = "VLanId"
        Me.VLanId.valrevexGrpIndex = 1
        '
        'lblVlanId
        '
        Me.lblVlanId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlanId.Location = New System.Drawing.Point(390, 62)
        Me.lblVlanId.Name = "lblVlanId"
        Me.lblVlanId.Size = New System.Drawing.Size(137, 21)
        Me.lblVlanId.TabIndex = 89
        Me.lblVlanId.Text = "VLAN ID"
        Me.lblVlanId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVlanId.valrevexDpName = "VLanId"
        Me.lblVlanId.valrevexGrpIndex = 1
        '
        'lblEtherType
        '
        Me.lblEtherType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtherType.Location = New System.Drawing.Point(390, 86)
        Me.lblEtherType.Name = "lblEtherType"
        Me.lblEtherType.Size = New System.Drawing.Size(137, 21)
        Me.lblEtherType.TabIndex = 89
        Me.lblEtherType.Text = "EtherType"
        Me.lblEtherType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtherType.valrevexDpName = "EtherType"
        Me.lblEtherType.valrevexGrpIndex = 1
        '
        'lblLocalEuMacAddress
        '
        Me.lblLocalEuMacAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalEuMacAddress.Location = New System.Drawing.Point(7, 64)
        Me.lblLocalEuMacAddress.Name = "lblLocalEuMacAddress"
        Me.lblLocalEuMacAddress.Size = New System.Drawing.Size(137, 21)
        Me.lblLocalEuMacAddress.TabIndex = 89
        Me.lblLocalEuMacAddress.Text = "Local Evol MAC Address"
        Me.lblLocalEuMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalEuMacAddress.valrevexDpName = "LocalEuMacAddress"
        Me.lblLocalEuMacAddress.valrevexGrpIndex = 1
        '
        'lblRemoteEuMacAddress
        '
        Me.lblRemoteEuMacAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemoteEuMacAddress.Location = New System.Drawing.Point(7, 41)
        Me.lblRemoteEuMacAddress.Name = "lblRemoteEuMacAddress"
        Me.lblRemoteEuMacAddress.Size = New System.Drawing.Size(177, 21)
        Me.lblRemoteEuMacAddress.TabIndex = 89
        Me.lblRemoteEuMacAddress.Text = "Remote Evol MAC Address"
        Me.lblRemoteEuMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemoteEuMacAddress.valrevexDpName = "RemoteEuMacAddress"
        Me.lblRemoteEuMacAddress.valrevexGrpIndex = 1
        '
        'grbMPLS
        '
        Me.grbMPLS.Controls.Add(Me.PWLabelOut)
        Me.grbMPLS.Controls.Add(Me.PWLabelIn)
        Me.grbMPLS.Controls.Add(Me.TunnelLabelOut)
        Me.grbMPLS.Controls.Add(Me.TunnelLabelIn)
        Me.grbMPLS.Controls.Add(Me.lblPWLabelOut)
        Me.grbMPLS.Controls.Add(Me.lblTunnelLabelOut)
        Me.grbMPLS.Controls.Add(Me.lblPWLabelIn)
        Me.grbMPLS.Controls.Add(Me.lblTunnelLabelIn)
        Me.grbMPLS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMPLS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMPLS.Location = New System.Drawing.Point(8, 33)
        Me.grbMPLS.Name = "grbMPLS"
        Me.grbMPLS.Size = New System.Drawing.Size(637, 40)
        Me.grbMPLS.TabIndex = 91
        Me.grbMPLS.TabStop = False
        Me.grbMPLS.Text = "MPLS"
        '
        'PWLabelOut
        '
        Me.PWLabelOut.BackColor = System.Drawing.SystemColors.Window
        Me.PWLabelOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWLabelOut.ForeColor = System.Drawing.Color.Black
        Me.PWLabelOut.Location = New System.Drawing.Point(551, 14)
        Me.PWLabelOut.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.PWLabelOut.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.PWLabelOut.Name = "PWLabelOut"
        Me.PWLabelOut.Size = New System.Drawing.Size(78, 21)
        Me.PWLabelOut.TabIndex = 117
        Me.PWLabelOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PWLabelOut.valrevexDpMax = 999999
        Me.PWLabelOut.valrevexDpMin = 1
        Me.PWLabelOut.valrevexDpName = "PWLabelOut"
        Me.PWLabelOut.valrevexGrpIndex = 1
        '
        'PWLabelIn
        '
        Me.PWLabelIn.BackColor = System.Drawing.SystemColors.Window
        Me.PWLabelIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWLabelIn.ForeColor = System.Drawing.Color.Black
        Me.PWLabelIn.Location = New System.Drawing.Point(467, 14)
        Me.PWLabelIn.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.PWLabelIn.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.PWLabelIn.Name = "PWLabelIn"
        Me.PWLabelIn.Size = New System.Drawing.Size(78, 21)
        Me.PWLabelIn.TabIndex = 117
        Me.PWLabelIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PWLabelIn.valrevexDpMax = 999999
        Me.PWLabelIn.valrevexDpMin = 1
        Me.PWLabelIn.valrevexDpName = "PWLabelIn"
        Me.PWLabelIn.valrevexGrpIndex = 1
        '
        'TunnelLabelOut
        '
        Me.TunnelLabelOut.BackColor = System.Drawing.SystemColors.Window
        Me.TunnelLabelOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TunnelLabelOut.ForeColor = System.Drawing.Color.Black
        Me.TunnelLabelOut.Location = New System.Drawing.Point(229, 14)
        Me.TunnelLabelOut.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TunnelLabelOut.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TunnelLabelOut.Name = "TunnelLabelOut"
        Me.TunnelLabelOut.Size = New System.Drawing.Size(78, 21)
        Me.TunnelLabelOut.TabIndex = 117
        Me.TunnelLabelOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TunnelLabelOut.valrevexDpMax = 999999
        Me.TunnelLabelOut.valrevexDpMin = 1
        Me.TunnelLabelOut.valrevexDpName = "TunnelLabelOut"
        Me.TunnelLabelOut.valrevexGrpIndex = 1
        '
        'TunnelLabelIn
        '
        Me.TunnelLabelIn.BackColor = System.Drawing.SystemColors.Window
        Me.TunnelLabelIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TunnelLabelIn.ForeColor = System.Drawing.Color.Black
        Me.TunnelLabelIn.Location = New System.Drawing.Point(146, 14)
        Me.TunnelLabelIn.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TunnelLabelIn.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TunnelLabelIn.Name = "TunnelLabelIn"
        Me.TunnelLabelIn.Size = New System.Drawing.Size(78, 21)
        Me.TunnelLabelIn.TabIndex = 117
        Me.TunnelLabelIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TunnelLabelIn.valrevexDpMax = 999999
        Me.TunnelLabelIn.valrevexDpMin = 1
        Me.TunnelLabelIn.valrevexDpName = "TunnelLabelIn"
        Me.TunnelLabelIn.valrevexGrpIndex = 1
        '
        'lblPWLabelOut
        '
        Me.lblPWLabelOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWLabelOut.Location = New System.Drawing.Point(414, 14)
        Me.lblPWLabelOut.Name = "lblPWLabelOut"
        Me.lblPWLabelOut.Size = New System.Drawing.Size(46, 21)
        Me.lblPWLabelOut.TabIndex = 92
        Me.lblPWLabelOut.Text = "/ Out"
        Me.lblPWLabelOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPWLabelOut.valrevexDpName = "PWLabelOut"
        Me.lblPWLabelOut.valrevexGrpIndex = 1
        '
        'lblTunnelLabelOut
        '
        Me.lblTunnelLabelOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTunnelLabelOut.Location = New System.Drawing.Point(93, 14)
        Me.lblTunnelLabelOut.Name = "lblTunnelLabelOut"
        Me.lblTunnelLabelOut.Size = New System.Drawing.Size(46, 21)
        Me.lblTunnelLabelOut.TabIndex = 92
        Me.lblTunnelLabelOut.Text = "/ Out"
        Me.lblTunnelLabelOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTunnelLabelOut.valrevexDpName = "TunnelLabelOut"
        Me.lblTunnelLabelOut.valrevexGrpIndex = 1
        '
        'lblPWLabelIn
        '
        Me.lblPWLabelIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWLabelIn.Location = New System.Drawing.Point(343, 14)
        Me.lblPWLabelIn.Name = "lblPWLabelIn"
        Me.lblPWLabelIn.Size = New System.Drawing.Size(99, 21)
        Me.lblPWLabelIn.TabIndex = 91
        Me.lblPWLabelIn.Text = "PW Label In"
        Me.lblPWLabelIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPWLabelIn.valrevexDpName = "PWLabelIn"
        Me.lblPWLabelIn.valrevexGrpIndex = 1
        '
        'lblTunnelLabelIn
        '
        Me.lblTunnelLabelIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTunnelLabelIn.Location = New System.Drawing.Point(4, 14)
        Me.lblTunnelLabelIn.Name = "lblTunnelLabelIn"
        Me.lblTunnelLabelIn.Size = New System.Drawing.Size(99, 21)
        Me.lblTunnelLabelIn.TabIndex = 91
        Me.lblTunnelLabelIn.Text = "Tunnel Label In"
        Me.lblTunnelLabelIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTunnelLabelIn.valrevexDpName = "TunnelLabelIn"
        Me.lblTunnelLabelIn.valrevexGrpIndex = 1
        '
        'EthernetEnable
        '
        Me.EthernetEnable.BackColor = System.Drawing.SystemColors.Window
        Me.EthernetEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EthernetEnable.Checked = True
        Me.EthernetEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EthernetEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EthernetEnable.Location = New System.Drawing.Point(16, 9)
        Me.EthernetEnable.Name = "EthernetEnable"
        Me.EthernetEnable.Size = New System.Drawing.Size(136, 21)
        Me.EthernetEnable.TabIndex = 90
        Me.EthernetEnable.Text = "Ethernet Enable"
        Me.EthernetEnable.UseVisualStyleBackColor = False
        Me.EthernetEnable.valrevexAllowCheckedWhenDisabled = False
        Me.EthernetEnable.valrevexDisableBackColor = False
        Me.EthernetEnable.valrevexDisableText = False
        Me.EthernetEnable.valrevexDpName = "EthernetEnable"
        Me.EthernetEnable.valrevexGrpIndex = 1
        '
        'TabLans
        '
        Me.TabLans.Controls.Add(Me.tabLan1)
        Me.TabLans.Controls.Add(Me.tabLan2)
        Me.TabLans.Location = New System.Drawing.Point(8, 199)
        Me.TabLans.Name = "TabLans"
        Me.TabLans.SelectedIndex = 0
        Me.TabLans.Size = New System.Drawing.Size(645, 305)
        Me.TabLans.TabIndex = 0
        '
        'tabLan1
        '
        Me.tabLan1.BackColor = System.Drawing.SystemColors.Control
        Me.tabLan1.Controls.Add(Me.grbPortSecurityLan1)
        Me.tabLan1.Controls.Add(Me.GroupBox3)
        Me.tabLan1.Controls.Add(Me.LanPortStatusLan1)
        Me.tabLan1.Controls.Add(Me.lblLanPortStatusLan1)
        Me.tabLan1.Controls.Add(Me.grbBasicLan1)
        Me.tabLan1.Location = New System.Drawing.Point(4, 23)
        Me.tabLan1.Name = "tabLan1"
        Me.tabLan1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLan1.Size = New System.Drawing.Size(637, 278)
        Me.tabLan1.TabIndex = 0
        Me.tabLan1.Text = "LAN 1"
        '
        'grbPortSecurityLan1
        '
        Me.grbPortSecurityLan1.Controls.Add(Me.LanOffOnDisconnectEnable)
        Me.grbPortSecurityLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSecurityLan1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPortSecurityLan1.Location = New System.Drawing.Point(6, 150)
        Me.grbPortSecurityLan1.Name = "grbPortSecurityLan1"
        Me.grbPortSecurityLan1.Size = New System.Drawing.Size(287, 56)
        Me.grbPortSecurityLan1.TabIndex = 40
        Me.grbPortSecurityLan1.TabStop = False
        Me.grbPortSecurityLan1.Text = "Port Security"
        '
        'LanOffOnDisconnectEnable
        '
        Me.LanOffOnDisconnectEnable.BackColor = System.Drawing.SystemColors.Window
        Me.LanOffOnDisconnectEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanOffOnDisconnectEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanOffOnDisconnectEnable.Location = New System.Drawing.Point(8, 20)
        Me.LanOffOnDisconnectEnable.Name = "LanOffOnDisconnectEnable"
        Me.LanOffOnDisconnectEnable.Size = New System.Drawing.Size(154, 21)
        Me.LanOffOnDisconnectEnable.TabIndex = 89
        Me.LanOffOnDisconnectEnable.Text = "Off on Disconnect"
        Me.LanOffOnDisconnectEnable.UseVisualStyleBackColor = False
        Me.LanOffOnDisconnectEnable.valrevexAllowCheckedWhenDisabled = False
        Me.LanOffOnDisconnectEnable.valrevexDisableBackColor = False
        Me.LanOffOnDisconnectEnable.valrevexDisableText = False
        Me.LanOffOnDisconnectEnable.valrevexDpName = "LanOffOnDisconnectEnable"
        Me.LanOffOnDisconnectEnable.valrevexGrpIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ValrevexCheckBox1)
        Me.GroupBox3.Controls.Add(Me.lblLanGoodFramesOut1)
        Me.GroupBox3.Controls.Add(Me.lblLanDiscardedFramesOut1)
        Me.GroupBox3.Controls.Add(Me.lblLanGoodFramesIn1)
        Me.GroupBox3.Controls.Add(Me.LanGoodFramesOut1)
        Me.GroupBox3.Controls.Add(Me.lblLanDiscardedFramesIn1)
        Me.GroupBox3.Controls.Add(Me.LanDiscardedFramesOut1)
        Me.GroupBox3.Controls.Add(Me.LanGoodFramesIn1)
        Me.GroupBox3.Controls.Add(Me.LanDiscardedFramesIn1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox3.Location = New System.Drawing.Point(333, 47)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(291, 159)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Statistics"
        '
        'ValrevexCheckBox1
        '
        Me.ValrevexCheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox1.Location = New System.Drawing.Point(84, 119)
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox1.Size = New System.Drawing.Size(122, 22)
        Me.ValrevexCheckBox1.TabIndex = 348
        Me.ValrevexCheckBox1.Text = "Clear Counters"
        Me.ValrevexCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox1.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox1.valrevexAllowCheckedWhenDisabled = False
        Me.ValrevexCheckBox1.valrevexDisableBackColor = True
        Me.ValrevexCheckBox1.valrevexDisableText = False
        Me.ValrevexCheckBox1.valrevexDpName = "ClearStatCounters"
        Me.ValrevexCheckBox1.valrevexGrpIndex = 1
        '
        'lblLanGoodFramesOut1
        '
        Me.lblLanGoodFramesOut1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanGoodFramesOut1.Location = New System.Drawing.Point(6, 69)
        Me.lblLanGoodFramesOut1.Name = "lblLanGoodFramesOut1"
        Me.lblLanGoodFramesOut1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanGoodFramesOut1.TabIndex = 89
        Me.lblLanGoodFramesOut1.Text = "Good Frames OUT"
        Me.lblLanGoodFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanGoodFramesOut1.valrevexDpName = "LanGoodFramesOut"
        Me.lblLanGoodFramesOut1.valrevexGrpIndex = 1
        '
        'lblLanDiscardedFramesOut1
        '
        Me.lblLanDiscardedFramesOut1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDiscardedFramesOut1.Location = New System.Drawing.Point(6, 92)
        Me.lblLanDiscardedFramesOut1.Name = "lblLanDiscardedFramesOut1"
        Me.lblLanDiscardedFramesOut1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDiscardedFramesOut1.TabIndex = 89
        Me.lblLanDiscardedFramesOut1.Text = "Discarded Frames OUT"
        Me.lblLanDiscardedFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDiscardedFramesOut1.valrevexDpName = "LanDiscardedFramesOut"
        Me.lblLanDiscardedFramesOut1.valrevexGrpIndex = 1
        '
        'lblLanGoodFramesIn1
        '
        Me.lblLanGoodFramesIn1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanGoodFramesIn1.Location = New System.Drawing.Point(6, 23)
        Me.lblLanGoodFramesIn1.Name = "lblLanGoodFramesIn1"
        Me.lblLanGoodFramesIn1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanGoodFramesIn1.TabIndex = 89
        Me.lblLanGoodFramesIn1.Text = "Good Frames IN"
        Me.lblLanGoodFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanGoodFramesIn1.valrevexDpName = "LanGoodFramesIn"
        Me.lblLanGoodFramesIn1.valrevexGrpIndex = 1
        '
        'LanGoodFramesOut1
        '
        Me.LanGoodFramesOut1.BackColor = System.Drawing.SystemColors.Control
        Me.LanGoodFramesOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanGoodFramesOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanGoodFramesOut1.ForeColor = System.Drawing.Color.Black
        Me.LanGoodFramesOut1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanGoodFramesOut1.Location = New System.Drawing.Point(149, 69)
        Me.LanGoodFramesOut1.Name = "LanGoodFramesOut1"
        Me.LanGoodFramesOut1.Size = New System.Drawing.Size(132, 21)
        Me.LanGoodFramesOut1.TabIndex = 40
        Me.LanGoodFramesOut1.Text = "-"
        Me.LanGoodFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanGoodFramesOut1.valrevexDisableBackColor = False
        Me.LanGoodFramesOut1.valrevexDisableText = False
        Me.LanGoodFramesOut1.valrevexDpName = "LanGoodFramesOut"
        Me.LanGoodFramesOut1.valrevexGrpIndex = 1
        '
        'lblLanDiscardedFramesIn1
        '
        Me.lblLanDiscardedFramesIn1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDiscardedFramesIn1.Location = New System.Drawing.Point(6, 46)
        Me.lblLanDiscardedFramesIn1.Name = "lblLanDiscardedFramesIn1"
        Me.lblLanDiscardedFramesIn1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDiscardedFramesIn1.TabIndex = 89
        Me.lblLanDiscardedFramesIn1.Text = "Discarded Frames IN"
        Me.lblLanDiscardedFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDiscardedFramesIn1.valrevexDpName = "LanDiscardedFramesIn"
        Me.lblLanDiscardedFramesIn1.valrevexGrpIndex = 1
        '
        'LanDiscardedFramesOut1
        '
        Me.LanDiscardedFramesOut1.BackColor = System.Drawing.SystemColors.Control
        Me.LanDiscardedFramesOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanDiscardedFramesOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDiscardedFramesOut1.ForeColor = System.Drawing.Color.Black
        Me.LanDiscardedFramesOut1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanDiscardedFramesOut1.Location = New System.Drawing.Point(149, 92)
        Me.LanDiscardedFramesOut1.Name = "LanDiscardedFramesOut1"
        Me.LanDiscardedFramesOut1.Size = New System.Drawing.Size(132, 21)
        Me.LanDiscardedFramesOut1.TabIndex = 40
        Me.LanDiscardedFramesOut1.Text = "-"
        Me.LanDiscardedFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanDiscardedFramesOut1.valrevexDisableBackColor = False
        Me.LanDiscardedFramesOut1.valrevexDisableText = False
        Me.LanDiscardedFramesOut1.valrevexDpName = "LanDiscardedFramesOut"
        Me.LanDiscardedFramesOut1.valrevexGrpIndex = 1
        '
        'LanGoodFramesIn1
        '
        Me.LanGoodFramesIn1.BackColor = System.Drawing.SystemColors.Control
        Me.LanGoodFramesIn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanGoodFramesIn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanGoodFramesIn1.ForeColor = System.Drawing.Color.Black
        Me.LanGoodFramesIn1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanGoodFramesIn1.Location = New System.Drawing.Point(149, 23)
        Me.LanGoodFramesIn1.Name = "LanGoodFramesIn1"
        Me.LanGoodFramesIn1.Size = New System.Drawing.Size(132, 21)
        Me.LanGoodFramesIn1.TabIndex = 40
        Me.LanGoodFramesIn1.Text = "-"
        Me.LanGoodFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanGoodFramesIn1.valrevexDisableBackColor = False
        Me.LanGoodFramesIn1.valrevexDisableText = False
        Me.LanGoodFramesIn1.valrevexDpName = "LanGoodFramesIn"
        Me.LanGoodFramesIn1.valrevexGrpIndex = 1
        '
        'LanDiscardedFramesIn1
        '
        Me.LanDiscardedFramesIn1.BackColor = System.Drawing.SystemColors.Control
        Me.LanDiscardedFramesIn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanDiscardedFramesIn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDiscardedFramesIn1.ForeColor = System.Drawing.Color.Black
        Me.LanDiscardedFramesIn1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanDiscardedFramesIn1.Location = New System.Drawing.Point(149, 46)
        Me.LanDiscardedFramesIn1.Name = "LanDiscardedFramesIn1"
        Me.LanDiscardedFramesIn1.Size = New System.Drawing.Size(132, 21)
        Me.LanDiscardedFramesIn1.TabIndex = 40
        Me.LanDiscardedFramesIn1.Text = "-"
        Me.LanDiscardedFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanDiscardedFramesIn1.valrevexDisableBackColor = False
        Me.LanDiscardedFramesIn1.valrevexDisableText = False
        Me.LanDiscardedFramesIn1.valrevexDpName = "LanDiscardedFramesIn"
        Me.LanDiscardedFramesIn1.valrevexGrpIndex = 1
        '
        'LanPortStatusLan1
        '
        Me.LanPortStatusLan1.BackColor = System.Drawing.SystemColors.Control
        Me.LanPortStatusLan1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanPortStatusLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanPortStatusLan1.ForeColor = System.Drawing.Color.Black
        Me.LanPortStatusLan1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanPortStatusLan1.Location = New System.Drawing.Point(74, 12)
        Me.LanPortStatusLan1.Name = "LanPortStatusLan1"
        Me.LanPortStatusLan1.Size = New System.Drawing.Size(100, 21)
        Me.LanPortStatusLan1.TabIndex = 40
        Me.LanPortStatusLan1.Text = "-"
        Me.LanPortStatusLan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanPortStatusLan1.valrevexDisableBackColor = False
        Me.LanPortStatusLan1.valrevexDisableText = False
        Me.LanPortStatusLan1.valrevexDpName = "LanSignalStatus"
        Me.LanPortStatusLan1.valrevexGrpIndex = 1
        '
        'lblLanPortStatusLan1
        '
        Me.lblLanPortStatusLan1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanPortStatusLan1.Location = New System.Drawing.Point(11, 12)
        Me.lblLanPortStatusLan1.Name = "lblLanPortStatusLan1"
        Me.lblLanPortStatusLan1.Size = New System.Drawing.Size(87, 21)
        Me.lblLanPortStatusLan1.TabIndex = 89
        Me.lblLanPortStatusLan1.Text = "Status"
        Me.lblLanPortStatusLan1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanPortStatusLan1.valrevexDpName = "LanSignalStatus"
        Me.lblLanPortStatusLan1.valrevexGrpIndex = 1
        '
        'grbBasicLan1
        '
        Me.grbBasicLan1.Controls.Add(Me.LanXoverSet1)
        Me.grbBasicLan1.Controls.Add(Me.LanRateSet1)
        Me.grbBasicLan1.Controls.Add(Me.Label161)
        Me.grbBasicLan1.Controls.Add(Me.lblInUse)
        Me.grbBasicLan1.Controls.Add(Me.LanXoverInUse1)
        Me.grbBasicLan1.Controls.Add(Me.LanRateInUse1)
        Me.grbBasicLan1.Controls.Add(Me.lblLanXoverSet1)
        Me.grbBasicLan1.Controls.Add(Me.lblLanRateSet1)
        Me.grbBasicLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicLan1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbBasicLan1.Location = New System.Drawing.Point(8, 47)
        Me.grbBasicLan1.Name = "grbBasicLan1"
        Me.grbBasicLan1.Size = New System.Drawing.Size(285, 91)
        Me.grbBasicLan1.TabIndex = 40
        Me.grbBasicLan1.TabStop = False
        Me.grbBasicLan1.Text = "Basic"
        '
        'LanXoverSet1
        '
        Me.LanXoverSet1.BackColor = System.Drawing.SystemColors.Control
        Me.LanXoverSet1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanXoverSet1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanXoverSet1.ForeColor = System.Drawing.Color.Black
        Me.LanXoverSet1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanXoverSet1.Location = New System.Drawing.Point(66, 61)
        Me.LanXoverSet1.Name = "LanXoverSet1"
        Me.LanXoverSet1.Size = New System.Drawing.Size(101, 21)
        Me.LanXoverSet1.TabIndex = 844
        Me.LanXoverSet1.Text = "-"
        Me.LanXoverSet1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanXoverSet1.valrevexDisableBackColor = False
        Me.LanXoverSet1.valrevexDisableText = False
        Me.LanXoverSet1.valrevexDpName = "LanXoverSet"
        Me.LanXoverSet1.valrevexGrpIndex = 1
        '
        'LanRateSet1
        '
        Me.LanRateSet1.BackColor = System.Drawing.SystemColors.Window
        Me.LanRateSet1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanRateSet1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanRateSet1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanRateSet1.ForeColor = System.Drawing.Color.Black
        Me.LanRateSet1.FormatToType = ValrevexComboBox.FormatType.None
        Me.LanRateSet1.ItemHeight = 13
        Me.LanRateSet1.Location = New System.Drawing.Point(66, 37)
        Me.LanRateSet1.Name = "LanRateSet1"
        Me.LanRateSet1.Size = New System.Drawing.Size(101, 21)
        Me.LanRateSet1.TabIndex = 843
        Me.LanRateSet1.ValuesToDiscard = Nothing
        Me.LanRateSet1.ValuesToKeep = Nothing
        Me.LanRateSet1.valrevexDisableText = False
        Me.LanRateSet1.valrevexDpAdditionalValue = Nothing
        Me.LanRateSet1.valrevexDpMax = 0
        Me.LanRateSet1.valrevexDpMin = 0
        Me.LanRateSet1.valrevexDpName = "LanRateSet"
        Me.LanRateSet1.valrevexGrpIndex = 1
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(66, 20)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(97, 16)
        Me.Label161.TabIndex = 840
        Me.Label161.Text = "Set"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInUse
        '
        Me.lblInUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInUse.Location = New System.Drawing.Point(172, 20)
        Me.lblInUse.Name = "lblInUse"
        Me.lblInUse.Size = New System.Drawing.Size(98, 16)
        Me.lblInUse.TabIndex = 840
        Me.lblInUse.Text = "In Use"
        Me.lblInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LanXoverInUse1
        '
        Me.LanXoverInUse1.BackColor = System.Drawing.SystemColors.Control
        Me.LanXoverInUse1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanXoverInUse1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanXoverInUse1.ForeColor = System.Drawing.Color.Black
        Me.LanXoverInUse1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanXoverInUse1.Location = New System.Drawing.Point(172, 61)
        Me.LanXoverInUse1.Name = "LanXoverInUse1"
        Me.LanXoverInUse1.Size = New System.Drawing.Size(101, 21)
        Me.LanXoverInUse1.TabIndex = 839
        Me.LanXoverInUse1.Text = "-"
        Me.LanXoverInUse1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanXoverInUse1.valrevexDisableBackColor = False
        Me.LanXoverInUse1.valrevexDisableText = False
        Me.LanXoverInUse1.valrevexDpName = "LanXoverInUse"
        Me.LanXoverInUse1.valrevexGrpIndex = 1
        '
        'LanRateInUse1
        '
        Me.LanRateInUse1.BackColor = System.Drawing.SystemColors.Control
        Me.LanRateInUse1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanRateInUse1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanRateInUse1.ForeColor = System.Drawing.Color.Black
        Me.LanRateInUse1.FormatToType = ValrevexLabel.FormatType.None
        Me.LanRateInUse1.Location = New System.Drawing.Point(172, 37)
        Me.LanRateInUse1.Name = "LanRateInUse1"
        Me.LanRateInUse1.Size = New System.Drawing.Size(101, 21)
        Me.LanRateInUse1.TabIndex = 839
    End Sub

End Class
