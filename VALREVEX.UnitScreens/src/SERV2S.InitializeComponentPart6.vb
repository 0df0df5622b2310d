Partial Public Class SERV2S
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'BlockMntTraffic
        '
        Me.BlockMntTraffic.valrevexEnableOnReset = False
        Me.BlockMntTraffic.valrevexGrpIndex = 1
        '
        'IngressConfigChangeCmd
        '
        Me.IngressConfigChangeCmd.AutoSize = True
        Me.IngressConfigChangeCmd.Enabled = False
        Me.IngressConfigChangeCmd.Location = New System.Drawing.Point(78, 236)
        Me.IngressConfigChangeCmd.Name = "IngressConfigChangeCmd"
        Me.IngressConfigChangeCmd.Size = New System.Drawing.Size(204, 18)
        Me.IngressConfigChangeCmd.TabIndex = 6
        Me.IngressConfigChangeCmd.Text = "Configuration change commands"
        Me.IngressConfigChangeCmd.UseVisualStyleBackColor = True
        Me.IngressConfigChangeCmd.valrevexAllowCheckedWhenDisabled = True
        Me.IngressConfigChangeCmd.valrevexDisableBackColor = False
        Me.IngressConfigChangeCmd.valrevexDisableText = False
        Me.IngressConfigChangeCmd.valrevexDpName = "Ingress Configuration Change Cmd"
        Me.IngressConfigChangeCmd.valrevexEnableOnReset = False
        Me.IngressConfigChangeCmd.valrevexGrpIndex = 1
        '
        'IngressAlarmNotifications
        '
        Me.IngressAlarmNotifications.AutoSize = True
        Me.IngressAlarmNotifications.Enabled = False
        Me.IngressAlarmNotifications.Location = New System.Drawing.Point(78, 212)
        Me.IngressAlarmNotifications.Name = "IngressAlarmNotifications"
        Me.IngressAlarmNotifications.Size = New System.Drawing.Size(125, 18)
        Me.IngressAlarmNotifications.TabIndex = 5
        Me.IngressAlarmNotifications.Text = "Alarm notifications"
        Me.IngressAlarmNotifications.UseVisualStyleBackColor = True
        Me.IngressAlarmNotifications.valrevexAllowCheckedWhenDisabled = True
        Me.IngressAlarmNotifications.valrevexDisableBackColor = False
        Me.IngressAlarmNotifications.valrevexDisableText = False
        Me.IngressAlarmNotifications.valrevexDpName = "Ingress Alarm Notifications"
        Me.IngressAlarmNotifications.valrevexEnableOnReset = False
        Me.IngressAlarmNotifications.valrevexGrpIndex = 1
        '
        'IngressReadRequest
        '
        Me.IngressReadRequest.AutoSize = True
        Me.IngressReadRequest.Enabled = False
        Me.IngressReadRequest.Location = New System.Drawing.Point(78, 188)
        Me.IngressReadRequest.Name = "IngressReadRequest"
        Me.IngressReadRequest.Size = New System.Drawing.Size(154, 18)
        Me.IngressReadRequest.TabIndex = 4
        Me.IngressReadRequest.Text = "Read/Discover requests"
        Me.IngressReadRequest.UseVisualStyleBackColor = True
        Me.IngressReadRequest.valrevexAllowCheckedWhenDisabled = True
        Me.IngressReadRequest.valrevexDisableBackColor = False
        Me.IngressReadRequest.valrevexDisableText = False
        Me.IngressReadRequest.valrevexDpName = "Ingress Read Requests"
        Me.IngressReadRequest.valrevexEnableOnReset = False
        Me.IngressReadRequest.valrevexGrpIndex = 1
        '
        'EgressConfigChangeCmd
        '
        Me.EgressConfigChangeCmd.AutoSize = True
        Me.EgressConfigChangeCmd.Enabled = False
        Me.EgressConfigChangeCmd.Location = New System.Drawing.Point(78, 132)
        Me.EgressConfigChangeCmd.Name = "EgressConfigChangeCmd"
        Me.EgressConfigChangeCmd.Size = New System.Drawing.Size(204, 18)
        Me.EgressConfigChangeCmd.TabIndex = 3
        Me.EgressConfigChangeCmd.Text = "Configuration change commands"
        Me.EgressConfigChangeCmd.UseVisualStyleBackColor = True
        Me.EgressConfigChangeCmd.valrevexAllowCheckedWhenDisabled = True
        Me.EgressConfigChangeCmd.valrevexDisableBackColor = False
        Me.EgressConfigChangeCmd.valrevexDisableText = False
        Me.EgressConfigChangeCmd.valrevexDpName = "Egress Configuration Change Cmd"
        Me.EgressConfigChangeCmd.valrevexEnableOnReset = False
        Me.EgressConfigChangeCmd.valrevexGrpIndex = 1
        '
        'EgressAlarmNotifications
        '
        Me.EgressAlarmNotifications.AutoSize = True
        Me.EgressAlarmNotifications.Enabled = False
        Me.EgressAlarmNotifications.Location = New System.Drawing.Point(78, 107)
        Me.EgressAlarmNotifications.Name = "EgressAlarmNotifications"
        Me.EgressAlarmNotifications.Size = New System.Drawing.Size(125, 18)
        Me.EgressAlarmNotifications.TabIndex = 2
        Me.EgressAlarmNotifications.Text = "Alarm notifications"
        Me.EgressAlarmNotifications.UseVisualStyleBackColor = True
        Me.EgressAlarmNotifications.valrevexAllowCheckedWhenDisabled = True
        Me.EgressAlarmNotifications.valrevexDisableBackColor = False
        Me.EgressAlarmNotifications.valrevexDisableText = False
        Me.EgressAlarmNotifications.valrevexDpName = "Egress Alarm Notifications"
        Me.EgressAlarmNotifications.valrevexEnableOnReset = False
        Me.EgressAlarmNotifications.valrevexGrpIndex = 1
        '
        'EgressReadRequest
        '
        Me.EgressReadRequest.AutoSize = True
        Me.EgressReadRequest.Enabled = False
        Me.EgressReadRequest.Location = New System.Drawing.Point(78, 83)
        Me.EgressReadRequest.Name = "EgressReadRequest"
        Me.EgressReadRequest.Size = New System.Drawing.Size(154, 18)
        Me.EgressReadRequest.TabIndex = 1
        Me.EgressReadRequest.Text = "Read/Discover requests"
        Me.EgressReadRequest.UseVisualStyleBackColor = True
        Me.EgressReadRequest.valrevexAllowCheckedWhenDisabled = True
        Me.EgressReadRequest.valrevexDisableBackColor = False
        Me.EgressReadRequest.valrevexDisableText = False
        Me.EgressReadRequest.valrevexDpName = "Egress Read Requests"
        Me.EgressReadRequest.valrevexEnableOnReset = False
        Me.EgressReadRequest.valrevexGrpIndex = 1
        '
        'NmsTiePort
        '
        Me.NmsTiePort.AutoSize = True
        Me.NmsTiePort.Location = New System.Drawing.Point(25, 31)
        Me.NmsTiePort.Name = "NmsTiePort"
        Me.NmsTiePort.Size = New System.Drawing.Size(138, 18)
        Me.NmsTiePort.TabIndex = 0
        Me.NmsTiePort.Text = "Enable NMS Tie Port"
        Me.NmsTiePort.UseVisualStyleBackColor = True
        Me.NmsTiePort.valrevexAllowCheckedWhenDisabled = False
        Me.NmsTiePort.valrevexDisableBackColor = False
        Me.NmsTiePort.valrevexDisableText = False
        Me.NmsTiePort.valrevexDpName = "Nms Tie Port"
        Me.NmsTiePort.valrevexGrpIndex = 1
        '
        'Firmware
        '
        Me.Firmware.BackColor = System.Drawing.SystemColors.Control
        Me.Firmware.Controls.Add(Me.grbOSImage)
        Me.Firmware.Controls.Add(Me.grbHardwareID)
        Me.Firmware.Controls.Add(Me.grbFirmware)
        Me.Firmware.Location = New System.Drawing.Point(4, 23)
        Me.Firmware.Name = "Firmware"
        Me.Firmware.Padding = New System.Windows.Forms.Padding(3)
        Me.Firmware.Size = New System.Drawing.Size(611, 496)
        Me.Firmware.TabIndex = 4
        Me.Firmware.Text = "Firmware"
        '
        'grbOSImage
        '
        Me.grbOSImage.Controls.Add(Me.InactiveOSImage)
        Me.grbOSImage.Controls.Add(Me.ActiveOSImage)
        Me.grbOSImage.Controls.Add(Me.lblOSImageInactive)
        Me.grbOSImage.Controls.Add(Me.lblOSImageActive)
        Me.grbOSImage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOSImage.Location = New System.Drawing.Point(10, 288)
        Me.grbOSImage.Name = "grbOSImage"
        Me.grbOSImage.Size = New System.Drawing.Size(543, 70)
        Me.grbOSImage.TabIndex = 224
        Me.grbOSImage.TabStop = False
        Me.grbOSImage.Text = "OS Image"
        '
        'InactiveOSImage
        '
        Me.InactiveOSImage.BackColor = System.Drawing.SystemColors.Control
        Me.InactiveOSImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InactiveOSImage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InactiveOSImage.ForeColor = System.Drawing.Color.Black
        Me.InactiveOSImage.FormatToType = valrevexLabel.FormatType.None
        Me.InactiveOSImage.Location = New System.Drawing.Point(395, 27)
        Me.InactiveOSImage.Name = "InactiveOSImage"
        Me.InactiveOSImage.Size = New System.Drawing.Size(122, 21)
        Me.InactiveOSImage.TabIndex = 5
        Me.InactiveOSImage.Text = "-"
        Me.InactiveOSImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InactiveOSImage.valrevexDisableBackColor = True
        Me.InactiveOSImage.valrevexDisableText = False
        Me.InactiveOSImage.valrevexDpName = "InactiveOSImage"
        Me.InactiveOSImage.valrevexGrpIndex = 3
        '
        'ActiveOSImage
        '
        Me.ActiveOSImage.BackColor = System.Drawing.SystemColors.Control
        Me.ActiveOSImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActiveOSImage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveOSImage.ForeColor = System.Drawing.Color.Black
        Me.ActiveOSImage.FormatToType = valrevexLabel.FormatType.None
        Me.ActiveOSImage.Location = New System.Drawing.Point(124, 27)
        Me.ActiveOSImage.Name = "ActiveOSImage"
        Me.ActiveOSImage.Size = New System.Drawing.Size(122, 21)
        Me.ActiveOSImage.TabIndex = 4
        Me.ActiveOSImage.Text = "-"
        Me.ActiveOSImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActiveOSImage.valrevexDisableBackColor = True
        Me.ActiveOSImage.valrevexDisableText = False
        Me.ActiveOSImage.valrevexDpName = "ActiveOSImage"
        Me.ActiveOSImage.valrevexGrpIndex = 3
        '
        'lblOSImageInactive
        '
        Me.lblOSImageInactive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOSImageInactive.Location = New System.Drawing.Point(293, 30)
        Me.lblOSImageInactive.Name = "lblOSImageInactive"
        Me.lblOSImageInactive.Size = New System.Drawing.Size(102, 13)
        Me.lblOSImageInactive.TabIndex = 3
        Me.lblOSImageInactive.Text = "Inactive Version"
        Me.lblOSImageInactive.valrevexDpName = "InactiveOSImage"
        Me.lblOSImageInactive.valrevexGrpIndex = 3
        '
        'lblOSImageActive
        '
        Me.lblOSImageActive.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOSImageActive.Location = New System.Drawing.Point(22, 30)
        Me.lblOSImageActive.Name = "lblOSImageActive"
        Me.lblOSImageActive.Size = New System.Drawing.Size(89, 13)
        Me.lblOSImageActive.TabIndex = 2
        Me.lblOSImageActive.Text = "Active Version"
        Me.lblOSImageActive.valrevexDpName = "ActiveOSImage"
        Me.lblOSImageActive.valrevexGrpIndex = 3
        '
        'grbHardwareID
        '
        Me.grbHardwareID.Controls.Add(Me.ValrevexTextBox6)
        Me.grbHardwareID.Enabled = False
        Me.grbHardwareID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbHardwareID.Location = New System.Drawing.Point(10, 376)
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
        Me.grbFirmware.Controls.Add(Me.UnitModeRO)
        Me.grbFirmware.Controls.Add(Me.Package1UnitMode)
        Me.grbFirmware.Controls.Add(Me.grbPackage2)
        Me.grbFirmware.Controls.Add(Me.grbPackage1)
        Me.grbFirmware.Controls.Add(Me.lblPackage1UnitMode)
        Me.grbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFirmware.Location = New System.Drawing.Point(10, 29)
        Me.grbFirmware.Name = "grbFirmware"
        Me.grbFirmware.Size = New System.Drawing.Size(543, 244)
        Me.grbFirmware.TabIndex = 200
        Me.grbFirmware.TabStop = False
        Me.grbFirmware.Text = " Firmware "
        '
        'UnitModeRO
        '
        Me.UnitModeRO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitModeRO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitModeRO.Location = New System.Drawing.Point(114, 199)
        Me.UnitModeRO.Name = "UnitModeRO"
        Me.UnitModeRO.Size = New System.Drawing.Size(132, 21)
        Me.UnitModeRO.TabIndex = 213
        Me.UnitModeRO.Text = "Legacy"
        Me.UnitModeRO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UnitModeRO.Visible = False
        '
        'Package1UnitMode
        '
        Me.Package1UnitMode.BackColor = System.Drawing.SystemColors.Window
        Me.Package1UnitMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Package1UnitMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1UnitMode.ForeColor = System.Drawing.Color.Black
        Me.Package1UnitMode.FormatToType = valrevexComboBox.FormatType.None
        Me.Package1UnitMode.ItemHeight = 13
        Me.Package1UnitMode.Location = New System.Drawing.Point(114, 199)
        Me.Package1UnitMode.MaxDropDownItems = 15
        Me.Package1UnitMode.Name = "Package1UnitMode"
        Me.Package1UnitMode.Size = New System.Drawing.Size(132, 21)
        Me.Package1UnitMode.TabIndex = 209
        Me.Package1UnitMode.ValuesToDiscard = Nothing
        Me.Package1UnitMode.ValuesToKeep = Nothing
        Me.Package1UnitMode.valrevexDisableText = False
        Me.Package1UnitMode.valrevexDpAdditionalValue = Nothing
        Me.Package1UnitMode.valrevexDpMax = 0
        Me.Package1UnitMode.valrevexDpMin = 0
        Me.Package1UnitMode.valrevexDpName = "UnitMode"
        Me.Package1UnitMode.valrevexGrpIndex = 1
        '
        'grbPackage2
        '
        Me.grbPackage2.Controls.Add(Me.Package2VersInt)
        Me.grbPackage2.Controls.Add(Me.btnUpgrade2)
        Me.grbPackage2.Controls.Add(Me.PackageName2)
        Me.grbPackage2.Controls.Add(Me.lblPackageName2)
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
        Me.grbPackage2.Size = New System.Drawing.Size(244, 146)
        Me.grbPackage2.TabIndex = 212
        Me.grbPackage2.TabStop = False
        Me.grbPackage2.Text = "Package 2"
        '
        'Package2VersInt
        '
        Me.Package2VersInt.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package2VersInt.BackColor = System.Drawing.SystemColors.Control
        Me.Package2VersInt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2VersInt.Enabled = False
        Me.Package2VersInt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2VersInt.ForeColor = System.Drawing.Color.Black
        Me.Package2VersInt.FormatToType = valrevexLabel.FormatType.None
        Me.Package2VersInt.Location = New System.Drawing.Point(228, 20)
        Me.Package2VersInt.Name = "Package2VersInt"
        Me.Package2VersInt.Size = New System.Drawing.Size(10, 21)
        Me.Package2VersInt.TabIndex = 232
        Me.Package2VersInt.Text = "-"
        Me.Package2VersInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2VersInt.valrevexDisableBackColor = True
        Me.Package2VersInt.valrevexDisableText = True
        Me.Package2VersInt.valrevexDpName = "Package2VersionInt"
        Me.Package2VersInt.valrevexGrpIndex = 3
        Me.Package2VersInt.Visible = False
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
        'Reboot2
        '
        Me.Reboot2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot2.AutoEllipsis = True
        Me.Reboot2.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot2.ForeColor = System.Drawing.Color.Black
        Me.Reboot2.Location = New System.Drawing.Point(54, 105)
        Me.Reboot2.Name = "Reboot2"
        Me.Reboot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot2.Size = New System.Drawing.Size(146, 22)
        Me.Reboot2.TabIndex = 221
        Me.Reboot2.Text = "Reboot with this package"
        Me.Reboot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot2.UseVisualStyleBackColor = False
        Me.Reboot2.valrevexAllowCheckedWhenDisabled = False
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
        Me.lblPackage2Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Status.Location = New System.Drawing.Point(7, 65)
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
        Me.grbPackage1.Controls.Add(Me.Package1VersInt)
        Me.grbPackage1.Controls.Add(Me.btnUpgrade1)
        Me.grbPackage1.Controls.Add(Me.PackageName1)
        Me.grbPackage1.Controls.Add(Me.lblPackageName1)
        Me.grbPackage1.Controls.Add(Me.Reboot1)
        Me.grbPackage1.Controls.Add(Me.Package1Status)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Status)
        Me.grbPackage1.Controls.Add(Me.Package1CRC1)
        Me.grbPackage1.Controls.Add(Me.lblPackage1CRC)
        Me.grbPackage1.Controls.Add(Me.Package1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Version)
        Me.grbPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage1.Location = New System.Drawing.Point(15, 32)
        Me.grbPackage1.Name = "grbPackage1"
        Me.grbPackage1.Size = New System.Drawing.Size(244, 146)
        Me.grbPackage1.TabIndex = 201
        Me.grbPackage1.TabStop = False
        Me.grbPackage1.Text = "Package 1"
        '
        'Package1VersInt
        '
        Me.Package1VersInt.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package1VersInt.BackColor = System.Drawing.SystemColors.Control
        Me.Package1VersInt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1VersInt.Enabled = False
        Me.Package1VersInt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1VersInt.ForeColor = System.Drawing.Color.Black
        Me.Package1VersInt.FormatToType = valrevexLabel.FormatType.None
        Me.Package1VersInt.Location = New System.Drawing.Point(228, 20)
        Me.Package1VersInt.Name = "Package1VersInt"
        Me.Package1VersInt.Size = New System.Drawing.Size(10, 21)
        Me.Package1VersInt.TabIndex = 229
        Me.Package1VersInt.Text = "-"
        Me.Package1VersInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1VersInt.valrevexDisableBackColor = True
        Me.Package1VersInt.valrevexDisableText = True
        Me.Package1VersInt.valrevexDpName = "Package1VersionInt"
        Me.Package1VersInt.valrevexGrpIndex = 3
        Me.Package1VersInt.Visible = False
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
        Me.PackageName1.Location = New System.Drawing.Point(8, 204)
        Me.PackageName1.MaxLength = 16
        Me.PackageName1.Name = "PackageName1"
        Me.PackageName1.Size = New System.Drawing.Size(165, 20)
        Me.PackageName1.TabIndex = 227
        Me.PackageName1.valrevexDisableText = False
        Me.PackageName1.valrevexDpName = "PackageNameDummy"
        Me.PackageName1.valrevexGrpIndex = 3
        '
        'lblPackageName1
        '
        Me.lblPackageName1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackageName1.Location = New System.Drawing.Point(8, 181)
        Me.lblPackageName1.Name = "lblPackageName1"
        Me.lblPackageName1.Size = New System.Drawing.Size(101, 21)
        Me.lblPackageName1.TabIndex = 226
        Me.lblPackageName1.Text = "Replace with:"
        Me.lblPackageName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackageName1.valrevexDpName = "PackageNameDummy"
        Me.lblPackageName1.valrevexGrpIndex = 3
        '
        'Reboot1
        '
        Me.Reboot1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot1.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot1.ForeColor = System.Drawing.Color.Black
        Me.Reboot1.Location = New System.Drawing.Point(56, 105)
        Me.Reboot1.Name = "Reboot1"
        Me.Reboot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot1.Size = New System.Drawing.Size(146, 22)
        Me.Reboot1.TabIndex = 210
        Me.Reboot1.Text = "Reboot with this package"
        Me.Reboot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot1.UseVisualStyleBackColor = False
        Me.Reboot1.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot1.valrevexDisableBackColor = False
        Me.Reboot1.valrevexDisableText = True
        Me.Reboot1.valrevexDpName = "RebootPackage1"
        Me.Reboot1.valrevexGrpIndex = 3
        '
        'Package1Status
        '
        Me.Package1Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Status.ForeColor = System.Drawing.Color.Black
        Me.Package1Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Status.Location = New System.Drawing.Point(99, 66)
        Me.Package1Status.Name = "Package1Status"
        Me.Package1Status.Size = New System.Drawing.Size(132, 21)
        Me.Package1Status.TabIndex = 207
        Me.Package1Status.Text = "-"
        Me.Package1Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Status.valrevexDisableBackColor = False
        Me.Package1Status.valrevexDisableText = False
        Me.Package1Status.valrevexDpName = "Package1Status"
        Me.Package1Status.valrevexGrpIndex = 3
        '
        'lblPackage1Status
        '
        Me.lblPackage1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Status.Location = New System.Drawing.Point(7, 66)
        Me.lblPackage1Status.Name = "lblPackage1Status"
        Me.lblPackage1Status.Size = New System.Drawing.Size(129, 21)
        Me.lblPackage1Status.TabIndex = 206
        Me.lblPackage1Status.Text = "Status"
        Me.lblPackage1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Status.valrevexDpName = "Package1Status"
        Me.lblPackage1Status.valrevexGrpIndex = 3
        '
        'Package1CRC1
        '
        Me.Package1CRC1.BackColor = System.Drawing.SystemColors.Control
        Me.Package1CRC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1CRC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1CRC1.ForeColor = System.Drawing.Color.Black
        Me.Package1CRC1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package1CRC1.Location = New System.Drawing.Point(99, 43)
        Me.Package1CRC1.Name = "Package1CRC1"
        Me.Package1CRC1.Size = New System.Drawing.Size(132, 21)
        Me.Package1CRC1.TabIndex = 205
        Me.Package1CRC1.Text = "-"
        Me.Package1CRC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1CRC1.valrevexDisableBackColor = True
        Me.Package1CRC1.valrevexDisableText = True
        Me.Package1CRC1.valrevexDpName = "Package1CRC"
        Me.Package1CRC1.valrevexGrpIndex = 3
        '
        'lblPackage1CRC
        '
        Me.lblPackage1CRC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1CRC.Location = New System.Drawing.Point(7, 43)
        Me.lblPackage1CRC.Name = "lblPackage1CRC"
        Me.lblPackage1CRC.Size = New System.Drawing.Size(129, 21)
        Me.lblPackage1CRC.TabIndex = 204
        Me.lblPackage1CRC.Text = "Checksum "
        Me.lblPackage1CRC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1CRC.valrevexDpName = "Package1CRC"
        Me.lblPackage1CRC.valrevexGrpIndex = 3
        '
        'Package1Version
        '
        Me.Package1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package1Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Version.ForeColor = System.Drawing.Color.Black
        Me.Package1Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Version.Location = New System.Drawing.Point(99, 20)
        Me.Package1Version.Name = "Package1Version"
        Me.Package1Version.Size = New System.Drawing.Size(132, 21)
        Me.Package1Version.TabIndex = 203
        Me.Package1Version.Text = "-"
        Me.Package1Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Version.valrevexDisableBackColor = True
        Me.Package1Version.valrevexDisableText = True
        Me.Package1Version.valrevexDpName = "Package1Version"
        Me.Package1Version.valrevexGrpIndex = 3
        '
        'lblPackage1Version
        '
        Me.lblPackage1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage1Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage1Version.Name = "lblPackage1Version"
        Me.lblPackage1Version.Size = New System.Drawing.Size(129, 21)
        Me.lblPackage1Version.TabIndex = 202
        Me.lblPackage1Version.Text = "Version"
        Me.lblPackage1Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Version.valrevexDpName = "Package1Version"
        Me.lblPackage1Version.valrevexGrpIndex = 3
        '
        'lblPackage1UnitMode
        '
        Me.lblPackage1UnitMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1UnitMode.Location = New System.Drawing.Point(12, 199)
        Me.lblPackage1UnitMode.Name = "lblPackage1UnitMode"
        Me.lblPackage1UnitMode.Size = New System.Drawing.Size(80, 21)
        Me.lblPackage1UnitMode.TabIndex = 208
        Me.lblPackage1UnitMode.Text = "Unit Mode"
        Me.lblPackage1UnitMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1UnitMode.valrevexDpName = "UnitMode"
        Me.lblPackage1UnitMode.valrevexGrpIndex = 1
        '
        'ReplaceFileDialog
        '
        Me.ReplaceFileDialog.AddExtension = False
        Me.ReplaceFileDialog.DefaultExt = "bin"
        Me.ReplaceFileDialog.FileName = "ReplaceFileDialog"
        Me.ReplaceFileDialog.Filter = "Unit Firmware (*.bin)|*.bin"
        '
        'SERV2S
        '
        Me.AutoSize = True
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "SERV2S"
        Me.Size = New System.Drawing.Size(622, 597)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabStatus.ResumeLayout(False)
        Me.grbDateTime.ResumeLayout(False)
        Me.grbDateTime.PerformLayout()
        Me.grbStatusServiceUnit.ResumeLayout(False)
        Me.grbStatusNode.ResumeLayout(False)
        Me.grbStatusNMS.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.NmsTab.ResumeLayout(False)
        Me.NmsTab.PerformLayout()
        Me.MntTab.ResumeLayout(False)
        Me.MntTab.PerformLayout()
        Me.TabSetup.ResumeLayout(False)
        Me.grbSecurityConfig.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        Me.grbLocation.PerformLayout()
        CType(Me.Building, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbInputContacts.ResumeLayout(False)
        Me.grbInputContacts.PerformLayout()
        Me.grbSetupOverhead.ResumeLayout(False)
        Me.grbLegacyOverheadSetup.ResumeLayout(False)
        Me.grbSetupNode.ResumeLayout(False)
        Me.grbSetupServiceUnit.ResumeLayout(False)
        Me.grbSetupServiceUnit.PerformLayout()
        CType(Me.MaxHops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NetworkSetup.ResumeLayout(False)
        Me.grbMasterCSSU.ResumeLayout(False)
        Me.grbTCPUDPPorts.ResumeLayout(False)
        Me.grbTCPUDPPorts.PerformLayout()
        Me.grbRearEthernetPort.ResumeLayout(False)
        Me.grbFrontEthernetPort.ResumeLayout(False)
        Me.NMSTie.ResumeLayout(False)
        Me.grbNMSTiePort.ResumeLayout(False)
        Me.grbNMSTiePort.PerformLayout()
        Me.Firmware.ResumeLayout(False)
        Me.grbOSImage.ResumeLayout(False)
        Me.grbHardwareID.ResumeLayout(False)
        Me.grbHardwareID.PerformLayout()
        Me.grbFirmware.ResumeLayout(False)
        Me.grbPackage2.ResumeLayout(False)
        Me.grbPackage2.PerformLayout()
        Me.grbPackage1.ResumeLayout(False)
        Me.grbPackage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
