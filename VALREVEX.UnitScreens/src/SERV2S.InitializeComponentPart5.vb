Partial Public Class SERV2S
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.PrimaryMasterRing.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.PrimaryMasterRing.ForeColor = System.Drawing.Color.Black
        Me.PrimaryMasterRing.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.PrimaryMasterRing.Location = New System.Drawing.Point(128, 39)
        Me.PrimaryMasterRing.Name = "PrimaryMasterRing"
        Me.PrimaryMasterRing.Size = New System.Drawing.Size(54, 21)
        Me.PrimaryMasterRing.TabIndex = 14
        Me.PrimaryMasterRing.Text = "-"
        Me.PrimaryMasterRing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrimaryMasterRing.valrevexDisableBackColor = False
        Me.PrimaryMasterRing.valrevexDisableText = False
        Me.PrimaryMasterRing.valrevexDpName = "Primary Master Ring"
        Me.PrimaryMasterRing.valrevexGrpIndex = 2
        '
        'lblSecondaryMaster
        '
        Me.lblSecondaryMaster.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.lblSecondaryMaster.Location = New System.Drawing.Point(8, 68)
        Me.lblSecondaryMaster.Name = "lblSecondaryMaster"
        Me.lblSecondaryMaster.Size = New System.Drawing.Size(114, 15)
        Me.lblSecondaryMaster.TabIndex = 13
        Me.lblSecondaryMaster.Text = "Secondary Master"
        Me.lblSecondaryMaster.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrimaryMaster
        '
        Me.lblPrimaryMaster.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.lblPrimaryMaster.Location = New System.Drawing.Point(8, 42)
        Me.lblPrimaryMaster.Name = "lblPrimaryMaster"
        Me.lblPrimaryMaster.Size = New System.Drawing.Size(88, 15)
        Me.lblPrimaryMaster.TabIndex = 12
        Me.lblPrimaryMaster.Text = "Primary Master"
        Me.lblPrimaryMaster.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNodeNumber
        '
        Me.lblNodeNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.lblNodeNumber.Location = New System.Drawing.Point(191, 17)
        Me.lblNodeNumber.Name = "lblNodeNumber"
        Me.lblNodeNumber.Size = New System.Drawing.Size(54, 13)
        Me.lblNodeNumber.TabIndex = 7
        Me.lblNodeNumber.Text = "Node #"
        Me.lblNodeNumber.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRingNumber
        '
        Me.lblRingNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.lblRingNumber.Location = New System.Drawing.Point(128, 17)
        Me.lblRingNumber.Name = "lblRingNumber"
        Me.lblRingNumber.Size = New System.Drawing.Size(54, 13)
        Me.lblRingNumber.TabIndex = 6
        Me.lblRingNumber.Text = "Ring #"
        Me.lblRingNumber.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'grbTCPUDPPorts
        '
        Me.grbTCPUDPPorts.Controls.Add(Me.NmsDataPort)
        Me.grbTCPUDPPorts.Controls.Add(Me.lblNMSDataTCPPort)
        Me.grbTCPUDPPorts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTCPUDPPorts.Location = New System.Drawing.Point(11, 248)
        Me.grbTCPUDPPorts.Name = "grbTCPUDPPorts"
        Me.grbTCPUDPPorts.Size = New System.Drawing.Size(270, 99)
        Me.grbTCPUDPPorts.TabIndex = 142
        Me.grbTCPUDPPorts.TabStop = False
        Me.grbTCPUDPPorts.Text = "Listening Port"
        '
        'NmsDataPort
        '
        Me.NmsDataPort.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.NmsDataPort.Location = New System.Drawing.Point(135, 30)
        Me.NmsDataPort.Name = "NmsDataPort"
        Me.NmsDataPort.ReadOnly = True
        Me.NmsDataPort.Size = New System.Drawing.Size(110, 21)
        Me.NmsDataPort.TabIndex = 147
        Me.NmsDataPort.Text = "8732"
        Me.NmsDataPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNMSDataTCPPort
        '
        Me.lblNMSDataTCPPort.AutoSize = True
        Me.lblNMSDataTCPPort.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblNMSDataTCPPort.Location = New System.Drawing.Point(8, 32)
        Me.lblNMSDataTCPPort.Name = "lblNMSDataTCPPort"
        Me.lblNMSDataTCPPort.Size = New System.Drawing.Size(96, 14)
        Me.lblNMSDataTCPPort.TabIndex = 145
        Me.lblNMSDataTCPPort.Text = "NMS Data (TCP)"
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
        Me.grbRearEthernetPort.Location = New System.Drawing.Point(302, 24)
        Me.grbRearEthernetPort.Name = "grbRearEthernetPort"
        Me.grbRearEthernetPort.Size = New System.Drawing.Size(270, 202)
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
        Me.RearEtherPortStatus.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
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
        Me.RearEtherPortDNSServerIPR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.RearEtherPortDNSServerIPR.Location = New System.Drawing.Point(135, 143)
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
        Me.RearEtherPortGatewayIPR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.RearEtherPortGatewayIPR.Location = New System.Drawing.Point(135, 119)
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
        Me.RearEtherPortMacAddress.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.RearEtherPortMacAddress.Location = New System.Drawing.Point(135, 168)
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
        Me.RearEtherPortSubnetMaskR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.RearEtherPortSubnetMaskR.Location = New System.Drawing.Point(135, 95)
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
        Me.RearEtherPortDHCP.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.RearEtherPortDHCP.ItemHeight = 13
        Me.RearEtherPortDHCP.Location = New System.Drawing.Point(135, 46)
        Me.RearEtherPortDHCP.MaxDropDownItems = 15
        Me.RearEtherPortDHCP.Name = "RearEtherPortDHCP"
        Me.RearEtherPortDHCP.Size = New System.Drawing.Size(110, 21)
        Me.RearEtherPortDHCP.TabIndex = 129
        Me.RearEtherPortDHCP.ValuesToDiscard = Nothing
        Me.RearEtherPortDHCP.ValuesToKeep = Nothing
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
        Me.RearEtherPortLocalIPR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.RearEtherPortLocalIPR.Location = New System.Drawing.Point(135, 71)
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
        Me.RearEtherPortDNSServerIP.Location = New System.Drawing.Point(135, 143)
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
        Me.RearEtherPortGatewayIP.Location = New System.Drawing.Point(135, 119)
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
        Me.RearEtherPortSubnetMask.Location = New System.Drawing.Point(135, 95)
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
        Me.RearEtherPortLocalIP.Location = New System.Drawing.Point(135, 71)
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
        Me.lblRearEtherPortDNSServerIP.Location = New System.Drawing.Point(8, 143)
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
        Me.lblRearEtherPortGatewayIP.Location = New System.Drawing.Point(8, 119)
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
        Me.lblRearEtherPortSubnetMask.Location = New System.Drawing.Point(8, 95)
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
        Me.lblRearEtherPortLocalIP.Location = New System.Drawing.Point(8, 71)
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
        Me.lblRearEtherPortMacAddress.Location = New System.Drawing.Point(8, 168)
        Me.lblRearEtherPortMacAddress.Name = "lblRearEtherPortMacAddress"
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
        Me.RearPortEnabled.valrevexAllowCheckedWhenDisabled = False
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
        Me.grbFrontEthernetPort.Size = New System.Drawing.Size(270, 202)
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
        Me.FrontEtherPortStatus.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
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
        Me.FrontEtherPortDNSServerIPR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FrontEtherPortDNSServerIPR.Location = New System.Drawing.Point(135, 143)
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
        Me.FrontEtherPortGatewayIPR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FrontEtherPortGatewayIPR.Location = New System.Drawing.Point(135, 119)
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
        Me.FrontEtherPortSubnetMaskR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FrontEtherPortSubnetMaskR.Location = New System.Drawing.Point(135, 95)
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
        Me.FrontEtherPortLocalIPR.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FrontEtherPortLocalIPR.Location = New System.Drawing.Point(135, 71)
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
        Me.FrontEtherPortMacAddress.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.FrontEtherPortMacAddress.Location = New System.Drawing.Point(135, 168)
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
        Me.DhcpFrontPort.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.DhcpFrontPort.ItemHeight = 13
        Me.DhcpFrontPort.Location = New System.Drawing.Point(135, 46)
        Me.DhcpFrontPort.MaxDropDownItems = 15
        Me.DhcpFrontPort.Name = "DhcpFrontPort"
        Me.DhcpFrontPort.Size = New System.Drawing.Size(110, 21)
        Me.DhcpFrontPort.TabIndex = 113
        Me.DhcpFrontPort.ValuesToDiscard = Nothing
        Me.DhcpFrontPort.ValuesToKeep = Nothing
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
        Me.FrontEtherPortDNSServerIP.Location = New System.Drawing.Point(135, 143)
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
        Me.FrontEtherPortGatewayIP.Location = New System.Drawing.Point(135, 119)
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
        Me.FrontEtherPortSubnetMask.Location = New System.Drawing.Point(135, 95)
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
        Me.FrontEtherPortLocalIP.Location = New System.Drawing.Point(135, 71)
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
        Me.lblFrontEtherPortDNSServerIP.Location = New System.Drawing.Point(8, 143)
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
        Me.lblFrontEtherPortGatewayIP.Location = New System.Drawing.Point(8, 119)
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
        Me.lblFrontEtherPortSubnetMask.Location = New System.Drawing.Point(8, 95)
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
        Me.lblFrontEtherPortLocalIP.Location = New System.Drawing.Point(8, 71)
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
        Me.lblFrontEtherPortMacAddress.Location = New System.Drawing.Point(8, 168)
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
        Me.FrontPortEnabled.valrevexAllowCheckedWhenDisabled = False
        Me.FrontPortEnabled.valrevexDisableBackColor = False
        Me.FrontPortEnabled.valrevexDisableText = False
        Me.FrontPortEnabled.valrevexDpName = "Front Ether Port Enable"
        Me.FrontPortEnabled.valrevexGrpIndex = 2
        '
        'NMSTie
        '
        Me.NMSTie.BackColor = System.Drawing.SystemColors.Control
        Me.NMSTie.Controls.Add(Me.grbNMSTiePort)
        Me.NMSTie.Location = New System.Drawing.Point(4, 23)
        Me.NMSTie.Name = "NMSTie"
        Me.NMSTie.Padding = New System.Windows.Forms.Padding(3)
        Me.NMSTie.Size = New System.Drawing.Size(611, 496)
        Me.NMSTie.TabIndex = 5
        Me.NMSTie.Text = "NMS Tie"
        '
        'grbNMSTiePort
        '
        Me.grbNMSTiePort.Controls.Add(Me.BlockIngressLabel)
        Me.grbNMSTiePort.Controls.Add(Me.BlockEgressLabel)
        Me.grbNMSTiePort.Controls.Add(Me.BlockMntTraffic)
        Me.grbNMSTiePort.Controls.Add(Me.IngressConfigChangeCmd)
        Me.grbNMSTiePort.Controls.Add(Me.IngressAlarmNotifications)
        Me.grbNMSTiePort.Controls.Add(Me.IngressReadRequest)
        Me.grbNMSTiePort.Controls.Add(Me.EgressConfigChangeCmd)
        Me.grbNMSTiePort.Controls.Add(Me.EgressAlarmNotifications)
        Me.grbNMSTiePort.Controls.Add(Me.EgressReadRequest)
        Me.grbNMSTiePort.Controls.Add(Me.NmsTiePort)
        Me.grbNMSTiePort.Location = New System.Drawing.Point(19, 26)
        Me.grbNMSTiePort.Name = "grbNMSTiePort"
        Me.grbNMSTiePort.Size = New System.Drawing.Size(571, 321)
        Me.grbNMSTiePort.TabIndex = 0
        Me.grbNMSTiePort.TabStop = False
        Me.grbNMSTiePort.Text = "NMS Tie Port"
        '
        'BlockIngressLabel
        '
        Me.BlockIngressLabel.AutoSize = True
        Me.BlockIngressLabel.Enabled = False
        Me.BlockIngressLabel.Location = New System.Drawing.Point(50, 171)
        Me.BlockIngressLabel.Name = "BlockIngressLabel"
        Me.BlockIngressLabel.Size = New System.Drawing.Size(95, 14)
        Me.BlockIngressLabel.TabIndex = 9
        Me.BlockIngressLabel.Text = "Block ingress of:"
        '
        'BlockEgressLabel
        '
        Me.BlockEgressLabel.AutoSize = True
        Me.BlockEgressLabel.Enabled = False
        Me.BlockEgressLabel.Location = New System.Drawing.Point(50, 66)
        Me.BlockEgressLabel.Name = "BlockEgressLabel"
        Me.BlockEgressLabel.Size = New System.Drawing.Size(93, 14)
        Me.BlockEgressLabel.TabIndex = 8
        Me.BlockEgressLabel.Text = "Block egress of:"
        '
        'BlockMntTraffic
        '
        Me.BlockMntTraffic.AutoSize = True
        Me.BlockMntTraffic.Enabled = False
        Me.BlockMntTraffic.Location = New System.Drawing.Point(53, 279)
        Me.BlockMntTraffic.Name = "BlockMntTraffic"
        Me.BlockMntTraffic.Size = New System.Drawing.Size(209, 18)
        Me.BlockMntTraffic.TabIndex = 7
        Me.BlockMntTraffic.Text = "Block security maintenance traffic"
        Me.BlockMntTraffic.UseVisualStyleBackColor = True
        Me.BlockMntTraffic.valrevexAllowCheckedWhenDisabled = False
        Me.BlockMntTraffic.valrevexDisableBackColor = False
        Me.BlockMntTraffic.valrevexDisableText = False
        Me.BlockMntTraffic.valrevexDpName = "Block Security Maintenance Traffic"
    End Sub

End Class
