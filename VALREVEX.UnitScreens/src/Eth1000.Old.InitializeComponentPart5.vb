Partial Class Eth1000
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eth1000))
        grbPortConfig01.Location = New System.Drawing.Point(4, 306)
        grbPortConfig01.Name = "grbPortConfig01"
        grbPortConfig01.Size = New System.Drawing.Size(92, 50)
        grbPortConfig01.TabIndex = 84
        grbPortConfig01.TabStop = False
        clrCounters.Appearance = System.Windows.Forms.Appearance.Button
        clrCounters.BackColor = System.Drawing.SystemColors.Control
        clrCounters.FlatStyle = System.Windows.Forms.FlatStyle.System
        clrCounters.Font = New System.Drawing.Font("Tahoma", 8.25!)
        clrCounters.ForeColor = System.Drawing.Color.Black
        clrCounters.Location = New System.Drawing.Point(8, 12)
        clrCounters.Name = "clrCounters"
        clrCounters.RightToLeft = System.Windows.Forms.RightToLeft.No
        clrCounters.Size = New System.Drawing.Size(76, 32)
        clrCounters.TabIndex = 628
        clrCounters.Text = "Clear Statistics"
        clrCounters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        clrCounters.UseVisualStyleBackColor = False
        Me.clrCounters.valrevexDisableBackColor = False
        Me.clrCounters.valrevexDisableText = False
        Me.clrCounters.valrevexDpName = "clrStats"
        Me.clrCounters.valrevexGrpIndex = 25
        Me.grbFrameCounts.Controls.Add(Me.Multi)
        Me.grbFrameCounts.Controls.Add(Me.ValrevexGbeStats1)
        Me.grbFrameCounts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFrameCounts.Location = New System.Drawing.Point(102, 1)
        Me.grbFrameCounts.Name = "grbFrameCounts"
        Me.grbFrameCounts.Size = New System.Drawing.Size(458, 388)
        Me.grbFrameCounts.TabIndex = 108
        Me.grbFrameCounts.TabStop = False
        '
        'Multi
        '
        Me.Multi.Image = CType(resources.GetObject("Multi.Image"), System.Drawing.Image)
        Me.Multi.Location = New System.Drawing.Point(12, 180)
        Me.Multi.Name = "Multi"
        Me.Multi.Size = New System.Drawing.Size(138, 184)
        Me.Multi.TabIndex = 109
        Me.Multi.TabStop = False
        '
        'ValrevexGbeStats1
        '
        Me.ValrevexGbeStats1.Location = New System.Drawing.Point(6, 8)
        Me.ValrevexGbeStats1.Name = "ValrevexGbeStats1"
        Me.ValrevexGbeStats1.Size = New System.Drawing.Size(446, 372)
        Me.ValrevexGbeStats1.StatsMode = 3
        Me.ValrevexGbeStats1.TabIndex = 108
        Me.ValrevexGbeStats1.valrevexGrpIndex = 25
        '
        'TabMacTable
        '
        Me.TabMacTable.BackColor = System.Drawing.SystemColors.Control
        Me.TabMacTable.Controls.Add(Me.grbMacSetup1)
        Me.TabMacTable.Controls.Add(Me.MacTabControl)
        Me.TabMacTable.Location = New System.Drawing.Point(4, 23)
        Me.TabMacTable.Name = "TabMacTable"
        Me.TabMacTable.Size = New System.Drawing.Size(192, 73)
        Me.TabMacTable.TabIndex = 12
        Me.TabMacTable.Text = "MAC"
        '
        'grbMacSetup1
        '
        Me.grbMacSetup1.Controls.Add(Me.AtuEntries)
        Me.grbMacSetup1.Controls.Add(Me.lblAtuEntries)
        Me.grbMacSetup1.Controls.Add(Me.lblMacEntries)
        Me.grbMacSetup1.Controls.Add(Me.MacEntries)
        Me.grbMacSetup1.Controls.Add(Me.AgingTime)
        Me.grbMacSetup1.Controls.Add(Me.lblAgingTime)
        Me.grbMacSetup1.Controls.Add(Me.clrAllMac)
        Me.grbMacSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMacSetup1.Location = New System.Drawing.Point(10, 4)
        Me.grbMacSetup1.Name = "grbMacSetup1"
        Me.grbMacSetup1.Size = New System.Drawing.Size(610, 54)
        Me.grbMacSetup1.TabIndex = 352
        Me.grbMacSetup1.TabStop = False
        Me.grbMacSetup1.Text = "MAC Address Table"
        '
        'AtuEntries
        '
        Me.AtuEntries.BackColor = System.Drawing.SystemColors.Control
        Me.AtuEntries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AtuEntries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtuEntries.ForeColor = System.Drawing.Color.Black
        Me.AtuEntries.FormatToType = valrevexLabel.FormatType.None
        Me.AtuEntries.Location = New System.Drawing.Point(428, 19)
        Me.AtuEntries.Name = "AtuEntries"
        Me.AtuEntries.Size = New System.Drawing.Size(64, 21)
        Me.AtuEntries.TabIndex = 617
        Me.AtuEntries.Text = "-"
        Me.AtuEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AtuEntries.valrevexDisableBackColor = False
        Me.AtuEntries.valrevexDisableText = False
        Me.AtuEntries.valrevexDpName = "AtuCount"
        Me.AtuEntries.valrevexGrpIndex = 4
        '
        'lblAtuEntries
        '
        Me.lblAtuEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtuEntries.Location = New System.Drawing.Point(346, 19)
        Me.lblAtuEntries.Name = "lblAtuEntries"
        Me.lblAtuEntries.Size = New System.Drawing.Size(82, 21)
        Me.lblAtuEntries.TabIndex = 618
        Me.lblAtuEntries.Text = """LAN"" Entries"
        Me.lblAtuEntries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAtuEntries.valrevexDpName = "AtuCount"
        Me.lblAtuEntries.valrevexGrpIndex = 4
        '
        'lblMacEntries
        '
        Me.lblMacEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacEntries.Location = New System.Drawing.Point(184, 19)
        Me.lblMacEntries.Name = "lblMacEntries"
        Me.lblMacEntries.Size = New System.Drawing.Size(88, 21)
        Me.lblMacEntries.TabIndex = 613
        Me.lblMacEntries.Text = """WAN"" Entries"
        Me.lblMacEntries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMacEntries.valrevexDpName = "MacCount"
        Me.lblMacEntries.valrevexGrpIndex = 4
        '
        'MacEntries
        '
        Me.MacEntries.BackColor = System.Drawing.SystemColors.Control
        Me.MacEntries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MacEntries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacEntries.ForeColor = System.Drawing.Color.Black
        Me.MacEntries.FormatToType = valrevexLabel.FormatType.None
        Me.MacEntries.Location = New System.Drawing.Point(272, 19)
        Me.MacEntries.Name = "MacEntries"
        Me.MacEntries.Size = New System.Drawing.Size(64, 21)
        Me.MacEntries.TabIndex = 612
        Me.MacEntries.Text = "-"
        Me.MacEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MacEntries.valrevexDisableBackColor = False
        Me.MacEntries.valrevexDisableText = False
        Me.MacEntries.valrevexDpName = "MacCount"
        Me.MacEntries.valrevexGrpIndex = 4
        '
        'AgingTime
        '
        Me.AgingTime.BackColor = System.Drawing.SystemColors.Window
        Me.AgingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AgingTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgingTime.ForeColor = System.Drawing.Color.Black
        Me.AgingTime.FormatToType = valrevexComboBox.FormatType.None
        Me.AgingTime.ItemHeight = 13
        Me.AgingTime.Location = New System.Drawing.Point(108, 19)
        Me.AgingTime.MaxDropDownItems = 17
        Me.AgingTime.Name = "AgingTime"
        Me.AgingTime.Size = New System.Drawing.Size(66, 21)
        Me.AgingTime.TabIndex = 637
        Me.AgingTime.valrevexDisableText = False
        Me.AgingTime.valrevexDpAdditionalValue = "0"
        Me.AgingTime.valrevexDpMax = 0
        Me.AgingTime.valrevexDpMin = 0
        Me.AgingTime.valrevexDpName = "WanAgingTime"
        Me.AgingTime.valrevexGrpIndex = 1
        '
        'lblAgingTime
        '
        Me.lblAgingTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgingTime.Location = New System.Drawing.Point(8, 19)
        Me.lblAgingTime.Name = "lblAgingTime"
        Me.lblAgingTime.Size = New System.Drawing.Size(100, 21)
        Me.lblAgingTime.TabIndex = 636
        Me.lblAgingTime.Text = "MAC Aging Time"
        Me.lblAgingTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgingTime.valrevexDpName = "WanAgingTime"
        Me.lblAgingTime.valrevexGrpIndex = 1
        '
        'clrAllMac
        '
        Me.clrAllMac.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrAllMac.BackColor = System.Drawing.SystemColors.Control
        Me.clrAllMac.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrAllMac.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrAllMac.ForeColor = System.Drawing.Color.Black
        Me.clrAllMac.Location = New System.Drawing.Point(504, 12)
        Me.clrAllMac.Name = "clrAllMac"
        Me.clrAllMac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrAllMac.Size = New System.Drawing.Size(96, 36)
        Me.clrAllMac.TabIndex = 850
        Me.clrAllMac.Text = "Clear All       Dynamic Entries"
        Me.clrAllMac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrAllMac.UseVisualStyleBackColor = False
        Me.clrAllMac.valrevexDisableBackColor = False
        Me.clrAllMac.valrevexDisableText = False
        Me.clrAllMac.valrevexDpName = "clrMacTable"
        Me.clrAllMac.valrevexGrpIndex = 55
        '
        'MacTabControl
        '
        Me.MacTabControl.Controls.Add(Me.tpAllowed)
        Me.MacTabControl.Controls.Add(Me.tpMacTable)
        Me.MacTabControl.Location = New System.Drawing.Point(6, 60)
        Me.MacTabControl.Multiline = True
        Me.MacTabControl.Name = "MacTabControl"
        Me.MacTabControl.SelectedIndex = 0
        Me.MacTabControl.Size = New System.Drawing.Size(640, 487)
        Me.MacTabControl.TabIndex = 347
        '
        'tpAllowed
        '
        Me.tpAllowed.BackColor = System.Drawing.SystemColors.Control
        Me.tpAllowed.Controls.Add(Me.grbAllowedSel)
        Me.tpAllowed.Controls.Add(Me.grbAllowed)
        Me.tpAllowed.Controls.Add(Me.grbEdit)
        Me.tpAllowed.Location = New System.Drawing.Point(4, 23)
        Me.tpAllowed.Name = "tpAllowed"
        Me.tpAllowed.Size = New System.Drawing.Size(632, 460)
        Me.tpAllowed.TabIndex = 3
        Me.tpAllowed.Text = "Static MAC Table Setup"
        '
        'grbAllowedSel
        '
        Me.grbAllowedSel.Controls.Add(Me.PortSelect4)
        Me.grbAllowedSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAllowedSel.Location = New System.Drawing.Point(8, 12)
        Me.grbAllowedSel.Name = "grbAllowedSel"
        Me.grbAllowedSel.Size = New System.Drawing.Size(56, 192)
        Me.grbAllowedSel.TabIndex = 624
        Me.grbAllowedSel.TabStop = False
        Me.grbAllowedSel.Text = "Port"
        '
        'PortSelect4
        '
        Me.PortSelect4.Location = New System.Drawing.Point(4, 14)
        Me.PortSelect4.Name = "PortSelect4"
        Me.PortSelect4.SelectedPort = -1
        Me.PortSelect4.SelectLoading = True
        Me.PortSelect4.SelectType = valrevexGbePortSelect.TabSelectTypes.MacTable
        Me.PortSelect4.Size = New System.Drawing.Size(40, 170)
        Me.PortSelect4.TabIndex = 3
        Me.PortSelect4.valrevexGrpIndex = 4
        '
        'grbAllowed
        '
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed8)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed7)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed6)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed5)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed4)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed3)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed2)
        Me.grbAllowed.Controls.Add(Me.lblQvid)
        Me.grbAllowed.Controls.Add(Me.lblMacAllowed)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed1)
        Me.grbAllowed.Controls.Add(Me.cmdAdd)
        Me.grbAllowed.Controls.Add(Me.cmdEdit)
        Me.grbAllowed.Controls.Add(Me.cmdDelete)
        Me.grbAllowed.Controls.Add(Me.PortTypeM)
        Me.grbAllowed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAllowed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbAllowed.Location = New System.Drawing.Point(72, 12)
        Me.grbAllowed.Name = "grbAllowed"
        Me.grbAllowed.Size = New System.Drawing.Size(198, 380)
        Me.grbAllowed.TabIndex = 349
        Me.grbAllowed.TabStop = False
        Me.grbAllowed.Text = "Static MAC Addresses"
        '
        'ValrevexGbeMacAllowed8
        '
        Me.ValrevexGbeMacAllowed8.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed8.Name = "ValrevexGbeMacAllowed8"
        Me.ValrevexGbeMacAllowed8.PortMode = ""
        Me.ValrevexGbeMacAllowed8.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed8.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed8.TabIndex = 971
        Me.ValrevexGbeMacAllowed8.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed8.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed8.valrevexGrpIndex = 14
        Me.ValrevexGbeMacAllowed8.FirmwareVersion = CType(0, Byte)
        Me.ValrevexGbeMacAllowed8.Visible = False
        '
        'ValrevexGbeMacAllowed7
        '
        Me.ValrevexGbeMacAllowed7.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed7.Name = "ValrevexGbeMacAllowed7"
        Me.ValrevexGbeMacAllowed7.PortMode = ""
        Me.ValrevexGbeMacAllowed7.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed7.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed7.TabIndex = 970
        Me.ValrevexGbeMacAllowed7.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed7.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed7.valrevexGrpIndex = 13
        Me.ValrevexGbeMacAllowed7.FirmwareVersion = CType(0, Byte)
        Me.ValrevexGbeMacAllowed7.Visible = False
        '
        'ValrevexGbeMacAllowed6
        '
        Me.ValrevexGbeMacAllowed6.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed6.Name = "ValrevexGbeMacAllowed6"
        Me.ValrevexGbeMacAllowed6.PortMode = ""
        Me.ValrevexGbeMacAllowed6.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed6.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed6.TabIndex = 969
        Me.ValrevexGbeMacAllowed6.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed6.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed6.valrevexGrpIndex = 12
        Me.ValrevexGbeMacAllowed6.FirmwareVersion = CType(0, Byte)
        Me.ValrevexGbeMacAllowed6.Visible = False
        '
        'ValrevexGbeMacAllowed5
        '
        Me.ValrevexGbeMacAllowed5.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed5.Name = "ValrevexGbeMacAllowed5"
        Me.ValrevexGbeMacAllowed5.PortMode = ""
        Me.ValrevexGbeMacAllowed5.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed5.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed5.TabIndex = 968
        Me.ValrevexGbeMacAllowed5.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed5.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed5.valrevexGrpIndex = 11
        Me.ValrevexGbeMacAllowed5.FirmwareVersion = CType(0, Byte)
        Me.ValrevexGbeMacAllowed5.Visible = False
        '
        'ValrevexGbeMacAllowed4
        '
        Me.ValrevexGbeMacAllowed4.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed4.Name = "ValrevexGbeMacAllowed4"
        Me.ValrevexGbeMacAllowed4.PortMode = ""
        Me.ValrevexGbeMacAllowed4.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed4.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed4.TabIndex = 967
        Me.ValrevexGbeMacAllowed4.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed4.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed4.valrevexGrpIndex = 10
        Me.ValrevexGbeMacAllowed4.FirmwareVersion = CType(0, Byte)
        Me.ValrevexGbeMacAllowed4.Visible = False
        '
        'ValrevexGbeMacAllowed3
        '
        Me.ValrevexGbeMacAllowed3.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed3.Name = "ValrevexGbeMacAllowed3"
        Me.ValrevexGbeMacAllowed3.PortMode = ""
        Me.ValrevexGbeMacAllowed3.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed3.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed3.TabIndex = 966
        Me.ValrevexGbeMacAllowed3.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed3.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed3.valrevexGrpIndex = 9
        Me.ValrevexGbeMacAllowed3.FirmwareVersion = CType(0, Byte)
        Me.ValrevexGbeMacAllowed3.Visible = False
        '
        'ValrevexGbeMacAllowed2
        '
        Me.ValrevexGbeMacAllowed2.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed2.Name = "ValrevexGbeMacAllowed2"
        Me.ValrevexGbeMacAllowed2.PortMode = ""
        Me.ValrevexGbeMacAllowed2.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed2.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed2.TabIndex = 965
        Me.ValrevexGbeMacAllowed2.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed2.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed2.valrevexGrpIndex = 8
        Me.ValrevexGbeMacAllowed2.FirmwareVersion = CType(0, Byte)
        Me.ValrevexGbeMacAllowed2.Visible = False
        '
        'lblQvid
        '
        Me.lblQvid.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblQvid.Location = New System.Drawing.Point(176, 20)
        Me.lblQvid.Name = "lblQvid"
        Me.lblQvid.Size = New System.Drawing.Size(64, 15)
        Me.lblQvid.TabIndex = 964
        Me.lblQvid.Text = "QVLAN ID"
        Me.lblQvid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQvid.Visible = False
        '
        'lblMacAllowed
        '
        Me.lblMacAllowed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblMacAllowed.Location = New System.Drawing.Point(44, 20)
        Me.lblMacAllowed.Name = "lblMacAllowed"
        Me.lblMacAllowed.Size = New System.Drawing.Size(132, 15)
        Me.lblMacAllowed.TabIndex = 963
        Me.lblMacAllowed.Text = "Static MAC Address"
        Me.lblMacAllowed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexGbeMacAllowed1
        '
        Me.ValrevexGbeMacAllowed1.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed1.Name = "ValrevexGbeMacAllowed1"
        Me.ValrevexGbeMacAllowed1.PortMode = ""
        Me.ValrevexGbeMacAllowed1.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed1.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed1.TabIndex = 626
        Me.ValrevexGbeMacAllowed1.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed1.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed1.valrevexGrpIndex = 7
        Me.ValrevexGbeMacAllowed1.FirmwareVersion = CType(0, Byte)
        '
        'cmdAdd
        '
        Me.cmdAdd.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdAdd.Location = New System.Drawing.Point(8, 348)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(50, 21)
        Me.cmdAdd.TabIndex = 625
        Me.cmdAdd.Text = "Add"
        '
        'cmdEdit
        '
        Me.cmdEdit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdEdit.Location = New System.Drawing.Point(74, 348)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(50, 21)
        Me.cmdEdit.TabIndex = 621
        Me.cmdEdit.Text = "Edit"
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdDelete.Location = New System.Drawing.Point(140, 348)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(50, 21)
        Me.cmdDelete.TabIndex = 622
        Me.cmdDelete.Text = "Delete"
        '
        'PortTypeM
        '
        Me.PortTypeM.BackColor = System.Drawing.SystemColors.Control
        Me.PortTypeM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortTypeM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortTypeM.ForeColor = System.Drawing.Color.Black
        Me.PortTypeM.FormatToType = valrevexLabel.FormatType.None
        Me.PortTypeM.Location = New System.Drawing.Point(65, 180)
        Me.PortTypeM.Name = "PortTypeM"
        Me.PortTypeM.Size = New System.Drawing.Size(68, 21)
        Me.PortTypeM.TabIndex = 985
        Me.PortTypeM.Text = "-"
        Me.PortTypeM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortTypeM.valrevexDisableBackColor = False
        Me.PortTypeM.valrevexDisableText = False
        Me.PortTypeM.valrevexDpName = "Port_Mode"
        Me.PortTypeM.valrevexGrpIndex = 3
        Me.PortTypeM.Visible = False
        '
        'grbEdit
        '
        Me.grbEdit.Controls.Add(Me.GbeAddressToAdd1)
        Me.grbEdit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbEdit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbEdit.Location = New System.Drawing.Point(166, 120)
        Me.grbEdit.Name = "grbEdit"
        Me.grbEdit.Size = New System.Drawing.Size(306, 117)
        Me.grbEdit.TabIndex = 623
        Me.grbEdit.TabStop = False
        Me.grbEdit.Visible = False
        '
        'GbeAddressToAdd1
        '
        Me.GbeAddressToAdd1.EditMode = False
        Me.GbeAddressToAdd1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbeAddressToAdd1.Location = New System.Drawing.Point(5, 5)
        Me.GbeAddressToAdd1.Name = "GbeAddressToAdd1"
        Me.GbeAddressToAdd1.SelectedMacAddress = ""
        Me.GbeAddressToAdd1.SelectedQvid = "1"
        Me.GbeAddressToAdd1.ShowQvid = False
        Me.GbeAddressToAdd1.Size = New System.Drawing.Size(220, 107)
        Me.GbeAddressToAdd1.TabIndex = 623
        '
        'tpMacTable
        '
        Me.tpMacTable.BackColor = System.Drawing.SystemColors.Control
        Me.tpMacTable.Controls.Add(Me.grbMacTable)
        Me.tpMacTable.Location = New System.Drawing.Point(4, 23)
        Me.tpMacTable.Name = "tpMacTable"
        Me.tpMacTable.Size = New System.Drawing.Size(632, 460)
        Me.tpMacTable.TabIndex = 4
        Me.tpMacTable.Text = "MAC Table Entries"
        '
        'grbMacTable
        '
        Me.grbMacTable.Controls.Add(Me.ValrevexGbeMacTable1)
        Me.grbMacTable.Controls.Add(Me.QvidSelect)
        Me.grbMacTable.Controls.Add(Me.lblQvidSelect)
        Me.grbMacTable.Controls.Add(Me.FilterByQvlan)
        Me.grbMacTable.Controls.Add(Me.CurrentPvid)
        Me.grbMacTable.Controls.Add(Me.PvLanSelect)
        Me.grbMacTable.Controls.Add(Me.cmdNext)
        Me.grbMacTable.Controls.Add(Me.cmdPrev)
        Me.grbMacTable.Controls.Add(Me.PvIdSelect)
        Me.grbMacTable.Controls.Add(Me.clrMacTbl)
        Me.grbMacTable.Controls.Add(Me.grbMacToDelete)
        Me.grbMacTable.Controls.Add(Me.PvlanInDot1QMode)
        Me.grbMacTable.Controls.Add(Me.clrQvlan)
        Me.grbMacTable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMacTable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMacTable.Location = New System.Drawing.Point(16, 8)
        Me.grbMacTable.Name = "grbMacTable"
        Me.grbMacTable.Size = New System.Drawing.Size(610, 447)
        Me.grbMacTable.TabIndex = 350
        Me.grbMacTable.TabStop = False
        Me.grbMacTable.Text = "MAC Address Table"
        '
        'ValrevexGbeMacTable1
        '
        Me.ValrevexGbeMacTable1.ConfigInProgress = False
        Me.ValrevexGbeMacTable1.Location = New System.Drawing.Point(164, 14)
        Me.ValrevexGbeMacTable1.Name = "ValrevexGbeMacTable1"
        Me.ValrevexGbeMacTable1.PvlanMode = ""
        Me.ValrevexGbeMacTable1.Size = New System.Drawing.Size(312, 375)
        Me.ValrevexGbeMacTable1.SubGroup = CType(0, Byte)
        Me.ValrevexGbeMacTable1.TabIndex = 614
        Me.ValrevexGbeMacTable1.valrevexDisableText = False
        Me.ValrevexGbeMacTable1.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacTable1.valrevexGrpIndex = 57
        Me.ValrevexGbeMacTable1.FirmwareVersion = CType(0, Byte)
        '
        'QvidSelect
        '
        Me.QvidSelect.BackColor = System.Drawing.SystemColors.Window
        Me.QvidSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvidSelect.ForeColor = System.Drawing.Color.Black
        Me.QvidSelect.Location = New System.Drawing.Point(72, 106)
        Me.QvidSelect.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.QvidSelect.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.QvidSelect.Name = "QvidSelect"
        Me.QvidSelect.Size = New System.Drawing.Size(86, 21)
        Me.QvidSelect.TabIndex = 858
        Me.QvidSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QvidSelect.valrevexDpMax = 4000
        Me.QvidSelect.valrevexDpMin = 1
        Me.QvidSelect.valrevexDpName = "FilterQvid"
        Me.QvidSelect.valrevexGrpIndex = 4
        Me.QvidSelect.Visible = False
        '
        'lblQvidSelect
        '
        Me.lblQvidSelect.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQvidSelect.Location = New System.Drawing.Point(8, 106)
        Me.lblQvidSelect.Name = "lblQvidSelect"
        Me.lblQvidSelect.Size = New System.Drawing.Size(64, 21)
        Me.lblQvidSelect.TabIndex = 857
        Me.lblQvidSelect.Text = "QVLAN ID"
        Me.lblQvidSelect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQvidSelect.Visible = False
        '
        'FilterByQvlan
        '
        Me.FilterByQvlan.BackColor = System.Drawing.SystemColors.Control
        Me.FilterByQvlan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FilterByQvlan.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FilterByQvlan.ForeColor = System.Drawing.Color.Black
        Me.FilterByQvlan.Location = New System.Drawing.Point(8, 79)
        Me.FilterByQvlan.Name = "FilterByQvlan"
        Me.FilterByQvlan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FilterByQvlan.Size = New System.Drawing.Size(110, 21)
        Me.FilterByQvlan.TabIndex = 855
        Me.FilterByQvlan.Text = "Filter by QVLAN ID"
        Me.FilterByQvlan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterByQvlan.UseVisualStyleBackColor = False
        Me.FilterByQvlan.valrevexDisableBackColor = False
        Me.FilterByQvlan.valrevexDisableText = False
        Me.FilterByQvlan.valrevexDpName = "Filterby"
        Me.FilterByQvlan.valrevexGrpIndex = 4
        Me.FilterByQvlan.Visible = False
        '
        'CurrentPvid
        '
        Me.CurrentPvid.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentPvid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPvid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPvid.ForeColor = System.Drawing.Color.Black
        Me.CurrentPvid.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentPvid.Location = New System.Drawing.Point(8, 21)
        Me.CurrentPvid.Name = "CurrentPvid"
        Me.CurrentPvid.Size = New System.Drawing.Size(21, 21)
        Me.CurrentPvid.TabIndex = 854
        Me.CurrentPvid.Text = "-"
        Me.CurrentPvid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentPvid.valrevexDisableBackColor = False
        Me.CurrentPvid.valrevexDisableText = False
        Me.CurrentPvid.valrevexDpName = "Pvid"
        Me.CurrentPvid.valrevexGrpIndex = 57
        Me.CurrentPvid.Visible = False
        '
        'PvLanSelect
        '
        Me.PvLanSelect.BackColor = System.Drawing.SystemColors.Window
        Me.PvLanSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvLanSelect.ForeColor = System.Drawing.Color.Black
        Me.PvLanSelect.Location = New System.Drawing.Point(72, 49)
        Me.PvLanSelect.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.PvLanSelect.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.PvLanSelect.Name = "PvLanSelect"
        Me.PvLanSelect.Size = New System.Drawing.Size(86, 21)
        Me.PvLanSelect.TabIndex = 853
        Me.PvLanSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PvLanSelect.valrevexDpMax = 60
        Me.PvLanSelect.valrevexDpMin = 1
        Me.PvLanSelect.valrevexDpName = "Pvid"
        Me.PvLanSelect.valrevexGrpIndex = 57
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(509, 245)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(28, 18)
        Me.cmdNext.TabIndex = 847
        Me.cmdNext.Text = "V"
        '
        'cmdPrev
        '
        Me.cmdPrev.Enabled = False
        Me.cmdPrev.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrev.Location = New System.Drawing.Point(509, 221)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(28, 18)
        Me.cmdPrev.TabIndex = 848
        Me.cmdPrev.Text = "^"
        '
        'PvIdSelect
        '
        Me.PvIdSelect.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvIdSelect.Location = New System.Drawing.Point(8, 49)
        Me.PvIdSelect.Name = "PvIdSelect"
        Me.PvIdSelect.Size = New System.Drawing.Size(64, 21)
        Me.PvIdSelect.TabIndex = 846
        Me.PvIdSelect.Text = "D-PVLAN"
        Me.PvIdSelect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'clrMacTbl
        '
        Me.clrMacTbl.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrMacTbl.BackColor = System.Drawing.SystemColors.Control
        Me.clrMacTbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrMacTbl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrMacTbl.ForeColor = System.Drawing.Color.Black
        Me.clrMacTbl.Location = New System.Drawing.Point(8, 220)
        Me.clrMacTbl.Name = "clrMacTbl"
        Me.clrMacTbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrMacTbl.Size = New System.Drawing.Size(88, 60)
        Me.clrMacTbl.TabIndex = 612
        Me.clrMacTbl.Text = "Clear All Dynamic Entries on this D-PVLAN"
        Me.clrMacTbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrMacTbl.UseVisualStyleBackColor = False
        Me.clrMacTbl.valrevexDisableBackColor = False
        Me.clrMacTbl.valrevexDisableText = False
        Me.clrMacTbl.valrevexDpName = "MacPvlanClr"
        Me.clrMacTbl.valrevexGrpIndex = 4
        Me.clrMacTbl.Visible = False
        '
        'grbMacToDelete
        '
        Me.grbMacToDelete.Controls.Add(Me.cmdCancel)
        Me.grbMacToDelete.Controls.Add(Me.ValrevexGbeMacDelete1)
        Me.grbMacToDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMacToDelete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMacToDelete.Location = New System.Drawing.Point(430, 10)
        Me.grbMacToDelete.Name = "grbMacToDelete"
        Me.grbMacToDelete.Size = New System.Drawing.Size(172, 419)
        Me.grbMacToDelete.TabIndex = 850
        Me.grbMacToDelete.TabStop = False
        Me.grbMacToDelete.Visible = False
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdCancel.Location = New System.Drawing.Point(6, 390)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(160, 21)
        Me.cmdCancel.TabIndex = 626
        Me.cmdCancel.Text = "Cancel pending deletions"
        '
        'ValrevexGbeMacDelete1
        '
        Me.ValrevexGbeMacDelete1.Location = New System.Drawing.Point(2, 10)
        Me.ValrevexGbeMacDelete1.Name = "ValrevexGbeMacDelete1"
        Me.ValrevexGbeMacDelete1.Size = New System.Drawing.Size(166, 377)
        Me.ValrevexGbeMacDelete1.TabIndex = 627
        Me.ValrevexGbeMacDelete1.valrevexDisableText = False
        Me.ValrevexGbeMacDelete1.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacDelete1.valrevexGrpIndex = 56
        '
        'PvlanInDot1QMode
        '
        Me.PvlanInDot1QMode.BackColor = System.Drawing.SystemColors.Control
        Me.PvlanInDot1QMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PvlanInDot1QMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInDot1QMode.ForeColor = System.Drawing.Color.Black
        Me.PvlanInDot1QMode.FormatToType = valrevexLabel.FormatType.None
        Me.PvlanInDot1QMode.Location = New System.Drawing.Point(11, 311)
        Me.PvlanInDot1QMode.Name = "PvlanInDot1QMode"
        Me.PvlanInDot1QMode.Size = New System.Drawing.Size(64, 21)
        Me.PvlanInDot1QMode.TabIndex = 859
        Me.PvlanInDot1QMode.Text = "-"
        Me.PvlanInDot1QMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PvlanInDot1QMode.valrevexDisableBackColor = False
        Me.PvlanInDot1QMode.valrevexDisableText = False
        Me.PvlanInDot1QMode.valrevexDpName = "PvlanInDot1Q"
        Me.PvlanInDot1QMode.valrevexGrpIndex = 4
        Me.PvlanInDot1QMode.Visible = False
        '
        'clrQvlan
        '
        Me.clrQvlan.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrQvlan.BackColor = System.Drawing.SystemColors.Control
        Me.clrQvlan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrQvlan.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrQvlan.ForeColor = System.Drawing.Color.Black
        Me.clrQvlan.Location = New System.Drawing.Point(8, 140)
        Me.clrQvlan.Name = "clrQvlan"
        Me.clrQvlan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrQvlan.Size = New System.Drawing.Size(88, 60)
        Me.clrQvlan.TabIndex = 856
        Me.clrQvlan.Text = "Clear All Dynamic Entries on this QVLAN"
        Me.clrQvlan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrQvlan.UseVisualStyleBackColor = False
        Me.clrQvlan.valrevexDisableBackColor = False
        Me.clrQvlan.valrevexDisableText = False
        Me.clrQvlan.valrevexDpName = "ClrByQvid"
        Me.clrQvlan.valrevexGrpIndex = 4
        Me.clrQvlan.Visible = False
        '
        'TabTraffPass
        '
        Me.TabTraffPass.BackColor = System.Drawing.SystemColors.Control
        Me.TabTraffPass.Controls.Add(Me.grbTrafficPassed)
        Me.TabTraffPass.Location = New System.Drawing.Point(4, 23)
        Me.TabTraffPass.Name = "TabTraffPass"
        Me.TabTraffPass.Size = New System.Drawing.Size(192, 73)
        Me.TabTraffPass.TabIndex = 16
        Me.TabTraffPass.Text = "Passed"
        '
        'grbTrafficPassed
        '
        Me.grbTrafficPassed.Controls.Add(Me.ValrevexGbeTraffPassed1)
        Me.grbTrafficPassed.Controls.Add(Me.grbTdmSel)
        Me.grbTrafficPassed.Controls.Add(Me.clrQueueCounts)
        Me.grbTrafficPassed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTrafficPassed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTrafficPassed.Location = New System.Drawing.Point(8, 8)
        Me.grbTrafficPassed.Name = "grbTrafficPassed"
        Me.grbTrafficPassed.Size = New System.Drawing.Size(540, 383)
        Me.grbTrafficPassed.TabIndex = 346
        Me.grbTrafficPassed.TabStop = False
        Me.grbTrafficPassed.Text = "Traffic Passed"
        '
        'ValrevexGbeTraffPassed1
        '
        Me.ValrevexGbeTraffPassed1.Location = New System.Drawing.Point(12, 60)
        Me.ValrevexGbeTraffPassed1.Name = "ValrevexGbeTraffPassed1"
        Me.ValrevexGbeTraffPassed1.Size = New System.Drawing.Size(496, 290)
        Me.ValrevexGbeTraffPassed1.TabIndex = 735
        Me.ValrevexGbeTraffPassed1.valrevexDisableText = False
        Me.ValrevexGbeTraffPassed1.valrevexGrpIndex = 36
        Me.ValrevexGbeTraffPassed1.valrevexShowLeft = True
        Me.ValrevexGbeTraffPassed1.valrevexShowRight = True
        '
        'grbTdmSel
        '
        Me.grbTdmSel.Controls.Add(Me.TdmSel4)
        Me.grbTdmSel.Controls.Add(Me.TdmSel3)
        Me.grbTdmSel.Controls.Add(Me.TdmSel2)
        Me.grbTdmSel.Controls.Add(Me.TdmSel1)
        Me.grbTdmSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTdmSel.Location = New System.Drawing.Point(100, 12)
        Me.grbTdmSel.Name = "grbTdmSel"
        Me.grbTdmSel.Size = New System.Drawing.Size(418, 45)
        Me.grbTdmSel.TabIndex = 734
        Me.grbTdmSel.TabStop = False
        Me.grbTdmSel.Tag = "1"
        Me.grbTdmSel.Text = "TDM pipe Select"
        '
        'TdmSel4
        '
        Me.TdmSel4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TdmSel4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TdmSel4.Location = New System.Drawing.Point(320, 18)
        Me.TdmSel4.Name = "TdmSel4"
        Me.TdmSel4.Size = New System.Drawing.Size(88, 18)
        Me.TdmSel4.TabIndex = 4
        Me.TdmSel4.Text = "TDM pipe #4"
        '
        'TdmSel3
        '
        Me.TdmSel3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TdmSel3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TdmSel3.Location = New System.Drawing.Point(216, 18)
        Me.TdmSel3.Name = "TdmSel3"
        Me.TdmSel3.Size = New System.Drawing.Size(88, 18)
        Me.TdmSel3.TabIndex = 3
        Me.TdmSel3.Text = "TDM pipe #3"
        '
        'TdmSel2
        '
        Me.TdmSel2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TdmSel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TdmSel2.Location = New System.Drawing.Point(112, 18)
        Me.TdmSel2.Name = "TdmSel2"
        Me.TdmSel2.Size = New System.Drawing.Size(88, 18)
        Me.TdmSel2.TabIndex = 2
        Me.TdmSel2.Text = "TDM pipe #2"
        '
        'TdmSel1
        '
        Me.TdmSel1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TdmSel1.Checked = True
        Me.TdmSel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TdmSel1.Location = New System.Drawing.Point(8, 18)
        Me.TdmSel1.Name = "TdmSel1"
        Me.TdmSel1.Size = New System.Drawing.Size(88, 18)
        Me.TdmSel1.TabIndex = 1
        Me.TdmSel1.TabStop = True
        Me.TdmSel1.Text = "TDM pipe #1"
        '
        'clrQueueCounts
        '
        Me.clrQueueCounts.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrQueueCounts.BackColor = System.Drawing.SystemColors.Control
        Me.clrQueueCounts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrQueueCounts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrQueueCounts.ForeColor = System.Drawing.Color.Black
        Me.clrQueueCounts.Location = New System.Drawing.Point(246, 356)
        Me.clrQueueCounts.Name = "clrQueueCounts"
        Me.clrQueueCounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrQueueCounts.Size = New System.Drawing.Size(124, 21)
        Me.clrQueueCounts.TabIndex = 677
        Me.clrQueueCounts.Text = "Clear Queue Counts"
        Me.clrQueueCounts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrQueueCounts.UseVisualStyleBackColor = False
        Me.clrQueueCounts.valrevexDisableBackColor = False
        Me.clrQueueCounts.valrevexDisableText = False
        Me.clrQueueCounts.valrevexDpName = "clrTdm1Counts"
        Me.clrQueueCounts.valrevexGrpIndex = 55
        '
        'TabTraffLost
        '
        Me.TabTraffLost.BackColor = System.Drawing.SystemColors.Control
        Me.TabTraffLost.Controls.Add(Me.grbTrafficLost)
        Me.TabTraffLost.Location = New System.Drawing.Point(4, 23)
        Me.TabTraffLost.Name = "TabTraffLost"
        Me.TabTraffLost.Size = New System.Drawing.Size(192, 73)
        Me.TabTraffLost.TabIndex = 17
        Me.TabTraffLost.Text = "Lost"
        '
        'grbTrafficLost
        '
        Me.grbTrafficLost.Controls.Add(Me.ValrevexGbeTraffLost1)
        Me.grbTrafficLost.Controls.Add(Me.grbTdmSelect)
        Me.grbTrafficLost.Controls.Add(Me.clrQueueCounts1)
        Me.grbTrafficLost.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTrafficLost.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTrafficLost.Location = New System.Drawing.Point(8, 8)
        Me.grbTrafficLost.Name = "grbTrafficLost"
        Me.grbTrafficLost.Size = New System.Drawing.Size(540, 383)
        Me.grbTrafficLost.TabIndex = 348
        Me.grbTrafficLost.TabStop = False
        Me.grbTrafficLost.Text = "Traffic Lost"
        '
        'ValrevexGbeTraffLost1
        '
        Me.ValrevexGbeTraffLost1.Location = New System.Drawing.Point(12, 60)
        Me.ValrevexGbeTraffLost1.Name = "ValrevexGbeTraffLost1"
        Me.ValrevexGbeTraffLost1.Size = New System.Drawing.Size(496, 290)
        Me.ValrevexGbeTraffLost1.TabIndex = 734
        Me.ValrevexGbeTraffLost1.valrevexDisableText = False
        Me.ValrevexGbeTraffLost1.valrevexGrpIndex = 40
        Me.ValrevexGbeTraffLost1.valrevexShowLeft = True
        Me.ValrevexGbeTraffLost1.valrevexShowRight = True
        '
        'grbTdmSelect
        '
        Me.grbTdmSelect.Controls.Add(Me.Tdm4)
        Me.grbTdmSelect.Controls.Add(Me.Tdm3)
        Me.grbTdmSelect.Controls.Add(Me.Tdm2)
        Me.grbTdmSelect.Controls.Add(Me.Tdm1)
        Me.grbTdmSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTdmSelect.Location = New System.Drawing.Point(100, 12)
        Me.grbTdmSelect.Name = "grbTdmSelect"
        Me.grbTdmSelect.Size = New System.Drawing.Size(418, 45)
        Me.grbTdmSelect.TabIndex = 733
        Me.grbTdmSelect.TabStop = False
        Me.grbTdmSelect.Tag = "1"
        Me.grbTdmSelect.Text = "TDM pipe Select"
        '
        'Tdm4
        '
        Me.Tdm4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm4.Location = New System.Drawing.Point(322, 18)
        Me.Tdm4.Name = "Tdm4"
        Me.Tdm4.Size = New System.Drawing.Size(88, 18)
        Me.Tdm4.TabIndex = 4
        Me.Tdm4.Text = "TDM pipe #4"
        '
        'Tdm3
        '
        Me.Tdm3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm3.Location = New System.Drawing.Point(218, 18)
        Me.Tdm3.Name = "Tdm3"
        Me.Tdm3.Size = New System.Drawing.Size(88, 18)
        Me.Tdm3.TabIndex = 3
        Me.Tdm3.Text = "TDM pipe #3"
        '
        'Tdm2
        '
        Me.Tdm2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm2.Font = New System.Drawing.Font("Tahoma", 8.25!)
    End Sub

End Class
