Imports System.ComponentModel
Imports ValrevexControls

Partial Public Class Eth1000
    Inherits UnitBaseControl

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eth1000))
        '
        'ValrevexGbeMacAllowed5
        '
        Me.ValrevexGbeMacAllowed5.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed5.TabIndex = 968
        Me.ValrevexGbeMacAllowed5.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed5.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed5.valrevexGrpIndex = 11
        Me.ValrevexGbeMacAllowed5.FirmwareVersion = 0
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
        Me.ValrevexGbeMacAllowed4.FirmwareVersion = 0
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
        Me.ValrevexGbeMacAllowed3.FirmwareVersion = 0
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
        Me.ValrevexGbeMacAllowed2.FirmwareVersion = 0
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
        Me.ValrevexGbeMacAllowed1.FirmwareVersion = 0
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
        Me.PortTypeM.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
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
        Me.tpMacTable.Controls.Add(Me.grbMacTable)
        Me.tpMacTable.Location = New System.Drawing.Point(4, 22)
        Me.tpMacTable.Name = "tpMacTable"
        Me.tpMacTable.Size = New System.Drawing.Size(632, 461)
        Me.tpMacTable.TabIndex = 4
        Me.tpMacTable.Text = "MAC Table Entries"
        Me.tpMacTable.UseVisualStyleBackColor = True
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
        Me.ValrevexGbeMacTable1.SubGroup = 0
        Me.ValrevexGbeMacTable1.TabIndex = 614
        Me.ValrevexGbeMacTable1.valrevexDisableText = False
        Me.ValrevexGbeMacTable1.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacTable1.valrevexGrpIndex = 57
        Me.ValrevexGbeMacTable1.FirmwareVersion = 0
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
        Me.CurrentPvid.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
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
        Me.PvlanInDot1QMode.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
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
        Me.TabTraffPass.Controls.Add(Me.grbTrafficPassed)
        Me.TabTraffPass.Location = New System.Drawing.Point(4, 23)
        Me.TabTraffPass.Name = "TabTraffPass"
        Me.TabTraffPass.Size = New System.Drawing.Size(680, 583)
        Me.TabTraffPass.TabIndex = 16
        Me.TabTraffPass.Text = "Passed"
        Me.TabTraffPass.UseVisualStyleBackColor = True
        '
        'grbTrafficPassed
        '
        Me.grbTrafficPassed.Controls.Add(Me.FwVersion9)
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
        'FwVersion9
        '
        Me.FwVersion9.BackColor = System.Drawing.SystemColors.Control
        Me.FwVersion9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion9.ForeColor = System.Drawing.Color.Black
        Me.FwVersion9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FwVersion9.Location = New System.Drawing.Point(460, 359)
        Me.FwVersion9.Name = "FwVersion9"
        Me.FwVersion9.Size = New System.Drawing.Size(48, 21)
        Me.FwVersion9.TabIndex = 868
        Me.FwVersion9.Text = "-"
        Me.FwVersion9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion9.valrevexDisableBackColor = False
        Me.FwVersion9.valrevexDisableText = False
        Me.FwVersion9.valrevexDpName = "Firmware Version"
        Me.FwVersion9.valrevexGrpIndex = 1
        Me.FwVersion9.Visible = False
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
        Me.TabTraffLost.Controls.Add(Me.grbTrafficLost)
        Me.TabTraffLost.Location = New System.Drawing.Point(4, 23)
        Me.TabTraffLost.Name = "TabTraffLost"
        Me.TabTraffLost.Size = New System.Drawing.Size(680, 583)
        Me.TabTraffLost.TabIndex = 17
        Me.TabTraffLost.Text = "Lost"
        Me.TabTraffLost.UseVisualStyleBackColor = True
        '
        'grbTrafficLost
        '
        Me.grbTrafficLost.Controls.Add(Me.FwVersion10)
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
        'FwVersion10
        '
        Me.FwVersion10.BackColor = System.Drawing.SystemColors.Control
        Me.FwVersion10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion10.ForeColor = System.Drawing.Color.Black
        Me.FwVersion10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FwVersion10.Location = New System.Drawing.Point(460, 356)
        Me.FwVersion10.Name = "FwVersion10"
        Me.FwVersion10.Size = New System.Drawing.Size(48, 21)
        Me.FwVersion10.TabIndex = 868
        Me.FwVersion10.Text = "-"
        Me.FwVersion10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion10.valrevexDisableBackColor = False
        Me.FwVersion10.valrevexDisableText = False
        Me.FwVersion10.valrevexDpName = "Firmware Version"
        Me.FwVersion10.valrevexGrpIndex = 1
        Me.FwVersion10.Visible = False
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
        Me.Tdm2.Location = New System.Drawing.Point(114, 18)
        Me.Tdm2.Name = "Tdm2"
        Me.Tdm2.Size = New System.Drawing.Size(88, 18)
        Me.Tdm2.TabIndex = 2
        Me.Tdm2.Text = "TDM pipe #2"
        '
        'Tdm1
        '
        Me.Tdm1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tdm1.Checked = True
        Me.Tdm1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tdm1.Location = New System.Drawing.Point(8, 18)
        Me.Tdm1.Name = "Tdm1"
        Me.Tdm1.Size = New System.Drawing.Size(88, 18)
        Me.Tdm1.TabIndex = 1
        Me.Tdm1.TabStop = True
        Me.Tdm1.Text = "TDM pipe #1"
        '
        'clrQueueCounts1
        '
        Me.clrQueueCounts1.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrQueueCounts1.BackColor = System.Drawing.SystemColors.Control
        Me.clrQueueCounts1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrQueueCounts1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrQueueCounts1.ForeColor = System.Drawing.Color.Black
        Me.clrQueueCounts1.Location = New System.Drawing.Point(246, 356)
        Me.clrQueueCounts1.Name = "clrQueueCounts1"
        Me.clrQueueCounts1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrQueueCounts1.Size = New System.Drawing.Size(124, 21)
        Me.clrQueueCounts1.TabIndex = 731
        Me.clrQueueCounts1.Text = "Clear Queue Counts"
        Me.clrQueueCounts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrQueueCounts1.UseVisualStyleBackColor = False
        Me.clrQueueCounts1.valrevexDisableBackColor = False
        Me.clrQueueCounts1.valrevexDisableText = False
        Me.clrQueueCounts1.valrevexDpName = "clrTdm1Counts"
        Me.clrQueueCounts1.valrevexGrpIndex = 55
        '
        'TabAdvanced
        '
        Me.TabAdvanced.Controls.Add(Me.grbAdvancedMessage)
        Me.TabAdvanced.Controls.Add(Me.grbPTunkAssignments)
        Me.TabAdvanced.Location = New System.Drawing.Point(4, 23)
        Me.TabAdvanced.Name = "TabAdvanced"
        Me.TabAdvanced.Size = New System.Drawing.Size(680, 583)
        Me.TabAdvanced.TabIndex = 22
        Me.TabAdvanced.Text = "Advanced"
        Me.TabAdvanced.UseVisualStyleBackColor = True
        '
        'grbAdvancedMessage
        '
        Me.grbAdvancedMessage.Controls.Add(Me.lblMessage2)
        Me.grbAdvancedMessage.Controls.Add(Me.lblMessage1)
        Me.grbAdvancedMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAdvancedMessage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbAdvancedMessage.Location = New System.Drawing.Point(44, 8)
        Me.grbAdvancedMessage.Name = "grbAdvancedMessage"
        Me.grbAdvancedMessage.Size = New System.Drawing.Size(568, 111)
        Me.grbAdvancedMessage.TabIndex = 355
        Me.grbAdvancedMessage.TabStop = False
        '
        'lblMessage2
        '
        Me.lblMessage2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblMessage2.Location = New System.Drawing.Point(54, 54)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(446, 48)
        Me.lblMessage2.TabIndex = 1
        Me.lblMessage2.Text = resources.GetString("lblMessage2.Text")
        Me.lblMessage2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMessage1
        '
        Me.lblMessage1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblMessage1.Location = New System.Drawing.Point(54, 16)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(476, 32)
        Me.lblMessage1.TabIndex = 0
        Me.lblMessage1.Text = "NOTE:  VID assignments below are common for all local ""P-Trunk"" and ""QinP-Trunk"" " & _
            "ports.     Default VID assignment is (4000+(D-PVLAN ID)). Any non-default settings a" & _
            "re shown in bold."
        Me.lblMessage1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbPTunkAssignments
        '
        Me.grbPTunkAssignments.Controls.Add(Me.FwVersion11)
        Me.grbPTunkAssignments.Controls.Add(Me.cmdSetDefaults)
        Me.grbPTunkAssignments.Controls.Add(Me.ValrevexGbePTrunk1)
        Me.grbPTunkAssignments.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbPTunkAssignments.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPTunkAssignments.Location = New System.Drawing.Point(44, 130)
        Me.grbPTunkAssignments.Name = "grbPTunkAssignments"
        Me.grbPTunkAssignments.Size = New System.Drawing.Size(568, 398)
        Me.grbPTunkAssignments.TabIndex = 354
        Me.grbPTunkAssignments.TabStop = False
        Me.grbPTunkAssignments.Text = "VID assignments for D-PVLAN trunks"
        '
        'FwVersion11
        '
        Me.FwVersion11.BackColor = System.Drawing.SystemColors.Control
        Me.FwVersion11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion11.ForeColor = System.Drawing.Color.Black
        Me.FwVersion11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FwVersion11.Location = New System.Drawing.Point(494, 367)
        Me.FwVersion11.Name = "FwVersion11"
        Me.FwVersion11.Size = New System.Drawing.Size(48, 21)
        Me.FwVersion11.TabIndex = 858
        Me.FwVersion11.Text = "-"
        Me.FwVersion11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion11.valrevexDisableBackColor = False
        Me.FwVersion11.valrevexDisableText = False
        Me.FwVersion11.valrevexDpName = "Firmware Version"
        Me.FwVersion11.valrevexGrpIndex = 1
        Me.FwVersion11.Visible = False
        '
        'cmdSetDefaults
        '
        Me.cmdSetDefaults.Appearance = System.Windows.Forms.Appearance.Button
        Me.cmdSetDefaults.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetDefaults.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSetDefaults.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdSetDefaults.ForeColor = System.Drawing.Color.Black
        Me.cmdSetDefaults.Location = New System.Drawing.Point(288, 364)
        Me.cmdSetDefaults.Name = "cmdSetDefaults"
        Me.cmdSetDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetDefaults.Size = New System.Drawing.Size(88, 24)
        Me.cmdSetDefaults.TabIndex = 857
        Me.cmdSetDefaults.Text = "Defaults"
        Me.cmdSetDefaults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdSetDefaults.UseVisualStyleBackColor = False
        Me.cmdSetDefaults.valrevexDisableBackColor = False
        Me.cmdSetDefaults.valrevexDisableText = False
        Me.cmdSetDefaults.valrevexDpName = "SetDefaults"
        Me.cmdSetDefaults.valrevexGrpIndex = 55
        Me.cmdSetDefaults.Visible = False
        '
        'ValrevexGbePTrunk1
        '
        Me.ValrevexGbePTrunk1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbePTrunk1.Location = New System.Drawing.Point(18, 18)
        Me.ValrevexGbePTrunk1.Name = "ValrevexGbePTrunk1"
        Me.ValrevexGbePTrunk1.Size = New System.Drawing.Size(540, 340)
        Me.ValrevexGbePTrunk1.TabIndex = 0
        Me.ValrevexGbePTrunk1.valrevexGrpIndex = 15
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'cmdPreset
        '
        Me.cmdPreset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPreset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreset.Location = New System.Drawing.Point(163, 104)
        Me.cmdPreset.Name = "cmdPreset"
        Me.cmdPreset.Size = New System.Drawing.Size(75, 23)
        Me.cmdPreset.TabIndex = 1
        Me.cmdPreset.Text = "OK"
        Me.cmdPreset.UseVisualStyleBackColor = False
        '
        'EtherType
        '
        Me.EtherType.BackColor = System.Drawing.SystemColors.Window
        Me.EtherType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtherType.ForeColor = System.Drawing.Color.Black
        Me.EtherType.Location = New System.Drawing.Point(40, 37)
        Me.EtherType.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EtherType.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EtherType.Name = "EtherType"
        Me.EtherType.Size = New System.Drawing.Size(64, 21)
        Me.EtherType.TabIndex = 851
        Me.EtherType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EtherType.valrevexDpMax = 65535
        Me.EtherType.valrevexDpMin = 0
        Me.EtherType.valrevexDpName = "EtherType"
        Me.EtherType.valrevexGrpIndex = 3
        Me.EtherType.Visible = False
        '
        'Eth1000
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "Eth1000"
        Me.Size = New System.Drawing.Size(704, 694)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.grbTdmMonitor.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPorts.ResumeLayout(False)
        Me.grbPaddleboard.ResumeLayout(False)
        Me.grbPeaks.ResumeLayout(False)
        Me.grbSlots.ResumeLayout(False)
        Me.TabTdm.ResumeLayout(False)
        Me.grbLoadDefaults.ResumeLayout(False)
        Me.grbSecurity.ResumeLayout(False)
        Me.grbNetworkSetup.ResumeLayout(False)
        Me.grbTdmSetup.ResumeLayout(False)
        Me.TabLine.ResumeLayout(False)
        Me.grbSide.ResumeLayout(False)
        Me.grbTdm.ResumeLayout(False)
        Me.grbLine.ResumeLayout(False)
        Me.TabSummary.ResumeLayout(False)
        Me.grbEther.ResumeLayout(False)
        Me.grbLearnSetup.ResumeLayout(False)
        Me.TabDetails.ResumeLayout(False)
        Me.grbOutputRateLimit.ResumeLayout(False)
        Me.grbPortStatus.ResumeLayout(False)
        Me.grbRateLimit.ResumeLayout(False)
        Me.grbPriorityAlg.ResumeLayout(False)
        Me.grbPortConfig.ResumeLayout(False)
        Me.grbPortSel1.ResumeLayout(False)
        Me.grbSfpStatus.ResumeLayout(False)
        Me.TabQvLans.ResumeLayout(False)
        Me.grbPortSel2.ResumeLayout(False)
        Me.grbPvlanMembers.ResumeLayout(False)
        Me.Pvpanel.ResumeLayout(False)
        Me.grbPortType.ResumeLayout(False)
        CType(Me.DfltQvid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DfltQvid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDefaultId.ResumeLayout(False)
        CType(Me.DefaultQvid9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbFiltering.ResumeLayout(False)
        Me.grbQVLanStaticMembers.ResumeLayout(False)
        Me.QvPanel.ResumeLayout(False)
        Me.TabControlQinQ.ResumeLayout(False)
        Me.tabQvlansQ.ResumeLayout(False)
        Me.TabPortStats.ResumeLayout(False)
        Me.grbStatsMode.ResumeLayout(False)
        Me.grbPortSel.ResumeLayout(False)
        Me.grbPortConfig01.ResumeLayout(False)
        Me.grbFrameCounts.ResumeLayout(False)
        CType(Me.Multi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMacTable.ResumeLayout(False)
        Me.grbMacSetup1.ResumeLayout(False)
        Me.MacTabControl.ResumeLayout(False)
        Me.tpAllowed.ResumeLayout(False)
        Me.grbAllowedSel.ResumeLayout(False)
        Me.grbAllowed.ResumeLayout(False)
        Me.grbEdit.ResumeLayout(False)
        Me.tpMacTable.ResumeLayout(False)
        Me.grbMacTable.ResumeLayout(False)
        CType(Me.QvidSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvLanSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMacToDelete.ResumeLayout(False)
        Me.TabTraffPass.ResumeLayout(False)
        Me.grbTrafficPassed.ResumeLayout(False)
        Me.grbTdmSel.ResumeLayout(False)
        Me.TabTraffLost.ResumeLayout(False)
        Me.grbTrafficLost.ResumeLayout(False)
        Me.grbTdmSelect.ResumeLayout(False)
        Me.TabAdvanced.ResumeLayout(False)
        Me.grbAdvancedMessage.ResumeLayout(False)
        Me.grbPTunkAssignments.ResumeLayout(False)
        CType(Me.EtherType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
