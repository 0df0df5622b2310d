Partial Class Stm16
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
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
        Me.lblPackage1Version.valrevexGrpIndex = 11
        '
        'lblPackage1CRC2
        '
        Me.lblPackage1CRC2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1CRC2.Location = New System.Drawing.Point(7, 66)
        Me.lblPackage1CRC2.Name = "lblPackage1CRC2"
        Me.lblPackage1CRC2.Size = New System.Drawing.Size(145, 21)
        Me.lblPackage1CRC2.TabIndex = 9
        Me.lblPackage1CRC2.Text = "Checksum XILINX#1"
        Me.lblPackage1CRC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1CRC2.valrevexDpArrayIndex = 1
        Me.lblPackage1CRC2.valrevexDpName = "Package1CRC"
        Me.lblPackage1CRC2.valrevexGrpIndex = 11
        '
        'TabConfig
        '
        Me.TabConfig.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabConfig.Controls.Add(Me.BackupTabs)
        Me.TabConfig.Location = New System.Drawing.Point(4, 22)
        Me.TabConfig.Name = "TabConfig"
        Me.TabConfig.Size = New System.Drawing.Size(634, 534)
        Me.TabConfig.TabIndex = 8
        Me.TabConfig.Text = "Config"
        Me.TabConfig.UseVisualStyleBackColor = True
        '
        'BackupTabs
        '
        Me.BackupTabs.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.BackupTabs.Controls.Add(Me.tabVC4Backup)
        Me.BackupTabs.Controls.Add(Me.TabTsiBackup)
        Me.BackupTabs.Controls.Add(Me.TabTifportBackup)
        Me.BackupTabs.Location = New System.Drawing.Point(0, 0)
        Me.BackupTabs.Multiline = True
        Me.BackupTabs.Name = "BackupTabs"
        Me.BackupTabs.SelectedIndex = 0
        Me.BackupTabs.Size = New System.Drawing.Size(600, 534)
        Me.BackupTabs.TabIndex = 0
        '
        'tabVC4Backup
        '
        Me.tabVC4Backup.BackColor = System.Drawing.Color.Thistle
        Me.tabVC4Backup.Controls.Add(Me.VC4BackupTabControl)
        Me.tabVC4Backup.Location = New System.Drawing.Point(4, 4)
        Me.tabVC4Backup.Name = "tabVC4Backup"
        Me.tabVC4Backup.Size = New System.Drawing.Size(592, 507)
        Me.tabVC4Backup.TabIndex = 0
        Me.tabVC4Backup.Text = "VC-4"
        Me.tabVC4Backup.UseVisualStyleBackColor = True
        '
        'VC4BackupTabControl
        '
        Me.VC4BackupTabControl.Controls.Add(Me.StsBackupTab1)
        Me.VC4BackupTabControl.Controls.Add(Me.StsBackupTab2)
        Me.VC4BackupTabControl.Controls.Add(Me.StsBackupTab3)
        Me.VC4BackupTabControl.Controls.Add(Me.StsBackupTab4)
        Me.VC4BackupTabControl.Location = New System.Drawing.Point(24, 4)
        Me.VC4BackupTabControl.Name = "VC4BackupTabControl"
        Me.VC4BackupTabControl.SelectedIndex = 0
        Me.VC4BackupTabControl.Size = New System.Drawing.Size(361, 492)
        Me.VC4BackupTabControl.TabIndex = 2
        '
        'StsBackupTab1
        '
        Me.StsBackupTab1.Controls.Add(Me.Vc4BckpContainer1)
        Me.StsBackupTab1.Location = New System.Drawing.Point(4, 23)
        Me.StsBackupTab1.Name = "StsBackupTab1"
        Me.StsBackupTab1.Size = New System.Drawing.Size(353, 465)
        Me.StsBackupTab1.TabIndex = 0
        Me.StsBackupTab1.Text = "AUG-4 # 1"
        Me.StsBackupTab1.UseVisualStyleBackColor = True
        '
        'Vc4BckpContainer1
        '
        Me.Vc4BckpContainer1.Location = New System.Drawing.Point(2, 2)
        Me.Vc4BckpContainer1.Name = "Vc4BckpContainer1"
        Me.Vc4BckpContainer1.Size = New System.Drawing.Size(348, 462)
        Me.Vc4BckpContainer1.TabIndex = 0
        Me.Vc4BckpContainer1.valrevexTug3IsBulk = False
        Me.Vc4BckpContainer1.valrevexTug3TypeDpName = "Tug3Type1"
        Me.Vc4BckpContainer1.valrevexVc4Type2To4DpName = "Vc4Type2to4"
        '
        'StsBackupTab2
        '
        Me.StsBackupTab2.Controls.Add(Me.Vc4BckpContainer2)
        Me.StsBackupTab2.Location = New System.Drawing.Point(4, 23)
        Me.StsBackupTab2.Name = "StsBackupTab2"
        Me.StsBackupTab2.Size = New System.Drawing.Size(353, 465)
        Me.StsBackupTab2.TabIndex = 1
        Me.StsBackupTab2.Text = "AUG-4 # 2"
        Me.StsBackupTab2.UseVisualStyleBackColor = True
        Me.StsBackupTab2.Visible = False
        '
        'Vc4BckpContainer2
        '
        Me.Vc4BckpContainer2.Location = New System.Drawing.Point(2, 2)
        Me.Vc4BckpContainer2.Name = "Vc4BckpContainer2"
        Me.Vc4BckpContainer2.Size = New System.Drawing.Size(348, 462)
        Me.Vc4BckpContainer2.TabIndex = 0
        Me.Vc4BckpContainer2.valrevexAugTabIndex = 1
        Me.Vc4BckpContainer2.valrevexTug3IsBulk = True
        Me.Vc4BckpContainer2.valrevexTug3TypeDpName = "Tug3Type13to48"
        Me.Vc4BckpContainer2.valrevexVc4Type2To4DpName = "Vc4Type6to8"
        '
        'StsBackupTab3
        '
        Me.StsBackupTab3.Controls.Add(Me.Vc4BckpContainer3)
        Me.StsBackupTab3.Location = New System.Drawing.Point(4, 23)
        Me.StsBackupTab3.Name = "StsBackupTab3"
        Me.StsBackupTab3.Size = New System.Drawing.Size(353, 465)
        Me.StsBackupTab3.TabIndex = 2
        Me.StsBackupTab3.Text = "AUG-4 # 3"
        Me.StsBackupTab3.UseVisualStyleBackColor = True
        Me.StsBackupTab3.Visible = False
        '
        'Vc4BckpContainer3
        '
        Me.Vc4BckpContainer3.Location = New System.Drawing.Point(2, 2)
        Me.Vc4BckpContainer3.Name = "Vc4BckpContainer3"
        Me.Vc4BckpContainer3.Size = New System.Drawing.Size(348, 462)
        Me.Vc4BckpContainer3.TabIndex = 0
        Me.Vc4BckpContainer3.valrevexAugTabIndex = 2
        Me.Vc4BckpContainer3.valrevexTug3IsBulk = True
        Me.Vc4BckpContainer3.valrevexTug3TypeDpName = "Tug3Type13to48"
        Me.Vc4BckpContainer3.valrevexVc4Type2To4DpName = "Vc4Type10to12"
        '
        'StsBackupTab4
        '
        Me.StsBackupTab4.Controls.Add(Me.Vc4BckpContainer4)
        Me.StsBackupTab4.Location = New System.Drawing.Point(4, 23)
        Me.StsBackupTab4.Name = "StsBackupTab4"
        Me.StsBackupTab4.Size = New System.Drawing.Size(353, 465)
        Me.StsBackupTab4.TabIndex = 3
        Me.StsBackupTab4.Text = "AUG-4 # 4"
        Me.StsBackupTab4.UseVisualStyleBackColor = True
        Me.StsBackupTab4.Visible = False
        '
        'Vc4BckpContainer4
        '
        Me.Vc4BckpContainer4.Location = New System.Drawing.Point(2, 2)
        Me.Vc4BckpContainer4.Name = "Vc4BckpContainer4"
        Me.Vc4BckpContainer4.Size = New System.Drawing.Size(348, 462)
        Me.Vc4BckpContainer4.TabIndex = 0
        Me.Vc4BckpContainer4.valrevexAugTabIndex = 3
        Me.Vc4BckpContainer4.valrevexTug3IsBulk = True
        Me.Vc4BckpContainer4.valrevexTug3TypeDpName = "Tug3Type13to48"
        Me.Vc4BckpContainer4.valrevexVc4Type2To4DpName = "Vc4Type14to16"
        '
        'TabTsiBackup
        '
        Me.TabTsiBackup.BackColor = System.Drawing.Color.Thistle
        Me.TabTsiBackup.Controls.Add(Me.TsiBackup)
        Me.TabTsiBackup.Controls.Add(Me.Label1)
        Me.TabTsiBackup.Controls.Add(Me.Label5)
        Me.TabTsiBackup.Controls.Add(Me.Label6)
        Me.TabTsiBackup.Controls.Add(Me.Label7)
        Me.TabTsiBackup.Controls.Add(Me.Label8)
        Me.TabTsiBackup.Controls.Add(Me.Label9)
        Me.TabTsiBackup.Location = New System.Drawing.Point(4, 4)
        Me.TabTsiBackup.Name = "TabTsiBackup"
        Me.TabTsiBackup.Size = New System.Drawing.Size(592, 507)
        Me.TabTsiBackup.TabIndex = 1
        Me.TabTsiBackup.Text = "Cross-Connect"
        Me.TabTsiBackup.UseVisualStyleBackColor = True
        '
        'TsiBackup
        '
        Me.TsiBackup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TsiBackup.Location = New System.Drawing.Point(19, 43)
        Me.TsiBackup.Name = "TsiBackup"
        Me.TsiBackup.Size = New System.Drawing.Size(538, 379)
        Me.TsiBackup.TabIndex = 173
        Me.TsiBackup.valrevexCbwModeGrpIndex = 9
        Me.TsiBackup.valrevexConfigTab = Global.VALREVEX.valrevexTuPortStm16.ConfigTabs.tabTU
        Me.TsiBackup.valrevexSlotGrpIndex = 8
        Me.TsiBackup.valrevexTuPortGrpIndex = 9
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 11)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "Port-X"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(458, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 11)
        Me.Label5.TabIndex = 172
        Me.Label5.Text = "CBW-E"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(362, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 11)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "CBW-D"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(268, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 11)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = "CBW-C"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(173, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 11)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "CBW-B"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(78, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 11)
        Me.Label9.TabIndex = 168
        Me.Label9.Text = "CBW-A"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabTifportBackup
        '
        Me.TabTifportBackup.BackColor = System.Drawing.Color.Thistle
        Me.TabTifportBackup.Controls.Add(Me.grpTIFportBackup)
        Me.TabTifportBackup.Location = New System.Drawing.Point(4, 4)
        Me.TabTifportBackup.Name = "TabTifportBackup"
        Me.TabTifportBackup.Size = New System.Drawing.Size(592, 507)
        Me.TabTifportBackup.TabIndex = 2
        Me.TabTifportBackup.Text = "TIFports"
        Me.TabTifportBackup.UseVisualStyleBackColor = True
        '
        'grpTIFportBackup
        '
        Me.grpTIFportBackup.Controls.Add(Me.TuTifportRateB3)
        Me.grpTIFportBackup.Controls.Add(Me.TuTifportRateB2)
        Me.grpTIFportBackup.Controls.Add(Me.TuTifportRateB1)
        Me.grpTIFportBackup.Controls.Add(Me.TIFportBackup)
        Me.grpTIFportBackup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTIFportBackup.Location = New System.Drawing.Point(74, 44)
        Me.grpTIFportBackup.Name = "grpTIFportBackup"
        Me.grpTIFportBackup.Size = New System.Drawing.Size(472, 339)
        Me.grpTIFportBackup.TabIndex = 176
        Me.grpTIFportBackup.TabStop = False
        Me.grpTIFportBackup.Text = "TIFport Assignments"
        '
        'TuTifportRateB3
        '
        Me.TuTifportRateB3.BackColor = System.Drawing.SystemColors.Window
        Me.TuTifportRateB3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TuTifportRateB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TuTifportRateB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifportRateB3.ForeColor = System.Drawing.Color.Black
        Me.TuTifportRateB3.FormatToType = valrevexComboBox.FormatType.None
        Me.TuTifportRateB3.ItemHeight = 13
        Me.TuTifportRateB3.Location = New System.Drawing.Point(133, 203)
        Me.TuTifportRateB3.Name = "TuTifportRateB3"
        Me.TuTifportRateB3.Size = New System.Drawing.Size(59, 21)
        Me.TuTifportRateB3.TabIndex = 49
        Me.TuTifportRateB3.valrevexDisableText = False
        Me.TuTifportRateB3.valrevexDpAdditionalValue = Nothing
        Me.TuTifportRateB3.valrevexDpArrayIndex = 2
        Me.TuTifportRateB3.valrevexDpMax = CType(0, Long)
        Me.TuTifportRateB3.valrevexDpMin = CType(0, Long)
        Me.TuTifportRateB3.valrevexDpName = "TuTifportRate"
        Me.TuTifportRateB3.valrevexGrpIndex = 2
        '
        'TuTifportRateB2
        '
        Me.TuTifportRateB2.BackColor = System.Drawing.SystemColors.Window
        Me.TuTifportRateB2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TuTifportRateB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TuTifportRateB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifportRateB2.ForeColor = System.Drawing.Color.Black
        Me.TuTifportRateB2.FormatToType = valrevexComboBox.FormatType.None
        Me.TuTifportRateB2.ItemHeight = 13
        Me.TuTifportRateB2.Location = New System.Drawing.Point(133, 177)
        Me.TuTifportRateB2.Name = "TuTifportRateB2"
        Me.TuTifportRateB2.Size = New System.Drawing.Size(59, 21)
        Me.TuTifportRateB2.TabIndex = 48
        Me.TuTifportRateB2.valrevexDisableText = False
        Me.TuTifportRateB2.valrevexDpAdditionalValue = Nothing
        Me.TuTifportRateB2.valrevexDpArrayIndex = 1
        Me.TuTifportRateB2.valrevexDpMax = CType(0, Long)
        Me.TuTifportRateB2.valrevexDpMin = CType(0, Long)
        Me.TuTifportRateB2.valrevexDpName = "TuTifportRate"
        Me.TuTifportRateB2.valrevexGrpIndex = 2
        '
        'TuTifportRateB1
        '
        Me.TuTifportRateB1.BackColor = System.Drawing.SystemColors.Window
        Me.TuTifportRateB1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TuTifportRateB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TuTifportRateB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifportRateB1.ForeColor = System.Drawing.Color.Black
        Me.TuTifportRateB1.FormatToType = valrevexComboBox.FormatType.None
        Me.TuTifportRateB1.ItemHeight = 13
        Me.TuTifportRateB1.Location = New System.Drawing.Point(133, 151)
        Me.TuTifportRateB1.Name = "TuTifportRateB1"
        Me.TuTifportRateB1.Size = New System.Drawing.Size(59, 21)
        Me.TuTifportRateB1.TabIndex = 47
        Me.TuTifportRateB1.valrevexDisableText = False
        Me.TuTifportRateB1.valrevexDpAdditionalValue = Nothing
        Me.TuTifportRateB1.valrevexDpMax = CType(0, Long)
        Me.TuTifportRateB1.valrevexDpMin = CType(0, Long)
        Me.TuTifportRateB1.valrevexDpName = "TuTifportRate"
        Me.TuTifportRateB1.valrevexGrpIndex = 2
        '
        'TIFportBackup
        '
        Me.TIFportBackup.Location = New System.Drawing.Point(56, 42)
        Me.TIFportBackup.Name = "TIFportBackup"
        Me.TIFportBackup.Size = New System.Drawing.Size(360, 255)
        Me.TIFportBackup.TabIndex = 2
        Me.TIFportBackup.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.tabTU
        Me.TIFportBackup.valrevexDpName = "TuAssign"
        Me.TIFportBackup.valrevexGrpIndex = 8
        Me.TIFportBackup.valrevexShowNmsTu = False
        Me.TIFportBackup.valrevexTifHeader = " Unassigned Port-X TU-1s"
        Me.TIFportBackup.valrevexTifPortMode = 7
        Me.TIFportBackup.valrevexUnitType = valrevexTIFport.UnitType.STM16
        Me.TIFportBackup.vciuseInitDp = True
        '
        'BootPackage1
        '
        Me.BootPackage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage1.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage1.ForeColor = System.Drawing.Color.Black
        Me.BootPackage1.Location = New System.Drawing.Point(90, 152)
        Me.BootPackage1.Name = "BootPackage1"
        Me.BootPackage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage1.Size = New System.Drawing.Size(106, 22)
        Me.BootPackage1.TabIndex = 319
        Me.BootPackage1.Text = "Use this package"
        Me.BootPackage1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage1.UseVisualStyleBackColor = False
        Me.BootPackage1.valrevexDisableBackColor = False
        Me.BootPackage1.valrevexDisableText = True
        Me.BootPackage1.valrevexDpName = "BootPackage1"
        Me.BootPackage1.valrevexGrpIndex = 11
        Me.BootPackage1.Visible = False
        '
        'Reboot1
        '
        Me.Reboot1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot1.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot1.ForeColor = System.Drawing.Color.Black
        Me.Reboot1.Location = New System.Drawing.Point(90, 152)
        Me.Reboot1.Name = "Reboot1"
        Me.Reboot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot1.Size = New System.Drawing.Size(106, 22)
        Me.Reboot1.TabIndex = 318
        Me.Reboot1.Text = "Reboot"
        Me.Reboot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot1.UseVisualStyleBackColor = False
        Me.Reboot1.valrevexDisableBackColor = False
        Me.Reboot1.valrevexDisableText = True
        Me.Reboot1.valrevexDpName = "Reboot"
        Me.Reboot1.valrevexGrpIndex = 11
        '
        'BootPackage2
        '
        Me.BootPackage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage2.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage2.ForeColor = System.Drawing.Color.Black
        Me.BootPackage2.Location = New System.Drawing.Point(90, 152)
        Me.BootPackage2.Name = "BootPackage2"
        Me.BootPackage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage2.Size = New System.Drawing.Size(106, 22)
        Me.BootPackage2.TabIndex = 318
        Me.BootPackage2.Text = "Use this package"
        Me.BootPackage2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage2.UseVisualStyleBackColor = False
        Me.BootPackage2.valrevexDisableBackColor = False
        Me.BootPackage2.valrevexDisableText = True
        Me.BootPackage2.valrevexDpName = "BootPackage2"
        Me.BootPackage2.valrevexGrpIndex = 11
        Me.BootPackage2.Visible = False
        '
        'Reboot2
        '
        Me.Reboot2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot2.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot2.ForeColor = System.Drawing.Color.Black
        Me.Reboot2.Location = New System.Drawing.Point(90, 152)
        Me.Reboot2.Name = "Reboot2"
        Me.Reboot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot2.Size = New System.Drawing.Size(106, 22)
        Me.Reboot2.TabIndex = 317
        Me.Reboot2.Text = "Reboot"
        Me.Reboot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot2.UseVisualStyleBackColor = False
        Me.Reboot2.valrevexDisableBackColor = False
        Me.Reboot2.valrevexDisableText = True
        Me.Reboot2.valrevexDpName = "Reboot"
        Me.Reboot2.valrevexGrpIndex = 11
        '
        'Stm16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MainTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "Stm16"
        Me.Size = New System.Drawing.Size(644, 645)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.tabUnit.ResumeLayout(False)
        Me.grbSync.ResumeLayout(False)
        Me.grbSSM.ResumeLayout(False)
        Me.grbTrace.ResumeLayout(False)
        Me.grbTrace.PerformLayout()
        Me.grbSonet.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grbOptics.ResumeLayout(False)
        Me.tabVC4.ResumeLayout(False)
        Me.VC4TabControl.ResumeLayout(False)
        Me.tabVC4_1.ResumeLayout(False)
        Me.tabVC4_2.ResumeLayout(False)
        Me.tabVC4_3.ResumeLayout(False)
        Me.tabVC4_4.ResumeLayout(False)
        Me.TabTsi.ResumeLayout(False)
        Me.TabTifport.ResumeLayout(False)
        Me.grpTIFport.ResumeLayout(False)
        Me.TabTU.ResumeLayout(False)
        Me.grpVTinfo.ResumeLayout(False)
        Me.tabError.ResumeLayout(False)
        Me.grpPathErrors.ResumeLayout(False)
        Me.TabHistory.ResumeLayout(False)
        Me.grpB1Hist.ResumeLayout(False)
        Me.tabFirmware.ResumeLayout(False)
        Me.grbCraftInterface.ResumeLayout(False)
        Me.grbFirmware.ResumeLayout(False)
        Me.grbPackage2.ResumeLayout(False)
        Me.grbPackage1.ResumeLayout(False)
        Me.TabConfig.ResumeLayout(False)
        Me.BackupTabs.ResumeLayout(False)
        Me.tabVC4Backup.ResumeLayout(False)
        Me.VC4BackupTabControl.ResumeLayout(False)
        Me.StsBackupTab1.ResumeLayout(False)
        Me.StsBackupTab2.ResumeLayout(False)
        Me.StsBackupTab3.ResumeLayout(False)
        Me.StsBackupTab4.ResumeLayout(False)
        Me.TabTsiBackup.ResumeLayout(False)
        Me.TabTifportBackup.ResumeLayout(False)
        Me.grpTIFportBackup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
