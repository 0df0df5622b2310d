Partial Class SERV2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblRearEtherPortMacAddress
        '
        Me.lblRearEtherPortMacAddress.Size = New System.Drawing.Size(129, 21)
        Me.lblRearEtherPortMacAddress.TabIndex = 140
        Me.lblRearEtherPortMacAddress.Text = "MAC Address"
        Me.lblRearEtherPortMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRearEtherPortMacAddress.valrevexDpName = "Rear Ether Port Mac Address"
        Me.lblRearEtherPortMacAddress.valrevexGrpIndex = 2
        '
        'RearPortEnabled
        '
        Me.RearPortEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.RearPortEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RearPortEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RearPortEnabled.ForeColor = System.Drawing.Color.Black
        Me.RearPortEnabled.Location = New System.Drawing.Point(8, 22)
        Me.RearPortEnabled.Name = "RearPortEnabled"
        Me.RearPortEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RearPortEnabled.Size = New System.Drawing.Size(141, 20)
        Me.RearPortEnabled.TabIndex = 127
        Me.RearPortEnabled.Text = "Port Enable / Status"
        Me.RearPortEnabled.UseVisualStyleBackColor = False
        Me.RearPortEnabled.valrevexDisableBackColor = False
        Me.RearPortEnabled.valrevexDisableText = False
        Me.RearPortEnabled.valrevexDpName = "Rear Ether Port Enable"
        Me.RearPortEnabled.valrevexGrpIndex = 2
        '
        'grbFrontEthernetPort
        '
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortStatus)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortDNSServerIPR)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortGatewayIPR)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortSubnetMaskR)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortLocalIPR)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortMacAddress)
        Me.grbFrontEthernetPort.Controls.Add(Me.DhcpFrontPort)
        Me.grbFrontEthernetPort.Controls.Add(Me.lblDhcpFrontPort)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortDNSServerIP)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortGatewayIP)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortSubnetMask)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontEtherPortLocalIP)
        Me.grbFrontEthernetPort.Controls.Add(Me.lblFrontEtherPortDNSServerIP)
        Me.grbFrontEthernetPort.Controls.Add(Me.lblFrontEtherPortGatewayIP)
        Me.grbFrontEthernetPort.Controls.Add(Me.lblFrontEtherPortSubnetMask)
        Me.grbFrontEthernetPort.Controls.Add(Me.lblFrontEtherPortLocalIP)
        Me.grbFrontEthernetPort.Controls.Add(Me.lblFrontEtherPortMacAddress)
        Me.grbFrontEthernetPort.Controls.Add(Me.FrontPortEnabled)
        Me.grbFrontEthernetPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbFrontEthernetPort.Location = New System.Drawing.Point(11, 24)
        Me.grbFrontEthernetPort.Name = "grbFrontEthernetPort"
        Me.grbFrontEthernetPort.Size = New System.Drawing.Size(260, 199)
        Me.grbFrontEthernetPort.TabIndex = 110
        Me.grbFrontEthernetPort.TabStop = False
        Me.grbFrontEthernetPort.Text = "Front Ethernet Port"
        '
        'FrontEtherPortStatus
        '
        Me.FrontEtherPortStatus.BackColor = System.Drawing.SystemColors.Control
        Me.FrontEtherPortStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontEtherPortStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortStatus.ForeColor = System.Drawing.Color.Black
        Me.FrontEtherPortStatus.FormatToType = valrevexLabel.FormatType.None
        Me.FrontEtherPortStatus.Location = New System.Drawing.Point(155, 21)
        Me.FrontEtherPortStatus.Name = "FrontEtherPortStatus"
        Me.FrontEtherPortStatus.Size = New System.Drawing.Size(90, 21)
        Me.FrontEtherPortStatus.TabIndex = 127
        Me.FrontEtherPortStatus.Text = "-"
        Me.FrontEtherPortStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontEtherPortStatus.valrevexDisableBackColor = False
        Me.FrontEtherPortStatus.valrevexDisableText = True
        Me.FrontEtherPortStatus.valrevexDpName = "Front Ether Port Status"
        Me.FrontEtherPortStatus.valrevexGrpIndex = 2
        '
        'FrontEtherPortDNSServerIPR
        '
        Me.FrontEtherPortDNSServerIPR.BackColor = System.Drawing.SystemColors.Control
        Me.FrontEtherPortDNSServerIPR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontEtherPortDNSServerIPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortDNSServerIPR.ForeColor = System.Drawing.Color.Black
        Me.FrontEtherPortDNSServerIPR.FormatToType = valrevexLabel.FormatType.None
        Me.FrontEtherPortDNSServerIPR.Location = New System.Drawing.Point(135, 142)
        Me.FrontEtherPortDNSServerIPR.Name = "FrontEtherPortDNSServerIPR"
        Me.FrontEtherPortDNSServerIPR.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortDNSServerIPR.TabIndex = 126
        Me.FrontEtherPortDNSServerIPR.Text = "-"
        Me.FrontEtherPortDNSServerIPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontEtherPortDNSServerIPR.valrevexDisableBackColor = False
        Me.FrontEtherPortDNSServerIPR.valrevexDisableText = False
        Me.FrontEtherPortDNSServerIPR.valrevexDpName = "Front Ether Port DNS Server IP dynamic"
        Me.FrontEtherPortDNSServerIPR.valrevexGrpIndex = 2
        '
        'FrontEtherPortGatewayIPR
        '
        Me.FrontEtherPortGatewayIPR.BackColor = System.Drawing.SystemColors.Control
        Me.FrontEtherPortGatewayIPR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontEtherPortGatewayIPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortGatewayIPR.ForeColor = System.Drawing.Color.Black
        Me.FrontEtherPortGatewayIPR.FormatToType = valrevexLabel.FormatType.None
        Me.FrontEtherPortGatewayIPR.Location = New System.Drawing.Point(135, 118)
        Me.FrontEtherPortGatewayIPR.Name = "FrontEtherPortGatewayIPR"
        Me.FrontEtherPortGatewayIPR.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortGatewayIPR.TabIndex = 126
        Me.FrontEtherPortGatewayIPR.Text = "-"
        Me.FrontEtherPortGatewayIPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontEtherPortGatewayIPR.valrevexDisableBackColor = False
        Me.FrontEtherPortGatewayIPR.valrevexDisableText = False
        Me.FrontEtherPortGatewayIPR.valrevexDpName = "Front Ether Port Gateway IP dynamic"
        Me.FrontEtherPortGatewayIPR.valrevexGrpIndex = 2
        '
        'FrontEtherPortSubnetMaskR
        '
        Me.FrontEtherPortSubnetMaskR.BackColor = System.Drawing.SystemColors.Control
        Me.FrontEtherPortSubnetMaskR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontEtherPortSubnetMaskR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortSubnetMaskR.ForeColor = System.Drawing.Color.Black
        Me.FrontEtherPortSubnetMaskR.FormatToType = valrevexLabel.FormatType.None
        Me.FrontEtherPortSubnetMaskR.Location = New System.Drawing.Point(135, 94)
        Me.FrontEtherPortSubnetMaskR.Name = "FrontEtherPortSubnetMaskR"
        Me.FrontEtherPortSubnetMaskR.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortSubnetMaskR.TabIndex = 126
        Me.FrontEtherPortSubnetMaskR.Text = "-"
        Me.FrontEtherPortSubnetMaskR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontEtherPortSubnetMaskR.valrevexDisableBackColor = False
        Me.FrontEtherPortSubnetMaskR.valrevexDisableText = False
        Me.FrontEtherPortSubnetMaskR.valrevexDpName = "Front Ether Port Subnet Mask dynamic"
        Me.FrontEtherPortSubnetMaskR.valrevexGrpIndex = 2
        '
        'FrontEtherPortLocalIPR
        '
        Me.FrontEtherPortLocalIPR.BackColor = System.Drawing.SystemColors.Control
        Me.FrontEtherPortLocalIPR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontEtherPortLocalIPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortLocalIPR.ForeColor = System.Drawing.Color.Black
        Me.FrontEtherPortLocalIPR.FormatToType = valrevexLabel.FormatType.None
        Me.FrontEtherPortLocalIPR.Location = New System.Drawing.Point(135, 70)
        Me.FrontEtherPortLocalIPR.Name = "FrontEtherPortLocalIPR"
        Me.FrontEtherPortLocalIPR.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortLocalIPR.TabIndex = 126
        Me.FrontEtherPortLocalIPR.Text = "-"
        Me.FrontEtherPortLocalIPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontEtherPortLocalIPR.valrevexDisableBackColor = False
        Me.FrontEtherPortLocalIPR.valrevexDisableText = False
        Me.FrontEtherPortLocalIPR.valrevexDpName = "Front Ether Port IP dynamic"
        Me.FrontEtherPortLocalIPR.valrevexGrpIndex = 2
        '
        'FrontEtherPortMacAddress
        '
        Me.FrontEtherPortMacAddress.BackColor = System.Drawing.SystemColors.Control
        Me.FrontEtherPortMacAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrontEtherPortMacAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortMacAddress.ForeColor = System.Drawing.Color.Black
        Me.FrontEtherPortMacAddress.FormatToType = valrevexLabel.FormatType.None
        Me.FrontEtherPortMacAddress.Location = New System.Drawing.Point(135, 167)
        Me.FrontEtherPortMacAddress.Name = "FrontEtherPortMacAddress"
        Me.FrontEtherPortMacAddress.Size = New System.Drawing.Size(110, 20)
        Me.FrontEtherPortMacAddress.TabIndex = 125
        Me.FrontEtherPortMacAddress.Text = "-"
        Me.FrontEtherPortMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontEtherPortMacAddress.valrevexDisableBackColor = False
        Me.FrontEtherPortMacAddress.valrevexDisableText = False
        Me.FrontEtherPortMacAddress.valrevexDpName = "Front Ether Port Mac Address"
        Me.FrontEtherPortMacAddress.valrevexGrpIndex = 2
        '
        'DhcpFrontPort
        '
        Me.DhcpFrontPort.BackColor = System.Drawing.SystemColors.Window
        Me.DhcpFrontPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DhcpFrontPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DhcpFrontPort.ForeColor = System.Drawing.Color.Black
        Me.DhcpFrontPort.FormatToType = valrevexComboBox.FormatType.None
        Me.DhcpFrontPort.ItemHeight = 13
        Me.DhcpFrontPort.Location = New System.Drawing.Point(135, 46)
        Me.DhcpFrontPort.MaxDropDownItems = 15
        Me.DhcpFrontPort.Name = "DhcpFrontPort"
        Me.DhcpFrontPort.Size = New System.Drawing.Size(110, 21)
        Me.DhcpFrontPort.TabIndex = 113
        Me.DhcpFrontPort.valrevexDisableText = False
        Me.DhcpFrontPort.valrevexDpAdditionalValue = Nothing
        Me.DhcpFrontPort.valrevexDpMax = 0
        Me.DhcpFrontPort.valrevexDpMin = 0
        Me.DhcpFrontPort.valrevexDpName = "Front Ether Port DHCP"
        Me.DhcpFrontPort.valrevexGrpIndex = 2
        '
        'lblDhcpFrontPort
        '
        Me.lblDhcpFrontPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDhcpFrontPort.Location = New System.Drawing.Point(8, 46)
        Me.lblDhcpFrontPort.Name = "lblDhcpFrontPort"
        Me.lblDhcpFrontPort.Size = New System.Drawing.Size(129, 21)
        Me.lblDhcpFrontPort.TabIndex = 112
        Me.lblDhcpFrontPort.Text = "DHCP "
        Me.lblDhcpFrontPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDhcpFrontPort.valrevexDpName = "Front Ether Port DHCP"
        Me.lblDhcpFrontPort.valrevexGrpIndex = 2
        '
        'FrontEtherPortDNSServerIP
        '
        Me.FrontEtherPortDNSServerIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortDNSServerIP.Location = New System.Drawing.Point(135, 142)
        Me.FrontEtherPortDNSServerIP.Name = "FrontEtherPortDNSServerIP"
        Me.FrontEtherPortDNSServerIP.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortDNSServerIP.TabIndex = 123
        Me.FrontEtherPortDNSServerIP.valrevexDisableBackColor = True
        Me.FrontEtherPortDNSServerIP.valrevexDisableText = True
        Me.FrontEtherPortDNSServerIP.valrevexDpName = "Front Ether Port DNS Server IP"
        Me.FrontEtherPortDNSServerIP.valrevexGrpIndex = 2
        '
        'FrontEtherPortGatewayIP
        '
        Me.FrontEtherPortGatewayIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortGatewayIP.Location = New System.Drawing.Point(135, 118)
        Me.FrontEtherPortGatewayIP.Name = "FrontEtherPortGatewayIP"
        Me.FrontEtherPortGatewayIP.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortGatewayIP.TabIndex = 121
        Me.FrontEtherPortGatewayIP.valrevexDisableBackColor = True
        Me.FrontEtherPortGatewayIP.valrevexDisableText = True
        Me.FrontEtherPortGatewayIP.valrevexDpName = "Front Ether Port Gateway IP"
        Me.FrontEtherPortGatewayIP.valrevexGrpIndex = 2
        '
        'FrontEtherPortSubnetMask
        '
        Me.FrontEtherPortSubnetMask.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortSubnetMask.Location = New System.Drawing.Point(135, 94)
        Me.FrontEtherPortSubnetMask.Name = "FrontEtherPortSubnetMask"
        Me.FrontEtherPortSubnetMask.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortSubnetMask.TabIndex = 119
        Me.FrontEtherPortSubnetMask.valrevexDisableBackColor = True
        Me.FrontEtherPortSubnetMask.valrevexDisableText = True
        Me.FrontEtherPortSubnetMask.valrevexDpName = "Front Ether Port Subnet Mask"
        Me.FrontEtherPortSubnetMask.valrevexGrpIndex = 2
        '
        'FrontEtherPortLocalIP
        '
        Me.FrontEtherPortLocalIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontEtherPortLocalIP.Location = New System.Drawing.Point(135, 70)
        Me.FrontEtherPortLocalIP.Name = "FrontEtherPortLocalIP"
        Me.FrontEtherPortLocalIP.Size = New System.Drawing.Size(110, 21)
        Me.FrontEtherPortLocalIP.TabIndex = 117
        Me.FrontEtherPortLocalIP.valrevexDisableBackColor = True
        Me.FrontEtherPortLocalIP.valrevexDisableText = True
        Me.FrontEtherPortLocalIP.valrevexDpName = "Front Ether Port IP to set"
        Me.FrontEtherPortLocalIP.valrevexGrpIndex = 2
        '
        'lblFrontEtherPortDNSServerIP
        '
        Me.lblFrontEtherPortDNSServerIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrontEtherPortDNSServerIP.Location = New System.Drawing.Point(8, 142)
        Me.lblFrontEtherPortDNSServerIP.Name = "lblFrontEtherPortDNSServerIP"
        Me.lblFrontEtherPortDNSServerIP.Size = New System.Drawing.Size(129, 21)
        Me.lblFrontEtherPortDNSServerIP.TabIndex = 122
        Me.lblFrontEtherPortDNSServerIP.Text = "DNS Server IP"
        Me.lblFrontEtherPortDNSServerIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrontEtherPortDNSServerIP.valrevexDpName = "Front Ether Port DNS Server IP"
        Me.lblFrontEtherPortDNSServerIP.valrevexGrpIndex = 2
        '
        'lblFrontEtherPortGatewayIP
        '
        Me.lblFrontEtherPortGatewayIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrontEtherPortGatewayIP.Location = New System.Drawing.Point(8, 118)
        Me.lblFrontEtherPortGatewayIP.Name = "lblFrontEtherPortGatewayIP"
        Me.lblFrontEtherPortGatewayIP.Size = New System.Drawing.Size(129, 21)
        Me.lblFrontEtherPortGatewayIP.TabIndex = 120
        Me.lblFrontEtherPortGatewayIP.Text = "Gateway IP"
        Me.lblFrontEtherPortGatewayIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrontEtherPortGatewayIP.valrevexDpName = "Front Ether Port Gateway IP"
        Me.lblFrontEtherPortGatewayIP.valrevexGrpIndex = 2
        '
        'lblFrontEtherPortSubnetMask
        '
        Me.lblFrontEtherPortSubnetMask.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrontEtherPortSubnetMask.Location = New System.Drawing.Point(8, 94)
        Me.lblFrontEtherPortSubnetMask.Name = "lblFrontEtherPortSubnetMask"
        Me.lblFrontEtherPortSubnetMask.Size = New System.Drawing.Size(129, 21)
        Me.lblFrontEtherPortSubnetMask.TabIndex = 118
        Me.lblFrontEtherPortSubnetMask.Text = "Subnet Mask"
        Me.lblFrontEtherPortSubnetMask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrontEtherPortSubnetMask.valrevexDpName = "Front Ether Port Subnet Mask"
        Me.lblFrontEtherPortSubnetMask.valrevexGrpIndex = 2
        '
        'lblFrontEtherPortLocalIP
        '
        Me.lblFrontEtherPortLocalIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrontEtherPortLocalIP.Location = New System.Drawing.Point(8, 70)
        Me.lblFrontEtherPortLocalIP.Name = "lblFrontEtherPortLocalIP"
        Me.lblFrontEtherPortLocalIP.Size = New System.Drawing.Size(129, 21)
        Me.lblFrontEtherPortLocalIP.TabIndex = 116
        Me.lblFrontEtherPortLocalIP.Text = "Local IP"
        Me.lblFrontEtherPortLocalIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrontEtherPortLocalIP.valrevexDpName = "Front Ether Port IP to set"
        Me.lblFrontEtherPortLocalIP.valrevexGrpIndex = 2
        '
        'lblFrontEtherPortMacAddress
        '
        Me.lblFrontEtherPortMacAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrontEtherPortMacAddress.Location = New System.Drawing.Point(8, 167)
        Me.lblFrontEtherPortMacAddress.Name = "lblFrontEtherPortMacAddress"
        Me.lblFrontEtherPortMacAddress.Size = New System.Drawing.Size(129, 21)
        Me.lblFrontEtherPortMacAddress.TabIndex = 124
        Me.lblFrontEtherPortMacAddress.Text = "MAC Address"
        Me.lblFrontEtherPortMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrontEtherPortMacAddress.valrevexDpName = "Front Ether Port Mac Address"
        Me.lblFrontEtherPortMacAddress.valrevexGrpIndex = 2
        '
        'FrontPortEnabled
        '
        Me.FrontPortEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.FrontPortEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FrontPortEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPortEnabled.ForeColor = System.Drawing.Color.Black
        Me.FrontPortEnabled.Location = New System.Drawing.Point(8, 22)
        Me.FrontPortEnabled.Name = "FrontPortEnabled"
        Me.FrontPortEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrontPortEnabled.Size = New System.Drawing.Size(141, 20)
        Me.FrontPortEnabled.TabIndex = 111
        Me.FrontPortEnabled.Text = "Port Enable / Status"
        Me.FrontPortEnabled.UseVisualStyleBackColor = False
        Me.FrontPortEnabled.valrevexDisableBackColor = False
        Me.FrontPortEnabled.valrevexDisableText = False
        Me.FrontPortEnabled.valrevexDpName = "Front Ether Port Enable"
        Me.FrontPortEnabled.valrevexGrpIndex = 2
        '
        'Firmware
        '
        Me.Firmware.BackColor = System.Drawing.SystemColors.Control
        Me.Firmware.Controls.Add(Me.grbHardwareID)
        Me.Firmware.Controls.Add(Me.grbFirmware)
        Me.Firmware.Location = New System.Drawing.Point(4, 23)
        Me.Firmware.Name = "Firmware"
        Me.Firmware.Padding = New System.Windows.Forms.Padding(3)
        Me.Firmware.Size = New System.Drawing.Size(565, 485)
        Me.Firmware.TabIndex = 4
        Me.Firmware.Text = "Firmware"
        '
        'grbHardwareID
        '
        Me.grbHardwareID.Controls.Add(Me.ValrevexTextBox6)
        Me.grbHardwareID.Enabled = False
        Me.grbHardwareID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbHardwareID.Location = New System.Drawing.Point(10, 342)
        Me.grbHardwareID.Name = "grbHardwareID"
        Me.grbHardwareID.Size = New System.Drawing.Size(262, 63)
        Me.grbHardwareID.TabIndex = 223
        Me.grbHardwareID.TabStop = False
        Me.grbHardwareID.Text = "Hardware ID"
        Me.grbHardwareID.Visible = False
        '
        'ValrevexTextBox6
        '
        Me.ValrevexTextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexTextBox6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexTextBox6.ForeColor = System.Drawing.Color.Black
        Me.ValrevexTextBox6.FormatToType = valrevexTextBox.FormatType.None
        Me.ValrevexTextBox6.Location = New System.Drawing.Point(23, 25)
        Me.ValrevexTextBox6.MaxLength = 15
        Me.ValrevexTextBox6.Name = "ValrevexTextBox6"
        Me.ValrevexTextBox6.Size = New System.Drawing.Size(214, 20)
        Me.ValrevexTextBox6.TabIndex = 224
        Me.ValrevexTextBox6.valrevexDisableText = False
        Me.ValrevexTextBox6.valrevexDpName = "Hardware ID"
        Me.ValrevexTextBox6.valrevexGrpIndex = 3
        '
        'grbFirmware
        '
        Me.grbFirmware.Controls.Add(Me.grbPackage2)
        Me.grbFirmware.Controls.Add(Me.grbPackage1)
        Me.grbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFirmware.Location = New System.Drawing.Point(10, 29)
        Me.grbFirmware.Name = "grbFirmware"
        Me.grbFirmware.Size = New System.Drawing.Size(543, 292)
        Me.grbFirmware.TabIndex = 200
        Me.grbFirmware.TabStop = False
        Me.grbFirmware.Text = " Firmware "
        '
        'grbPackage2
        '
        Me.grbPackage2.Controls.Add(Me.btnUpgrade2)
        Me.grbPackage2.Controls.Add(Me.PackageName2)
        Me.grbPackage2.Controls.Add(Me.lblPackageName2)
        Me.grbPackage2.Controls.Add(Me.Package2UnitMode)
        Me.grbPackage2.Controls.Add(Me.lblPackage2UnitMode)
        Me.grbPackage2.Controls.Add(Me.Reboot2)
        Me.grbPackage2.Controls.Add(Me.Package2Status)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Status)
        Me.grbPackage2.Controls.Add(Me.Package2CRC1)
        Me.grbPackage2.Controls.Add(Me.lblPackage2CRC)
        Me.grbPackage2.Controls.Add(Me.Package2Version)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Version)
        Me.grbPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage2.Location = New System.Drawing.Point(286, 32)
        Me.grbPackage2.Name = "grbPackage2"
        Me.grbPackage2.Size = New System.Drawing.Size(244, 178)
        Me.grbPackage2.TabIndex = 212
        Me.grbPackage2.TabStop = False
        Me.grbPackage2.Text = "Package 2"
        '
        'btnUpgrade2
        '
        Me.btnUpgrade2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnUpgrade2.Location = New System.Drawing.Point(178, 204)
        Me.btnUpgrade2.Name = "btnUpgrade2"
        Me.btnUpgrade2.Size = New System.Drawing.Size(60, 20)
        Me.btnUpgrade2.TabIndex = 231
        Me.btnUpgrade2.Text = "Browse..."
        '
        'PackageName2
        '
        Me.PackageName2.BackColor = System.Drawing.SystemColors.Window
        Me.PackageName2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackageName2.ForeColor = System.Drawing.Color.Black
        Me.PackageName2.FormatToType = valrevexTextBox.FormatType.None
        Me.PackageName2.Location = New System.Drawing.Point(8, 204)
        Me.PackageName2.MaxLength = 16
        Me.PackageName2.Name = "PackageName2"
        Me.PackageName2.Size = New System.Drawing.Size(165, 20)
        Me.PackageName2.TabIndex = 230
        Me.PackageName2.valrevexDisableText = False
        Me.PackageName2.valrevexDpName = "PackageNameDummy"
        Me.PackageName2.valrevexGrpIndex = 3
        '
        'lblPackageName2
        '
        Me.lblPackageName2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackageName2.Location = New System.Drawing.Point(8, 181)
        Me.lblPackageName2.Name = "lblPackageName2"
        Me.lblPackageName2.Size = New System.Drawing.Size(101, 21)
        Me.lblPackageName2.TabIndex = 229
        Me.lblPackageName2.Text = "Replace with:"
        Me.lblPackageName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackageName2.valrevexDpName = "PackageNameDummy"
        Me.lblPackageName2.valrevexGrpIndex = 3
        '
        'Package2UnitMode
        '
        Me.Package2UnitMode.BackColor = System.Drawing.SystemColors.Window
        Me.Package2UnitMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Package2UnitMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2UnitMode.ForeColor = System.Drawing.Color.Black
        Me.Package2UnitMode.FormatToType = valrevexComboBox.FormatType.None
        Me.Package2UnitMode.ItemHeight = 13
        Me.Package2UnitMode.Location = New System.Drawing.Point(99, 88)
        Me.Package2UnitMode.MaxDropDownItems = 15
        Me.Package2UnitMode.Name = "Package2UnitMode"
        Me.Package2UnitMode.Size = New System.Drawing.Size(132, 21)
        Me.Package2UnitMode.TabIndex = 220
        Me.Package2UnitMode.valrevexDisableText = False
        Me.Package2UnitMode.valrevexDpAdditionalValue = Nothing
        Me.Package2UnitMode.valrevexDpMax = 0
        Me.Package2UnitMode.valrevexDpMin = 0
        Me.Package2UnitMode.valrevexDpName = "Package2UnitMode"
        Me.Package2UnitMode.valrevexGrpIndex = 3
        '
        'lblPackage2UnitMode
        '
        Me.lblPackage2UnitMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2UnitMode.Location = New System.Drawing.Point(8, 88)
        Me.lblPackage2UnitMode.Name = "lblPackage2UnitMode"
        Me.lblPackage2UnitMode.Size = New System.Drawing.Size(132, 21)
        Me.lblPackage2UnitMode.TabIndex = 219
        Me.lblPackage2UnitMode.Text = "Unit Mode"
        Me.lblPackage2UnitMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2UnitMode.valrevexDpName = "Package2UnitMode"
        Me.lblPackage2UnitMode.valrevexGrpIndex = 3
        '
        'Reboot2
        '
        Me.Reboot2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot2.AutoEllipsis = True
        Me.Reboot2.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot2.ForeColor = System.Drawing.Color.Black
        Me.Reboot2.Location = New System.Drawing.Point(54, 132)
        Me.Reboot2.Name = "Reboot2"
        Me.Reboot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot2.Size = New System.Drawing.Size(146, 22)
        Me.Reboot2.TabIndex = 221
        Me.Reboot2.Text = "Reboot with this package"
        Me.Reboot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot2.UseVisualStyleBackColor = False
        Me.Reboot2.valrevexDisableBackColor = False
        Me.Reboot2.valrevexDisableText = True
        Me.Reboot2.valrevexDpName = "RebootPackage2"
        Me.Reboot2.valrevexGrpIndex = 3
        '
        'Package2Status
        '
        Me.Package2Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Status.ForeColor = System.Drawing.Color.Black
        Me.Package2Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Status.Location = New System.Drawing.Point(99, 65)
        Me.Package2Status.Name = "Package2Status"
        Me.Package2Status.Size = New System.Drawing.Size(132, 21)
        Me.Package2Status.TabIndex = 218
        Me.Package2Status.Text = "-"
        Me.Package2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Status.valrevexDisableBackColor = False
        Me.Package2Status.valrevexDisableText = False
        Me.Package2Status.valrevexDpName = "Package2Status"
        Me.Package2Status.valrevexGrpIndex = 3
        '
        'lblPackage2Status
        '
        Me.lblPackage2Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Status.Location = New System.Drawing.Point(8, 65)
        Me.lblPackage2Status.Name = "lblPackage2Status"
        Me.lblPackage2Status.Size = New System.Drawing.Size(132, 21)
        Me.lblPackage2Status.TabIndex = 217
        Me.lblPackage2Status.Text = "Status"
        Me.lblPackage2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Status.valrevexDpName = "Package2Status"
        Me.lblPackage2Status.valrevexGrpIndex = 3
        '
        'Package2CRC1
        '
        Me.Package2CRC1.BackColor = System.Drawing.SystemColors.Control
        Me.Package2CRC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2CRC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2CRC1.ForeColor = System.Drawing.Color.Black
        Me.Package2CRC1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package2CRC1.Location = New System.Drawing.Point(99, 43)
        Me.Package2CRC1.Name = "Package2CRC1"
        Me.Package2CRC1.Size = New System.Drawing.Size(132, 21)
        Me.Package2CRC1.TabIndex = 216
        Me.Package2CRC1.Text = "-"
        Me.Package2CRC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2CRC1.valrevexDisableBackColor = True
        Me.Package2CRC1.valrevexDisableText = True
        Me.Package2CRC1.valrevexDpName = "Package2CRC"
        Me.Package2CRC1.valrevexGrpIndex = 3
        '
        'lblPackage2CRC
        '
        Me.lblPackage2CRC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2CRC.Location = New System.Drawing.Point(7, 43)
        Me.lblPackage2CRC.Name = "lblPackage2CRC"
        Me.lblPackage2CRC.Size = New System.Drawing.Size(132, 21)
        Me.lblPackage2CRC.TabIndex = 215
        Me.lblPackage2CRC.Text = "Checksum"
        Me.lblPackage2CRC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2CRC.valrevexDpName = "Package2CRC"
        Me.lblPackage2CRC.valrevexGrpIndex = 3
        '
        'Package2Version
        '
        Me.Package2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package2Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Version.ForeColor = System.Drawing.Color.Black
        Me.Package2Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Version.Location = New System.Drawing.Point(99, 20)
        Me.Package2Version.Name = "Package2Version"
        Me.Package2Version.Size = New System.Drawing.Size(132, 21)
        Me.Package2Version.TabIndex = 214
        Me.Package2Version.Text = "-"
        Me.Package2Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Version.valrevexDisableBackColor = True
        Me.Package2Version.valrevexDisableText = True
        Me.Package2Version.valrevexDpName = "Package2Version"
        Me.Package2Version.valrevexGrpIndex = 3
        '
        'lblPackage2Version
        '
        Me.lblPackage2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage2Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage2Version.Name = "lblPackage2Version"
        Me.lblPackage2Version.Size = New System.Drawing.Size(132, 21)
        Me.lblPackage2Version.TabIndex = 213
        Me.lblPackage2Version.Text = "Version"
        Me.lblPackage2Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Version.valrevexDpName = "Package2Version"
        Me.lblPackage2Version.valrevexGrpIndex = 3
        '
        'grbPackage1
        '
        Me.grbPackage1.Controls.Add(Me.btnUpgrade1)
        Me.grbPackage1.Controls.Add(Me.PackageName1)
        Me.grbPackage1.Controls.Add(Me.lblPackageName1)
        Me.grbPackage1.Controls.Add(Me.Package1UnitMode)
        Me.grbPackage1.Controls.Add(Me.Reboot1)
        Me.grbPackage1.Controls.Add(Me.Package1Status)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Status)
        Me.grbPackage1.Controls.Add(Me.Package1CRC1)
        Me.grbPackage1.Controls.Add(Me.lblPackage1CRC)
        Me.grbPackage1.Controls.Add(Me.Package1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1UnitMode)
        Me.grbPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage1.Location = New System.Drawing.Point(15, 32)
        Me.grbPackage1.Name = "grbPackage1"
        Me.grbPackage1.Size = New System.Drawing.Size(244, 178)
        Me.grbPackage1.TabIndex = 201
        Me.grbPackage1.TabStop = False
        Me.grbPackage1.Text = "Package 1"
        '
        'btnUpgrade1
        '
        Me.btnUpgrade1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnUpgrade1.Location = New System.Drawing.Point(178, 204)
        Me.btnUpgrade1.Name = "btnUpgrade1"
        Me.btnUpgrade1.Size = New System.Drawing.Size(60, 20)
        Me.btnUpgrade1.TabIndex = 228
        Me.btnUpgrade1.Text = "Browse..."
        '
        'PackageName1
        '
        Me.PackageName1.BackColor = System.Drawing.SystemColors.Window
        Me.PackageName1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackageName1.ForeColor = System.Drawing.Color.Black
        Me.PackageName1.FormatToType = valrevexTextBox.FormatType.None
        Me.PackageName1.Location = New System.Drawing.Point(8, 204)
        Me.PackageName1.MaxLength = 16
        Me.PackageName1.Name = "PackageName1"
        Me.PackageName1.Size = New System.Drawing.Size(165, 20)
        Me.PackageName1.TabIndex = 227
    End Sub

End Class
