Imports ValrevexControls
Partial Public Class _4WVF28

    Inherits UnitBaseControl
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.BootPackage2.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage2.ForeColor = System.Drawing.Color.Black
        Me.BootPackage2.Location = New System.Drawing.Point(36, 76)
        Me.BootPackage2.Name = "BootPackage2"
        Me.BootPackage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage2.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage2.TabIndex = 316
        Me.BootPackage2.Text = "Reboot with this package"
        Me.BootPackage2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage2.UseVisualStyleBackColor = False
        Me.BootPackage2.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage2.valrevexDisableBackColor = False
        Me.BootPackage2.valrevexDisableText = True
        Me.BootPackage2.valrevexDpName = "BootPackage2"
        Me.BootPackage2.valrevexGrpIndex = 1
        Me.BootPackage2.Visible = False
        '
        'Reboot2
        '
        Me.Reboot2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot2.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot2.ForeColor = System.Drawing.Color.Black
        Me.Reboot2.Location = New System.Drawing.Point(55, 76)
        Me.Reboot2.Name = "Reboot2"
        Me.Reboot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot2.Size = New System.Drawing.Size(106, 22)
        Me.Reboot2.TabIndex = 316
        Me.Reboot2.Text = "Reboot"
        Me.Reboot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot2.UseVisualStyleBackColor = False
        Me.Reboot2.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot2.valrevexDisableBackColor = False
        Me.Reboot2.valrevexDisableText = True
        Me.Reboot2.valrevexDpName = "Reboot"
        Me.Reboot2.valrevexGrpIndex = 1
        '
        'Package2Status
        '
        Me.Package2Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Status.ForeColor = System.Drawing.Color.Black
        Me.Package2Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Status.Location = New System.Drawing.Point(74, 43)
        Me.Package2Status.Name = "Package2Status"
        Me.Package2Status.Size = New System.Drawing.Size(132, 21)
        Me.Package2Status.TabIndex = 16
        Me.Package2Status.Text = "-"
        Me.Package2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Status.valrevexDisableBackColor = False
        Me.Package2Status.valrevexDisableText = True
        Me.Package2Status.valrevexDpName = "Package2Status"
        Me.Package2Status.valrevexGrpIndex = 1
        '
        'lblPackage2Status
        '
        Me.lblPackage2Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Status.Location = New System.Drawing.Point(8, 43)
        Me.lblPackage2Status.Name = "lblPackage2Status"
        Me.lblPackage2Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage2Status.TabIndex = 15
        Me.lblPackage2Status.Text = "Status"
        Me.lblPackage2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Status.valrevexDpName = "Package2Status"
        Me.lblPackage2Status.valrevexGrpIndex = 1
        '
        'Package2Version
        '
        Me.Package2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package2Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Version.ForeColor = System.Drawing.Color.Black
        Me.Package2Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Version.Location = New System.Drawing.Point(74, 20)
        Me.Package2Version.Name = "Package2Version"
        Me.Package2Version.Size = New System.Drawing.Size(132, 21)
        Me.Package2Version.TabIndex = 4
        Me.Package2Version.Text = "-"
        Me.Package2Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Version.valrevexDisableBackColor = True
        Me.Package2Version.valrevexDisableText = False
        Me.Package2Version.valrevexDpName = "Package2Version"
        Me.Package2Version.valrevexGrpIndex = 1
        '
        'lblPackage2Version
        '
        Me.lblPackage2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage2Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage2Version.Name = "lblPackage2Version"
        Me.lblPackage2Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage2Version.TabIndex = 3
        Me.lblPackage2Version.Text = "Version"
        Me.lblPackage2Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Version.valrevexDpName = "Package2Version"
        Me.lblPackage2Version.valrevexGrpIndex = 1
        '
        'grbPackage1
        '
        Me.grbPackage1.Controls.Add(Me.BootPackage1)
        Me.grbPackage1.Controls.Add(Me.Reboot1)
        Me.grbPackage1.Controls.Add(Me.Package1Status)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Status)
        Me.grbPackage1.Controls.Add(Me.Package1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Version)
        Me.grbPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage1.Location = New System.Drawing.Point(8, 32)
        Me.grbPackage1.Name = "grbPackage1"
        Me.grbPackage1.Size = New System.Drawing.Size(216, 111)
        Me.grbPackage1.TabIndex = 443
        Me.grbPackage1.TabStop = False
        Me.grbPackage1.Text = "Package 1"
        '
        'BootPackage1
        '
        Me.BootPackage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage1.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage1.ForeColor = System.Drawing.Color.Black
        Me.BootPackage1.Location = New System.Drawing.Point(36, 76)
        Me.BootPackage1.Name = "BootPackage1"
        Me.BootPackage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage1.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage1.TabIndex = 317
        Me.BootPackage1.Text = "Reboot with this package"
        Me.BootPackage1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage1.UseVisualStyleBackColor = False
        Me.BootPackage1.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage1.valrevexDisableBackColor = False
        Me.BootPackage1.valrevexDisableText = True
        Me.BootPackage1.valrevexDpName = "BootPackage1"
        Me.BootPackage1.valrevexGrpIndex = 1
        Me.BootPackage1.Visible = False
        '
        'Reboot1
        '
        Me.Reboot1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot1.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot1.ForeColor = System.Drawing.Color.Black
        Me.Reboot1.Location = New System.Drawing.Point(55, 76)
        Me.Reboot1.Name = "Reboot1"
        Me.Reboot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot1.Size = New System.Drawing.Size(106, 22)
        Me.Reboot1.TabIndex = 316
        Me.Reboot1.Text = "Reboot"
        Me.Reboot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot1.UseVisualStyleBackColor = False
        Me.Reboot1.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot1.valrevexDisableBackColor = False
        Me.Reboot1.valrevexDisableText = True
        Me.Reboot1.valrevexDpName = "Reboot"
        Me.Reboot1.valrevexGrpIndex = 1
        '
        'Package1Status
        '
        Me.Package1Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Status.ForeColor = System.Drawing.Color.Black
        Me.Package1Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Status.Location = New System.Drawing.Point(74, 43)
        Me.Package1Status.Name = "Package1Status"
        Me.Package1Status.Size = New System.Drawing.Size(132, 21)
        Me.Package1Status.TabIndex = 16
        Me.Package1Status.Text = "-"
        Me.Package1Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Status.valrevexDisableBackColor = False
        Me.Package1Status.valrevexDisableText = True
        Me.Package1Status.valrevexDpName = "Package1Status"
        Me.Package1Status.valrevexGrpIndex = 1
        '
        'lblPackage1Status
        '
        Me.lblPackage1Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Status.Location = New System.Drawing.Point(8, 43)
        Me.lblPackage1Status.Name = "lblPackage1Status"
        Me.lblPackage1Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage1Status.TabIndex = 15
        Me.lblPackage1Status.Text = "Status"
        Me.lblPackage1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Status.valrevexDpName = "Package1Status"
        Me.lblPackage1Status.valrevexGrpIndex = 1
        '
        'Package1Version
        '
        Me.Package1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package1Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Version.ForeColor = System.Drawing.Color.Black
        Me.Package1Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Version.Location = New System.Drawing.Point(74, 20)
        Me.Package1Version.Name = "Package1Version"
        Me.Package1Version.Size = New System.Drawing.Size(132, 21)
        Me.Package1Version.TabIndex = 4
        Me.Package1Version.Text = "-"
        Me.Package1Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Version.valrevexDisableBackColor = True
        Me.Package1Version.valrevexDisableText = False
        Me.Package1Version.valrevexDpName = "Package1Version"
        Me.Package1Version.valrevexGrpIndex = 1
        '
        'lblPackage1Version
        '
        Me.lblPackage1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage1Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage1Version.Name = "lblPackage1Version"
        Me.lblPackage1Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage1Version.TabIndex = 3
        Me.lblPackage1Version.Text = "Version"
        Me.lblPackage1Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Version.valrevexDpName = "Package1Version"
        Me.lblPackage1Version.valrevexGrpIndex = 1
        '
        '_4WVF28
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "_4WVF28"
        Me.Size = New System.Drawing.Size(496, 524)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSignalMonitor.ResumeLayout(False)
        Me.CommonPanel.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.PortsTabControl.ResumeLayout(False)
        Me.tabPort1.ResumeLayout(False)
        Me.grbChannelSetup1.ResumeLayout(False)
        Me.grbSignallingMonitor1.ResumeLayout(False)
        Me.grbTestSetup1.ResumeLayout(False)
        Me.grbSignalSetup1.ResumeLayout(False)
        Me.grbVFSetup1.ResumeLayout(False)
        CType(Me.RcvLevel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbCircuitAddress1.ResumeLayout(False)
        CType(Me.XmtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPort2.ResumeLayout(False)
        Me.grbCircuitAddress2.ResumeLayout(False)
        CType(Me.XmtAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbChannelSetup2.ResumeLayout(False)
        Me.grbVFSetup2.ResumeLayout(False)
        CType(Me.RcvLevel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTestSetup2.ResumeLayout(False)
        Me.grbSignallingMonitor2.ResumeLayout(False)
        Me.grbSignalSetup2.ResumeLayout(False)
        Me.tabPort3.ResumeLayout(False)
        Me.grbCircuitAddress3.ResumeLayout(False)
        CType(Me.XmtAddress3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpAddress3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbChannelSetup3.ResumeLayout(False)
        Me.grbVFSetup3.ResumeLayout(False)
        CType(Me.RcvLevel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTestSetup3.ResumeLayout(False)
        Me.grbSignallingMonitor3.ResumeLayout(False)
        Me.grbSignalSetup3.ResumeLayout(False)
        Me.tabPort4.ResumeLayout(False)
        Me.grbCircuitAddress4.ResumeLayout(False)
        CType(Me.XmtAddress4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpAddress4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbChannelSetup4.ResumeLayout(False)
        Me.grbVFSetup4.ResumeLayout(False)
        CType(Me.RcvLevel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTestSetup4.ResumeLayout(False)
        Me.grbSignallingMonitor4.ResumeLayout(False)
        Me.grbSignalSetup4.ResumeLayout(False)
        Me.tabFirmware.ResumeLayout(False)
        Me.grbFirmware.ResumeLayout(False)
        Me.grbPackage2.ResumeLayout(False)
        Me.grbPackage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
