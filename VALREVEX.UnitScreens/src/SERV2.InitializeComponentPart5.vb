Partial Class SERV2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'PackageName1
        '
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
        'Package1UnitMode
        '
        Me.Package1UnitMode.BackColor = System.Drawing.SystemColors.Window
        Me.Package1UnitMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Package1UnitMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1UnitMode.ForeColor = System.Drawing.Color.Black
        Me.Package1UnitMode.FormatToType = valrevexComboBox.FormatType.None
        Me.Package1UnitMode.ItemHeight = 13
        Me.Package1UnitMode.Location = New System.Drawing.Point(99, 90)
        Me.Package1UnitMode.MaxDropDownItems = 15
        Me.Package1UnitMode.Name = "Package1UnitMode"
        Me.Package1UnitMode.Size = New System.Drawing.Size(132, 21)
        Me.Package1UnitMode.TabIndex = 209
        Me.Package1UnitMode.valrevexDisableText = False
        Me.Package1UnitMode.valrevexDpAdditionalValue = Nothing
        Me.Package1UnitMode.valrevexDpMax = 0
        Me.Package1UnitMode.valrevexDpMin = 0
        Me.Package1UnitMode.valrevexDpName = "Package1UnitMode"
        Me.Package1UnitMode.valrevexGrpIndex = 3
        '
        'Reboot1
        '
        Me.Reboot1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot1.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot1.ForeColor = System.Drawing.Color.Black
        Me.Reboot1.Location = New System.Drawing.Point(56, 132)
        Me.Reboot1.Name = "Reboot1"
        Me.Reboot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot1.Size = New System.Drawing.Size(146, 22)
        Me.Reboot1.TabIndex = 210
        Me.Reboot1.Text = "Reboot with this package"
        Me.Reboot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot1.UseVisualStyleBackColor = False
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
        Me.lblPackage1Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Status.Location = New System.Drawing.Point(8, 66)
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
        Me.lblPackage1UnitMode.Location = New System.Drawing.Point(8, 90)
        Me.lblPackage1UnitMode.Name = "lblPackage1UnitMode"
        Me.lblPackage1UnitMode.Size = New System.Drawing.Size(129, 21)
        Me.lblPackage1UnitMode.TabIndex = 208
        Me.lblPackage1UnitMode.Text = "Unit Mode"
        Me.lblPackage1UnitMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1UnitMode.valrevexDpName = "Package1UnitMode"
        Me.lblPackage1UnitMode.valrevexGrpIndex = 3
        '
        'ReplaceFileDialog
        '
        Me.ReplaceFileDialog.AddExtension = False
        Me.ReplaceFileDialog.DefaultExt = "bin"
        Me.ReplaceFileDialog.FileName = "ReplaceFileDialog"
        Me.ReplaceFileDialog.Filter = "Unit Firmware (*.bin)|*.bin"
        '
        'SERV2
        '
        Me.AutoSize = True
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "SERV2"
        Me.Size = New System.Drawing.Size(576, 587)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabStatus.ResumeLayout(False)
        Me.grbStatusServiceUnit.ResumeLayout(False)
        Me.grbStatusNode.ResumeLayout(False)
        Me.grbStatusNMS.ResumeLayout(False)
        Me.TabSetup.ResumeLayout(False)
        Me.grbCraftInterfaceMode.ResumeLayout(False)
        Me.CraftInterfaceMode.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        Me.grbLocation.PerformLayout()
        CType(Me.Building, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbInputContacts.ResumeLayout(False)
        Me.grbInputContacts.PerformLayout()
        Me.grbSetupOverhead.ResumeLayout(False)
        Me.grbSetupNode.ResumeLayout(False)
        Me.grbSetupServiceUnit.ResumeLayout(False)
        Me.grbSetupServiceUnit.PerformLayout()
        CType(Me.MaxHops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NetworkSetup.ResumeLayout(False)
        Me.grbTCPUDPPorts.ResumeLayout(False)
        Me.grbTCPUDPPorts.PerformLayout()
        Me.grbRearEthernetPort.ResumeLayout(False)
        Me.grbFrontEthernetPort.ResumeLayout(False)
        Me.Firmware.ResumeLayout(False)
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
