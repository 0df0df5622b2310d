Imports System.ComponentModel.TypeConverter
Imports ValrevexControls.UserConverter
Imports VALREVEX.valrevexAlarms

Partial Public Class CDAX
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'OpModeAwake
        '
        Me.OpModeAwake.valrevexDpMax = 0
        Me.OpModeAwake.valrevexDpMin = 0
        Me.OpModeAwake.valrevexDpName = "OpModeAwake"
        Me.OpModeAwake.valrevexGrpIndex = 1
        '
        'UnitMode
        '
        Me.UnitMode.BackColor = System.Drawing.SystemColors.Control
        Me.UnitMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitMode.ForeColor = System.Drawing.Color.Black
        Me.UnitMode.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitMode.Location = New System.Drawing.Point(67, 39)
        Me.UnitMode.Name = "UnitMode"
        Me.UnitMode.Size = New System.Drawing.Size(85, 21)
        Me.UnitMode.TabIndex = 546
        Me.UnitMode.Text = "-"
        Me.UnitMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitMode.valrevexDisableBackColor = False
        Me.UnitMode.valrevexDisableText = False
        Me.UnitMode.valrevexDpName = "UnitMode"
        Me.UnitMode.valrevexGrpIndex = 1
        '
        'lblUnitMode
        '
        Me.lblUnitMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitMode.Location = New System.Drawing.Point(6, 39)
        Me.lblUnitMode.Name = "lblUnitMode"
        Me.lblUnitMode.Size = New System.Drawing.Size(88, 19)
        Me.lblUnitMode.TabIndex = 545
        Me.lblUnitMode.Text = "PDH"
        Me.lblUnitMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitMode.valrevexDpName = "UnitMode"
        Me.lblUnitMode.valrevexGrpIndex = 1
        '
        'OpModeSleep
        '
        Me.OpModeSleep.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeSleep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeSleep.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeSleep.ForeColor = System.Drawing.Color.Black
        Me.OpModeSleep.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpModeSleep.ItemHeight = 13
        Me.OpModeSleep.Location = New System.Drawing.Point(67, 17)
        Me.OpModeSleep.MaxDropDownItems = 20
        Me.OpModeSleep.Name = "OpModeSleep"
        Me.OpModeSleep.Size = New System.Drawing.Size(85, 21)
        Me.OpModeSleep.TabIndex = 544
        Me.OpModeSleep.ValuesToDiscard = Nothing
        Me.OpModeSleep.ValuesToKeep = Nothing
        Me.OpModeSleep.valrevexDisableText = False
        Me.OpModeSleep.valrevexDpAdditionalValue = Nothing
        Me.OpModeSleep.valrevexDpMax = 0
        Me.OpModeSleep.valrevexDpMin = 0
        Me.OpModeSleep.valrevexDpName = "OpModeSleep"
        Me.OpModeSleep.valrevexGrpIndex = 1
        '
        'lblOpMode
        '
        Me.lblOpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpMode.Location = New System.Drawing.Point(6, 18)
        Me.lblOpMode.Name = "lblOpMode"
        Me.lblOpMode.Size = New System.Drawing.Size(88, 19)
        Me.lblOpMode.TabIndex = 542
        Me.lblOpMode.Text = "Operation"
        Me.lblOpMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpMode.valrevexDpName = "OpModeAwake"
        Me.lblOpMode.valrevexGrpIndex = 1
        '
        'TabCrossConnect
        '
        Me.TabCrossConnect.Controls.Add(Me.grbCrossConnect)
        Me.TabCrossConnect.Location = New System.Drawing.Point(4, 23)
        Me.TabCrossConnect.Name = "TabCrossConnect"
        Me.TabCrossConnect.Size = New System.Drawing.Size(596, 488)
        Me.TabCrossConnect.TabIndex = 7
        Me.TabCrossConnect.Text = "Cross-Connect"
        '
        'grbCrossConnect
        '
        Me.grbCrossConnect.Controls.Add(Me.Label7)
        Me.grbCrossConnect.Controls.Add(Me.Label8)
        Me.grbCrossConnect.Controls.Add(Me.Label9)
        Me.grbCrossConnect.Controls.Add(Me.Label10)
        Me.grbCrossConnect.Controls.Add(Me.ColumnChNums)
        Me.grbCrossConnect.Controls.Add(Me.PortPColumn)
        Me.grbCrossConnect.Controls.Add(Me.PortQColumn)
        Me.grbCrossConnect.Controls.Add(Me.PortRColumn)
        Me.grbCrossConnect.Controls.Add(Me.PortSColumn)
        Me.grbCrossConnect.Controls.Add(Me.Label6)
        Me.grbCrossConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grbCrossConnect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbCrossConnect.Location = New System.Drawing.Point(0, -6)
        Me.grbCrossConnect.Name = "grbCrossConnect"
        Me.grbCrossConnect.Size = New System.Drawing.Size(594, 438)
        Me.grbCrossConnect.TabIndex = 6
        Me.grbCrossConnect.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(318, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 16)
        Me.Label7.TabIndex = 577
        Me.Label7.Text = "Port Q"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(454, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 16)
        Me.Label8.TabIndex = 576
        Me.Label8.Text = "Port P"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(182, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 16)
        Me.Label9.TabIndex = 575
        Me.Label9.Text = "Port R"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(46, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 16)
        Me.Label10.TabIndex = 574
        Me.Label10.Text = "Port S"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 12
        Me.ColumnChNums.Location = New System.Drawing.Point(8, 47)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 24
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 289)
        Me.ColumnChNums.TabIndex = 617
        '
        'PortPColumn
        '
        Me.PortPColumn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PortPColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PortPColumn.CDAX_E1_v2_Firmware = False
        Me.PortPColumn.ContextMenu = Me.cmSlot
        Me.PortPColumn.ContextMenuChan = Me.cmPort
        Me.PortPColumn.E1Protection = Global.VALREVEX.UnitE1Protection.None
        Me.PortPColumn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortPColumn.GetDropPorts = Nothing
        Me.PortPColumn.Location = New System.Drawing.Point(453, 24)
        Me.PortPColumn.Name = "PortPColumn"
        Me.PortPColumn.Size = New System.Drawing.Size(136, 408)
        Me.PortPColumn.SlotsAssigned = False
        Me.PortPColumn.TabIndex = 4
        Me.PortPColumn.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.PortPColumn.valrevexDpArrayIndex = 3
        Me.PortPColumn.valrevexDpName = "PortP"
        Me.PortPColumn.valrevexGrpIndex = 3
        '
        'cmSlot
        '
        Me.cmSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.bulkslot1, Me.bulkslot2, Me.bulkslot3, Me.bulkslot4, Me.bulkslot5, Me.bulkslot6, Me.bulkslot7, Me.MenuItem1, Me.bulkslotClear})
        '
        'bulkslot1
        '
        Me.bulkslot1.Index = 0
        Me.bulkslot1.Text = "Slot 1"
        '
        'bulkslot2
        '
        Me.bulkslot2.Index = 1
        Me.bulkslot2.Text = "Slot 2"
        '
        'bulkslot3
        '
        Me.bulkslot3.Index = 2
        Me.bulkslot3.Text = "Slot 3"
        '
        'bulkslot4
        '
        Me.bulkslot4.Index = 3
        Me.bulkslot4.Text = "Slot 4"
        '
        'bulkslot5
        '
        Me.bulkslot5.Index = 4
        Me.bulkslot5.Text = "Slot 5"
        '
        'bulkslot6
        '
        Me.bulkslot6.Index = 5
        Me.bulkslot6.Text = "Slot 6"
        '
        'bulkslot7
        '
        Me.bulkslot7.Index = 6
        Me.bulkslot7.Text = "Slot 7"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        Me.MenuItem1.Text = "-"
        '
        'bulkslotClear
        '
        Me.bulkslotClear.Index = 8
        Me.bulkslotClear.Text = "Clear Port"
        '
        'cmPort
        '
        Me.cmPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearCh, Me.ConnectCh, Me.HpCh, Me.sep1, Me.ClearPort, Me.ConnectPort, Me.HpPort, Me.HpPtmChA, Me.HpPtmChB, Me.MenuItem4, Me.SetToNMS, Me.MenuItem2, Me.SetToCleared, Me.SetAllToCleared, Me.ResetAllCleared, Me.MenuItem6, Me.SetToPRBS, Me.SetAllToPRBS, Me.ResetAllPRBS, Me.MenuItem5, Me.ClearTable})
        '
        'ClearCh
        '
        Me.ClearCh.Index = 0
        Me.ClearCh.Text = "Clear x,x"
        '
        'ConnectCh
        '
        Me.ConnectCh.Index = 1
        Me.ConnectCh.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vc1})
        Me.ConnectCh.Text = "Connect x,x"
        '
        'vc1
        '
        Me.vc1.Index = 0
        Me.vc1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Ch1, Me.Ch2, Me.Ch3, Me.Ch4, Me.Ch5, Me.Ch6, Me.Ch7, Me.Ch8, Me.Ch9, Me.Ch10, Me.Ch11, Me.Ch12, Me.Ch13, Me.Ch14, Me.Ch15, Me.Ch16, Me.Ch17, Me.Ch18, Me.Ch19, Me.Ch20, Me.Ch21, Me.Ch22, Me.Ch23, Me.Ch24})
        Me.vc1.Text = "Slot 1"
        '
        'Ch1
        '
        Me.Ch1.Index = 0
        Me.Ch1.Text = "Ch 1"
        '
        'Ch2
        '
        Me.Ch2.Index = 1
        Me.Ch2.Text = "Ch 2"
        '
        'Ch3
        '
        Me.Ch3.Index = 2
        Me.Ch3.Text = "Ch 3"
        '
        'Ch4
        '
        Me.Ch4.Index = 3
        Me.Ch4.Text = "Ch 4"
        '
        'Ch5
        '
        Me.Ch5.Index = 4
        Me.Ch5.Text = "Ch 5"
        '
        'Ch6
        '
        Me.Ch6.Index = 5
        Me.Ch6.Text = "Ch 6"
        '
        'Ch7
        '
        Me.Ch7.Index = 6
        Me.Ch7.Text = "Ch 7"
        '
        'Ch8
        '
        Me.Ch8.Index = 7
        Me.Ch8.Text = "Ch 8"
        '
        'Ch9
        '
        Me.Ch9.Index = 8
        Me.Ch9.Text = "Ch 9"
        '
        'Ch10
        '
        Me.Ch10.Index = 9
        Me.Ch10.Text = "Ch 10"
        '
        'Ch11
        '
        Me.Ch11.Index = 10
        Me.Ch11.Text = "Ch 11"
        '
        'Ch12
        '
        Me.Ch12.Index = 11
        Me.Ch12.Text = "Ch 12"
        '
        'Ch13
        '
        Me.Ch13.Index = 12
        Me.Ch13.Text = "Ch 13"
        '
        'Ch14
        '
        Me.Ch14.Index = 13
        Me.Ch14.Text = "Ch 14"
        '
        'Ch15
        '
        Me.Ch15.Index = 14
        Me.Ch15.Text = "Ch 15"
        '
        'Ch16
        '
        Me.Ch16.Index = 15
        Me.Ch16.Text = "Ch 16"
        '
        'Ch17
        '
        Me.Ch17.Index = 16
        Me.Ch17.Text = "Ch 17"
        '
        'Ch18
        '
        Me.Ch18.Index = 17
        Me.Ch18.Text = "Ch 18"
        '
        'Ch19
        '
        Me.Ch19.Index = 18
        Me.Ch19.Text = "Ch 19"
        '
        'Ch20
        '
        Me.Ch20.Index = 19
        Me.Ch20.Text = "Ch 20"
        '
        'Ch21
        '
        Me.Ch21.Index = 20
        Me.Ch21.Text = "Ch 21"
        '
        'Ch22
        '
        Me.Ch22.Index = 21
        Me.Ch22.Text = "Ch 22"
        '
        'Ch23
        '
        Me.Ch23.Index = 22
        Me.Ch23.Text = "Ch 23"
        '
        'Ch24
        '
        Me.Ch24.Index = 23
        Me.Ch24.Text = "Ch 24"
        '
        'HpCh
        '
        Me.HpCh.Index = 2
        Me.HpCh.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.hp1})
        Me.HpCh.Text = "Hairpin x,x"
        '
        'hp1
        '
        Me.hp1.Index = 0
        Me.hp1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Chp1, Me.Chp2, Me.Chp3, Me.Chp4, Me.Chp5, Me.Chp6, Me.Chp7, Me.Chp8, Me.Chp9, Me.Chp10, Me.Chp11, Me.Chp12, Me.Chp13, Me.Chp14, Me.Chp15, Me.Chp16, Me.Chp17, Me.Chp18, Me.Chp19, Me.Chp20, Me.Chp21, Me.Chp22, Me.Chp23, Me.Chp24, Me.Chp25, Me.Chp26, Me.Chp27, Me.Chp28, Me.Chp29, Me.Chp30})
        Me.hp1.Text = "Port S"
        '
        'Chp1
        '
        Me.Chp1.Index = 0
        Me.Chp1.Text = "Ch 1"
        '
        'Chp2
        '
        Me.Chp2.Index = 1
        Me.Chp2.Text = "Ch 2"
        '
        'Chp3
        '
        Me.Chp3.Index = 2
        Me.Chp3.Text = "Ch 3"
        '
        'Chp4
        '
        Me.Chp4.Index = 3
        Me.Chp4.Text = "Ch 4"
        '
        'Chp5
        '
        Me.Chp5.Index = 4
        Me.Chp5.Text = "Ch 5"
        '
        'Chp6
        '
        Me.Chp6.Index = 5
        Me.Chp6.Text = "Ch 6"
        '
        'Chp7
        '
        Me.Chp7.Index = 6
        Me.Chp7.Text = "Ch 7"
        '
        'Chp8
        '
        Me.Chp8.Index = 7
        Me.Chp8.Text = "Ch 8"
        '
        'Chp9
        '
        Me.Chp9.Index = 8
        Me.Chp9.Text = "Ch 9"
        '
        'Chp10
        '
        Me.Chp10.Index = 9
        Me.Chp10.Text = "Ch 10"
        '
        'Chp11
        '
        Me.Chp11.Index = 10
        Me.Chp11.Text = "Ch 11"
        '
        'Chp12
        '
        Me.Chp12.Index = 11
        Me.Chp12.Text = "Ch 12"
        '
        'Chp13
        '
        Me.Chp13.Index = 12
        Me.Chp13.Text = "Ch 13"
        '
        'Chp14
        '
        Me.Chp14.Index = 13
        Me.Chp14.Text = "Ch 14"
        '
        'Chp15
        '
        Me.Chp15.Index = 14
        Me.Chp15.Text = "Ch 15"
        '
        'Chp16
        '
        Me.Chp16.Index = 15
        Me.Chp16.Text = "Ch 16"
        '
        'Chp17
        '
        Me.Chp17.Index = 16
        Me.Chp17.Text = "Ch 17"
        '
        'Chp18
        '
        Me.Chp18.Index = 17
        Me.Chp18.Text = "Ch 18"
        '
        'Chp19
        '
        Me.Chp19.Index = 18
        Me.Chp19.Text = "Ch 19"
        '
        'Chp20
        '
        Me.Chp20.Index = 19
        Me.Chp20.Text = "Ch 20"
        '
        'Chp21
        '
        Me.Chp21.Index = 20
        Me.Chp21.Text = "Ch 21"
        '
        'Chp22
        '
        Me.Chp22.Index = 21
        Me.Chp22.Text = "Ch 22"
        '
        'Chp23
        '
        Me.Chp23.Index = 22
        Me.Chp23.Text = "Ch 23"
        '
        'Chp24
        '
        Me.Chp24.Index = 23
        Me.Chp24.Text = "Ch 24"
        '
        'Chp25
        '
        Me.Chp25.Index = 24
        Me.Chp25.Text = "Ch 25"
        '
        'Chp26
        '
        Me.Chp26.Index = 25
        Me.Chp26.Text = "Ch 26"
        '
        'Chp27
        '
        Me.Chp27.Index = 26
        Me.Chp27.Text = "Ch 27"
        '
        'Chp28
        '
        Me.Chp28.Index = 27
        Me.Chp28.Text = "Ch 28"
        '
        'Chp29
        '
        Me.Chp29.Index = 28
        Me.Chp29.Text = "Ch 29"
        '
        'Chp30
        '
        Me.Chp30.Index = 29
        Me.Chp30.Text = "Ch 30"
        '
        'sep1
        '
        Me.sep1.Index = 3
        Me.sep1.Text = "-"
        '
        'ClearPort
        '
        Me.ClearPort.Index = 4
        Me.ClearPort.Text = "Clear Port"
        '
        'ConnectPort
        '
        Me.ConnectPort.Index = 5
        Me.ConnectPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Slot1, Me.Slot2, Me.Slot3, Me.Slot4, Me.Slot5, Me.Slot6, Me.Slot7})
        Me.ConnectPort.Text = "Connect Port"
        '
        'Slot1
        '
        Me.Slot1.Index = 0
        Me.Slot1.Text = "Slot 1"
        '
        'Slot2
        '
        Me.Slot2.Index = 1
        Me.Slot2.Text = "Slot 2"
        '
        'Slot3
        '
        Me.Slot3.Index = 2
        Me.Slot3.Text = "Slot 3"
        '
        'Slot4
        '
        Me.Slot4.Index = 3
        Me.Slot4.Text = "Slot 4"
        '
        'Slot5
        '
        Me.Slot5.Index = 4
        Me.Slot5.Text = "Slot 5"
        '
        'Slot6
        '
        Me.Slot6.Index = 5
        Me.Slot6.Text = "Slot 6"
        '
        'Slot7
        '
        Me.Slot7.Index = 6
        Me.Slot7.Text = "Slot 7"
        '
        'HpPort
        '
        Me.HpPort.Index = 6
        Me.HpPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HpS, Me.HpR, Me.HpQ, Me.HpP})
        Me.HpPort.Text = "Hairpin Port"
        '
        'HpS
        '
        Me.HpS.Index = 0
        Me.HpS.Text = "Port-S"
        '
        'HpR
        '
        Me.HpR.Index = 1
        Me.HpR.Text = "Port-R"
        '
        'HpQ
        '
        Me.HpQ.Index = 2
        Me.HpQ.Text = "Port-Q"
        '
        'HpP
        '
        Me.HpP.Index = 3
        Me.HpP.Text = "Port-P"
        '
        'HpPtmChA
        '
        Me.HpPtmChA.Index = 7
        Me.HpPtmChA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PtmSiteChA, Me.EndPtmPortQChA, Me.EndPtmPortPChA})
        Me.HpPtmChA.Text = "Hairpin-PTM (Channel A)"
        '
        'PtmSiteChA
        '
        Me.PtmSiteChA.Index = 0
        Me.PtmSiteChA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PtmSiteChACh1})
        Me.PtmSiteChA.Text = "Intermediate PTM site"
        '
        'PtmSiteChACh1
        '
        Me.PtmSiteChACh1.Index = 0
        Me.PtmSiteChACh1.Text = "Ports Q&P, Ch 1"
        '
        'EndPtmPortQChA
        '
        Me.EndPtmPortQChA.Index = 1
        Me.EndPtmPortQChA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PortQChACh1})
        Me.EndPtmPortQChA.Text = "End PTM site connected through Port Q" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'PortQChACh1
        '
        Me.PortQChACh1.Index = 0
        Me.PortQChACh1.Text = "Port Q, Ch 1"
        '
        'EndPtmPortPChA
        '
        Me.EndPtmPortPChA.Index = 2
        Me.EndPtmPortPChA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PortPChACh1})
        Me.EndPtmPortPChA.Text = "End PTM site connected through Port P"
        '
        'PortPChACh1
        '
        Me.PortPChACh1.Index = 0
        Me.PortPChACh1.Text = "Port P, Ch 1"
        '
        'HpPtmChB
        '
        Me.HpPtmChB.Index = 8
        Me.HpPtmChB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PtmSiteChB, Me.EndPtmPortQChB, Me.EndPtmPortPChB})
        Me.HpPtmChB.Text = "Hairpin-PTM (Channel B)"
        '
        'PtmSiteChB
        '
        Me.PtmSiteChB.Index = 0
        Me.PtmSiteChB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PtmSiteChBCh1})
        Me.PtmSiteChB.Text = "Intermediate PTM site"
        '
        'PtmSiteChBCh1
        '
        Me.PtmSiteChBCh1.Index = 0
        Me.PtmSiteChBCh1.Text = "Ports Q&P, Ch 1"
        '
        'EndPtmPortQChB
        '
        Me.EndPtmPortQChB.Index = 1
        Me.EndPtmPortQChB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PortQChBCh1})
        Me.EndPtmPortQChB.Text = "End PTM site connected through Port Q" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'PortQChBCh1
        '
        Me.PortQChBCh1.Index = 0
        Me.PortQChBCh1.Text = "Port Q, Ch 1"
        '
        'EndPtmPortPChB
        '
        Me.EndPtmPortPChB.Index = 2
        Me.EndPtmPortPChB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PortPChBCh1})
        Me.EndPtmPortPChB.Text = "End PTM site connected through Port P"
        '
        'PortPChBCh1
        '
        Me.PortPChBCh1.Index = 0
        Me.PortPChBCh1.Text = "Port P, Ch 1"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 9
        Me.MenuItem4.Text = "-"
        '
        'SetToNMS
        '
        Me.SetToNMS.Index = 10
        Me.SetToNMS.Text = "Set to NMS"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 11
        Me.MenuItem2.Text = "-"
        '
        'SetToCleared
        '
        Me.SetToCleared.Index = 12
        Me.SetToCleared.Text = "Set to Cleared"
        '
        'SetAllToCleared
        '
        Me.SetAllToCleared.Index = 13
        Me.SetAllToCleared.Text = "Set All to Cleared"
        '
        'ResetAllCleared
        '
        Me.ResetAllCleared.Index = 14
        Me.ResetAllCleared.Text = "Reset All Cleared"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 15
        Me.MenuItem6.Text = "-"
        '
        'SetToPRBS
        '
        Me.SetToPRBS.Index = 16
        Me.SetToPRBS.Text = "Set as PRBS Channel"
        '
        'SetAllToPRBS
        '
        Me.SetAllToPRBS.Index = 17
        Me.SetAllToPRBS.Text = "Set All as PRBS Channel"
        '
        'ResetAllPRBS
        '
        Me.ResetAllPRBS.Index = 18
        Me.ResetAllPRBS.Text = "Reset All PRBS Channels"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 19
        Me.MenuItem5.Text = "-"
        '
        'ClearTable
        '
        Me.ClearTable.Index = 20
        Me.ClearTable.Text = "Clear All Channel Connections"
        '
        'PortQColumn
        '
        Me.PortQColumn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PortQColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PortQColumn.CDAX_E1_v2_Firmware = False
        Me.PortQColumn.ContextMenu = Me.cmSlot
        Me.PortQColumn.ContextMenuChan = Me.cmPort
        Me.PortQColumn.E1Protection = Global.VALREVEX.UnitE1Protection.None
        Me.PortQColumn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortQColumn.GetDropPorts = Nothing
        Me.PortQColumn.Location = New System.Drawing.Point(317, 24)
        Me.PortQColumn.Name = "PortQColumn"
        Me.PortQColumn.Size = New System.Drawing.Size(136, 408)
        Me.PortQColumn.SlotsAssigned = False
        Me.PortQColumn.TabIndex = 3
        Me.PortQColumn.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.PortQColumn.valrevexDpArrayIndex = 2
        Me.PortQColumn.valrevexDpName = "PortQ"
        Me.PortQColumn.valrevexGrpIndex = 3
        '
        'PortRColumn
        '
        Me.PortRColumn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PortRColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PortRColumn.CDAX_E1_v2_Firmware = False
        Me.PortRColumn.ContextMenu = Me.cmSlot
        Me.PortRColumn.ContextMenuChan = Me.cmPort
        Me.PortRColumn.E1Protection = Global.VALREVEX.UnitE1Protection.None
        Me.PortRColumn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortRColumn.GetDropPorts = Nothing
        Me.PortRColumn.Location = New System.Drawing.Point(181, 24)
        Me.PortRColumn.Name = "PortRColumn"
        Me.PortRColumn.Size = New System.Drawing.Size(136, 408)
        Me.PortRColumn.SlotsAssigned = False
        Me.PortRColumn.TabIndex = 2
        Me.PortRColumn.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.PortRColumn.valrevexDpArrayIndex = 1
        Me.PortRColumn.valrevexDpName = "PortR"
        Me.PortRColumn.valrevexGrpIndex = 3
        '
        'PortSColumn
        '
        Me.PortSColumn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PortSColumn.BackColor = System.Drawing.SystemColors.Control
        Me.PortSColumn.CDAX_E1_v2_Firmware = False
        Me.PortSColumn.ContextMenu = Me.cmSlot
        Me.PortSColumn.ContextMenuChan = Me.cmPort
        Me.PortSColumn.E1Protection = Global.VALREVEX.UnitE1Protection.None
        Me.PortSColumn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSColumn.GetDropPorts = Nothing
        Me.PortSColumn.Location = New System.Drawing.Point(45, 24)
        Me.PortSColumn.Name = "PortSColumn"
        Me.PortSColumn.Size = New System.Drawing.Size(136, 408)
        Me.PortSColumn.SlotsAssigned = False
        Me.PortSColumn.TabIndex = 1
        Me.PortSColumn.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.PortSColumn.valrevexDpArrayIndex = 0
        Me.PortSColumn.valrevexDpName = "PortS"
        Me.PortSColumn.valrevexGrpIndex = 3
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 578
        Me.Label6.Text = "Channel"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabChannels
        '
        Me.TabChannels.Controls.Add(Me.grbChans)
        Me.TabChannels.Controls.Add(Me.grbPortSelection)
        Me.TabChannels.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabChannels.Location = New System.Drawing.Point(4, 23)
        Me.TabChannels.Name = "TabChannels"
        Me.TabChannels.Size = New System.Drawing.Size(596, 488)
        Me.TabChannels.TabIndex = 2
        Me.TabChannels.Text = "DS0 Channels"
        Me.TabChannels.ToolTipText = "DS0 Channel Information"
        Me.TabChannels.Visible = False
        '
        'grbChans
        '
        Me.grbChans.Controls.Add(Me.DS0ChannelsS)
        Me.grbChans.Controls.Add(Me.DS0ChannelsP)
        Me.grbChans.Controls.Add(Me.DS0ChannelsQ)
        Me.grbChans.Controls.Add(Me.DS0ChannelsR)
        Me.grbChans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChans.Location = New System.Drawing.Point(72, 55)
        Me.grbChans.Name = "grbChans"
        Me.grbChans.Size = New System.Drawing.Size(443, 428)
        Me.grbChans.TabIndex = 78
        Me.grbChans.TabStop = False
        Me.grbChans.Text = "Channel Unit Information"
        '
        'DS0ChannelsS
        '
        Me.DS0ChannelsS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsS.IsSdh = False
        Me.DS0ChannelsS.Location = New System.Drawing.Point(8, 17)
        Me.DS0ChannelsS.Name = "DS0ChannelsS"
        Me.DS0ChannelsS.Size = New System.Drawing.Size(400, 409)
        Me.DS0ChannelsS.TabIndex = 2
        Me.DS0ChannelsS.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.DS0ChannelsS.valrevexGrpIndex = 4
        Me.DS0ChannelsS.Visible = False
        '
        'DS0ChannelsP
        '
        Me.DS0ChannelsP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsP.IsSdh = False
        Me.DS0ChannelsP.Location = New System.Drawing.Point(8, 17)
        Me.DS0ChannelsP.Name = "DS0ChannelsP"
        Me.DS0ChannelsP.PortIndex = 3
        Me.DS0ChannelsP.Size = New System.Drawing.Size(400, 336)
        Me.DS0ChannelsP.TabIndex = 5
        Me.DS0ChannelsP.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.DS0ChannelsP.valrevexGrpIndex = 4
        Me.DS0ChannelsP.Visible = False
        '
        'DS0ChannelsQ
        '
        Me.DS0ChannelsQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsQ.IsSdh = False
        Me.DS0ChannelsQ.Location = New System.Drawing.Point(8, 17)
        Me.DS0ChannelsQ.Name = "DS0ChannelsQ"
        Me.DS0ChannelsQ.PortIndex = 2
        Me.DS0ChannelsQ.Size = New System.Drawing.Size(400, 336)
        Me.DS0ChannelsQ.TabIndex = 4
        Me.DS0ChannelsQ.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.DS0ChannelsQ.valrevexGrpIndex = 4
        Me.DS0ChannelsQ.Visible = False
        '
        'DS0ChannelsR
        '
        Me.DS0ChannelsR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsR.IsSdh = False
        Me.DS0ChannelsR.Location = New System.Drawing.Point(8, 17)
        Me.DS0ChannelsR.Name = "DS0ChannelsR"
        Me.DS0ChannelsR.PortIndex = 1
        Me.DS0ChannelsR.Size = New System.Drawing.Size(400, 336)
        Me.DS0ChannelsR.TabIndex = 3
        Me.DS0ChannelsR.UnitMode = Global.VALREVEX.UnitPdhMode.E1
        Me.DS0ChannelsR.valrevexGrpIndex = 4
        Me.DS0ChannelsR.Visible = False
        '
        'grbPortSelection
        '
        Me.grbPortSelection.Controls.Add(Me.JvtPortP)
        Me.grbPortSelection.Controls.Add(Me.JvtPortQ)
        Me.grbPortSelection.Controls.Add(Me.JvtPortR)
        Me.grbPortSelection.Controls.Add(Me.JvtPortS)
        Me.grbPortSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSelection.Location = New System.Drawing.Point(72, 6)
        Me.grbPortSelection.Name = "grbPortSelection"
        Me.grbPortSelection.Size = New System.Drawing.Size(443, 44)
        Me.grbPortSelection.TabIndex = 77
        Me.grbPortSelection.TabStop = False
        Me.grbPortSelection.Text = "Port"
        '
        'JvtPortP
        '
        Me.JvtPortP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtPortP.Location = New System.Drawing.Point(340, 16)
        Me.JvtPortP.Name = "JvtPortP"
        Me.JvtPortP.Size = New System.Drawing.Size(62, 22)
        Me.JvtPortP.TabIndex = 3
        Me.JvtPortP.TabStop = True
        Me.JvtPortP.Text = "Port P"
        '
        'JvtPortQ
        '
        Me.JvtPortQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtPortQ.Location = New System.Drawing.Point(240, 16)
        Me.JvtPortQ.Name = "JvtPortQ"
        Me.JvtPortQ.Size = New System.Drawing.Size(62, 22)
        Me.JvtPortQ.TabIndex = 2
        Me.JvtPortQ.TabStop = True
        Me.JvtPortQ.Text = "Port Q"
        '
        'JvtPortR
        '
        Me.JvtPortR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtPortR.Location = New System.Drawing.Point(140, 16)
        Me.JvtPortR.Name = "JvtPortR"
        Me.JvtPortR.Size = New System.Drawing.Size(62, 22)
        Me.JvtPortR.TabIndex = 1
        Me.JvtPortR.TabStop = True
        Me.JvtPortR.Text = "Port R"
        '
        'JvtPortS
        '
        Me.JvtPortS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtPortS.Location = New System.Drawing.Point(40, 16)
        Me.JvtPortS.Name = "JvtPortS"
        Me.JvtPortS.Size = New System.Drawing.Size(62, 22)
        Me.JvtPortS.TabIndex = 0
        Me.JvtPortS.TabStop = True
        Me.JvtPortS.Text = "Port S"
        '
        'TabT1
        '
        Me.TabT1.Controls.Add(Me.grbT1Setup)
        Me.TabT1.Controls.Add(Me.grbT1Test)
        Me.TabT1.Controls.Add(Me.grbT1Monitor)
        Me.TabT1.Location = New System.Drawing.Point(4, 23)
        Me.TabT1.Name = "TabT1"
        Me.TabT1.Size = New System.Drawing.Size(596, 488)
        Me.TabT1.TabIndex = 4
        Me.TabT1.Text = " T1"
        Me.TabT1.ToolTipText = "TIE Connection Information"
        '
        'grbT1Setup
        '
        Me.grbT1Setup.Controls.Add(Me.FramingUS)
        Me.grbT1Setup.Controls.Add(Me.FramingS)
        Me.grbT1Setup.Controls.Add(Me.FramingUP)
        Me.grbT1Setup.Controls.Add(Me.FramingUQ)
        Me.grbT1Setup.Controls.Add(Me.FramingUR)
        Me.grbT1Setup.Controls.Add(Me.PdhTimingS)
        Me.grbT1Setup.Controls.Add(Me.PdhTimingQ)
        Me.grbT1Setup.Controls.Add(Me.PdhTimingR)
        Me.grbT1Setup.Controls.Add(Me.PdhTimingP)
        Me.grbT1Setup.Controls.Add(Me.lblPdhTiming)
        Me.grbT1Setup.Controls.Add(Me.LBOS)
        Me.grbT1Setup.Controls.Add(Me.LBOQ)
        Me.grbT1Setup.Controls.Add(Me.LBOR)
        Me.grbT1Setup.Controls.Add(Me.LBOP)
        Me.grbT1Setup.Controls.Add(Me.LineCodeS)
        Me.grbT1Setup.Controls.Add(Me.LineCodeQ)
        Me.grbT1Setup.Controls.Add(Me.LineCodeR)
        Me.grbT1Setup.Controls.Add(Me.LineCodeP)
        Me.grbT1Setup.Controls.Add(Me.lblLineCode)
        Me.grbT1Setup.Controls.Add(Me.lblLBO)
        Me.grbT1Setup.Controls.Add(Me.FramingQ)
        Me.grbT1Setup.Controls.Add(Me.FramingR)
        Me.grbT1Setup.Controls.Add(Me.FramingP)
        Me.grbT1Setup.Controls.Add(Me.lblT1P)
        Me.grbT1Setup.Controls.Add(Me.lblT1Q)
        Me.grbT1Setup.Controls.Add(Me.lblT1R)
        Me.grbT1Setup.Controls.Add(Me.lblFraming)
        Me.grbT1Setup.Controls.Add(Me.lblT1S)
        Me.grbT1Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbT1Setup.Location = New System.Drawing.Point(12, 6)
        Me.grbT1Setup.Name = "grbT1Setup"
        Me.grbT1Setup.Size = New System.Drawing.Size(570, 116)
        Me.grbT1Setup.TabIndex = 77
        Me.grbT1Setup.TabStop = False
        Me.grbT1Setup.Text = "Setup"
        '
        'FramingUS
        '
        Me.FramingUS.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FramingUS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FramingUS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FramingUS.ForeColor = System.Drawing.Color.Black
        Me.FramingUS.Location = New System.Drawing.Point(96, 24)
        Me.FramingUS.Name = "FramingUS"
        Me.FramingUS.Size = New System.Drawing.Size(116, 21)
        Me.FramingUS.TabIndex = 578
        Me.FramingUS.Text = "Unframed"
        Me.FramingUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FramingS
        '
        Me.FramingS.BackColor = System.Drawing.SystemColors.Control
        Me.FramingS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FramingS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramingS.ForeColor = System.Drawing.Color.Black
        Me.FramingS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.FramingS.ItemHeight = 13
        Me.FramingS.Items.AddRange(New Object() {"ESF", "SF"})
        Me.FramingS.Location = New System.Drawing.Point(96, 24)
        Me.FramingS.MaxDropDownItems = 15
        Me.FramingS.Name = "FramingS"
        Me.FramingS.Size = New System.Drawing.Size(116, 21)
        Me.FramingS.TabIndex = 564
        Me.FramingS.Text = "-"
        Me.FramingS.ValuesToDiscard = Nothing
        Me.FramingS.ValuesToKeep = Nothing
        Me.FramingS.valrevexDisableText = True
        Me.FramingS.valrevexDpAdditionalValue = Nothing
        Me.FramingS.valrevexDpMax = 0
        Me.FramingS.valrevexDpMin = 0
        Me.FramingS.valrevexDpName = "Framing"
        Me.FramingS.valrevexGrpIndex = 2
        '
        'FramingUP
        '
        Me.FramingUP.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FramingUP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FramingUP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FramingUP.ForeColor = System.Drawing.Color.Black
        Me.FramingUP.Location = New System.Drawing.Point(447, 24)
        Me.FramingUP.Name = "FramingUP"
        Me.FramingUP.Size = New System.Drawing.Size(116, 21)
        Me.FramingUP.TabIndex = 581
        Me.FramingUP.Text = "Unframed"
        Me.FramingUP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FramingUQ
        '
        Me.FramingUQ.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FramingUQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FramingUQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FramingUQ.ForeColor = System.Drawing.Color.Black
        Me.FramingUQ.Location = New System.Drawing.Point(330, 24)
        Me.FramingUQ.Name = "FramingUQ"
        Me.FramingUQ.Size = New System.Drawing.Size(116, 21)
        Me.FramingUQ.TabIndex = 580
        Me.FramingUQ.Text = "Unframed"
        Me.FramingUQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FramingUR
        '
        Me.FramingUR.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FramingUR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FramingUR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FramingUR.ForeColor = System.Drawing.Color.Black
        Me.FramingUR.Location = New System.Drawing.Point(213, 24)
        Me.FramingUR.Name = "FramingUR"
        Me.FramingUR.Size = New System.Drawing.Size(116, 21)
        Me.FramingUR.TabIndex = 579
        Me.FramingUR.Text = "Unframed"
        Me.FramingUR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PdhTimingS
        '
        Me.PdhTimingS.BackColor = System.Drawing.SystemColors.Control
        Me.PdhTimingS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PdhTimingS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PdhTimingS.ForeColor = System.Drawing.Color.Black
        Me.PdhTimingS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PdhTimingS.ItemHeight = 13
        Me.PdhTimingS.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.PdhTimingS.Location = New System.Drawing.Point(96, 88)
        Me.PdhTimingS.MaxDropDownItems = 15
        Me.PdhTimingS.Name = "PdhTimingS"
        Me.PdhTimingS.Size = New System.Drawing.Size(116, 21)
        Me.PdhTimingS.TabIndex = 569
        Me.PdhTimingS.Text = "-"
        Me.PdhTimingS.ValuesToDiscard = Nothing
        Me.PdhTimingS.ValuesToKeep = Nothing
        Me.PdhTimingS.valrevexDisableText = True
        Me.PdhTimingS.valrevexDpAdditionalValue = Nothing
        Me.PdhTimingS.valrevexDpMax = 0
        Me.PdhTimingS.valrevexDpMin = 0
        Me.PdhTimingS.valrevexDpName = "PdhTiming"
        Me.PdhTimingS.valrevexGrpIndex = 2
        '
        'PdhTimingQ
        '
        Me.PdhTimingQ.BackColor = System.Drawing.SystemColors.Control
        Me.PdhTimingQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PdhTimingQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PdhTimingQ.ForeColor = System.Drawing.Color.Black
        Me.PdhTimingQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PdhTimingQ.ItemHeight = 13
        Me.PdhTimingQ.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.PdhTimingQ.Location = New System.Drawing.Point(330, 88)
        Me.PdhTimingQ.MaxDropDownItems = 15
        Me.PdhTimingQ.Name = "PdhTimingQ"
        Me.PdhTimingQ.Size = New System.Drawing.Size(116, 21)
        Me.PdhTimingQ.TabIndex = 571
        Me.PdhTimingQ.Text = "-"
        Me.PdhTimingQ.ValuesToDiscard = Nothing
        Me.PdhTimingQ.ValuesToKeep = Nothing
        Me.PdhTimingQ.valrevexDisableText = True
        Me.PdhTimingQ.valrevexDpAdditionalValue = Nothing
        Me.PdhTimingQ.valrevexDpArrayIndex = 2
        Me.PdhTimingQ.valrevexDpMax = 0
        Me.PdhTimingQ.valrevexDpMin = 0
        Me.PdhTimingQ.valrevexDpName = "PdhTiming"
        Me.PdhTimingQ.valrevexGrpIndex = 2
        '
        'PdhTimingR
        '
        Me.PdhTimingR.BackColor = System.Drawing.SystemColors.Control
        Me.PdhTimingR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PdhTimingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PdhTimingR.ForeColor = System.Drawing.Color.Black
        Me.PdhTimingR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PdhTimingR.ItemHeight = 13
        Me.PdhTimingR.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.PdhTimingR.Location = New System.Drawing.Point(213, 88)
        Me.PdhTimingR.MaxDropDownItems = 15
        Me.PdhTimingR.Name = "PdhTimingR"
        Me.PdhTimingR.Size = New System.Drawing.Size(116, 21)
        Me.PdhTimingR.TabIndex = 570
        Me.PdhTimingR.Text = "-"
        Me.PdhTimingR.ValuesToDiscard = Nothing
        Me.PdhTimingR.ValuesToKeep = Nothing
        Me.PdhTimingR.valrevexDisableText = True
        Me.PdhTimingR.valrevexDpAdditionalValue = Nothing
        Me.PdhTimingR.valrevexDpArrayIndex = 1
        Me.PdhTimingR.valrevexDpMax = 0
        Me.PdhTimingR.valrevexDpMin = 0
        Me.PdhTimingR.valrevexDpName = "PdhTiming"
        Me.PdhTimingR.valrevexGrpIndex = 2
        '
        'PdhTimingP
        '
        Me.PdhTimingP.BackColor = System.Drawing.SystemColors.Control
        Me.PdhTimingP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PdhTimingP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PdhTimingP.ForeColor = System.Drawing.Color.Black
        Me.PdhTimingP.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PdhTimingP.ItemHeight = 13
        Me.PdhTimingP.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.PdhTimingP.Location = New System.Drawing.Point(447, 88)
        Me.PdhTimingP.MaxDropDownItems = 15
        Me.PdhTimingP.Name = "PdhTimingP"
        Me.PdhTimingP.Size = New System.Drawing.Size(116, 21)
        Me.PdhTimingP.TabIndex = 572
        Me.PdhTimingP.Text = "-"
        Me.PdhTimingP.ValuesToDiscard = Nothing
        Me.PdhTimingP.ValuesToKeep = Nothing
        Me.PdhTimingP.valrevexDisableText = True
        Me.PdhTimingP.valrevexDpAdditionalValue = Nothing
        Me.PdhTimingP.valrevexDpArrayIndex = 3
        Me.PdhTimingP.valrevexDpMax = 0
        Me.PdhTimingP.valrevexDpMin = 0
        Me.PdhTimingP.valrevexDpName = "PdhTiming"
        Me.PdhTimingP.valrevexGrpIndex = 2
        '
        'lblPdhTiming
        '
        Me.lblPdhTiming.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPdhTiming.Location = New System.Drawing.Point(8, 88)
        Me.lblPdhTiming.Name = "lblPdhTiming"
        Me.lblPdhTiming.Size = New System.Drawing.Size(104, 21)
        Me.lblPdhTiming.TabIndex = 568
        Me.lblPdhTiming.Text = "Timing"
        Me.lblPdhTiming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPdhTiming.valrevexDpName = "PdhTiming"
        Me.lblPdhTiming.valrevexGrpIndex = 2
        '
        'LBOS
        '
        Me.LBOS.BackColor = System.Drawing.SystemColors.Control
        Me.LBOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LBOS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBOS.ForeColor = System.Drawing.Color.Black
        Me.LBOS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LBOS.ItemHeight = 13
        Me.LBOS.Items.AddRange(New Object() {"0-40", "40-80", "80-122", "122-162", "162-200"})
        Me.LBOS.Location = New System.Drawing.Point(96, 66)
        Me.LBOS.MaxDropDownItems = 15
        Me.LBOS.Name = "LBOS"
        Me.LBOS.Size = New System.Drawing.Size(116, 21)
        Me.LBOS.TabIndex = 559
        Me.LBOS.Text = "-"
        Me.LBOS.ValuesToDiscard = Nothing
        Me.LBOS.ValuesToKeep = Nothing
        Me.LBOS.valrevexDisableText = True
        Me.LBOS.valrevexDpAdditionalValue = Nothing
        Me.LBOS.valrevexDpMax = 0
        Me.LBOS.valrevexDpMin = 0
        Me.LBOS.valrevexDpName = "LBO"
        Me.LBOS.valrevexGrpIndex = 2
        '
        'LBOQ
        '
        Me.LBOQ.BackColor = System.Drawing.SystemColors.Control
        Me.LBOQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LBOQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBOQ.ForeColor = System.Drawing.Color.Black
        Me.LBOQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LBOQ.ItemHeight = 13
        Me.LBOQ.Items.AddRange(New Object() {"0-40", "40-80", "80-122", "122-162", "162-200"})
        Me.LBOQ.Location = New System.Drawing.Point(330, 66)
        Me.LBOQ.MaxDropDownItems = 15
        Me.LBOQ.Name = "LBOQ"
        Me.LBOQ.Size = New System.Drawing.Size(116, 21)
        Me.LBOQ.TabIndex = 561
        Me.LBOQ.Text = "-"
        Me.LBOQ.ValuesToDiscard = Nothing
        Me.LBOQ.ValuesToKeep = Nothing
        Me.LBOQ.valrevexDisableText = True
        Me.LBOQ.valrevexDpAdditionalValue = Nothing
        Me.LBOQ.valrevexDpArrayIndex = 2
        Me.LBOQ.valrevexDpMax = 0
        Me.LBOQ.valrevexDpMin = 0
        Me.LBOQ.valrevexDpName = "LBO"
        Me.LBOQ.valrevexGrpIndex = 2
        '
        'LBOR
        '
        Me.LBOR.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
