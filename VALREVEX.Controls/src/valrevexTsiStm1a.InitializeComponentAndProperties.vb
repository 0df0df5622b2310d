' Builds a user control with two mode drop-downs (CBW A and B, six modes each), a panel holding
' two silver labels, and three context menus for connecting, hairpinning and clearing TU, TU-3 and
' CBW slot connections. It also exposes designer properties for the bound datapoint name, group
' index and configuration image, plus the members required by the datapoint control interfaces.
Option Strict Off
Option Explicit On

Imports Valrevex.Objects
Partial Public Class valrevexTsiStm1a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnlTsi = New System.Windows.Forms.Panel
        Me.BulkB = New System.Windows.Forms.Label
        Me.BulkA = New System.Windows.Forms.Label
        Me.cmVtConfig = New System.Windows.Forms.ContextMenu
        Me.ClearTu = New System.Windows.Forms.MenuItem
        Me.EditTu = New System.Windows.Forms.MenuItem
        Me.vc1 = New System.Windows.Forms.MenuItem
        Me.vt1 = New System.Windows.Forms.MenuItem
        Me.vt2 = New System.Windows.Forms.MenuItem
        Me.vt3 = New System.Windows.Forms.MenuItem
        Me.vt4 = New System.Windows.Forms.MenuItem
        Me.vt5 = New System.Windows.Forms.MenuItem
        Me.vt6 = New System.Windows.Forms.MenuItem
        Me.vt7 = New System.Windows.Forms.MenuItem
        Me.vt8 = New System.Windows.Forms.MenuItem
        Me.vt9 = New System.Windows.Forms.MenuItem
        Me.vt10 = New System.Windows.Forms.MenuItem
        Me.vt11 = New System.Windows.Forms.MenuItem
        Me.vt12 = New System.Windows.Forms.MenuItem
        Me.vt13 = New System.Windows.Forms.MenuItem
        Me.vt14 = New System.Windows.Forms.MenuItem
        Me.vt15 = New System.Windows.Forms.MenuItem
        Me.vt16 = New System.Windows.Forms.MenuItem
        Me.vt17 = New System.Windows.Forms.MenuItem
        Me.vt18 = New System.Windows.Forms.MenuItem
        Me.vt19 = New System.Windows.Forms.MenuItem
        Me.vt20 = New System.Windows.Forms.MenuItem
        Me.vt21 = New System.Windows.Forms.MenuItem
        Me.HpTu = New System.Windows.Forms.MenuItem
        Me.hp1 = New System.Windows.Forms.MenuItem
        Me.vp1 = New System.Windows.Forms.MenuItem
        Me.vp2 = New System.Windows.Forms.MenuItem
        Me.vp3 = New System.Windows.Forms.MenuItem
        Me.vp4 = New System.Windows.Forms.MenuItem
        Me.vp5 = New System.Windows.Forms.MenuItem
        Me.vp6 = New System.Windows.Forms.MenuItem
        Me.vp7 = New System.Windows.Forms.MenuItem
        Me.vp8 = New System.Windows.Forms.MenuItem
        Me.vp9 = New System.Windows.Forms.MenuItem
        Me.vp10 = New System.Windows.Forms.MenuItem
        Me.vp11 = New System.Windows.Forms.MenuItem
        Me.vp12 = New System.Windows.Forms.MenuItem
        Me.vp13 = New System.Windows.Forms.MenuItem
        Me.vp14 = New System.Windows.Forms.MenuItem
        Me.vp15 = New System.Windows.Forms.MenuItem
        Me.vp16 = New System.Windows.Forms.MenuItem
        Me.vp17 = New System.Windows.Forms.MenuItem
        Me.vp18 = New System.Windows.Forms.MenuItem
        Me.vp19 = New System.Windows.Forms.MenuItem
        Me.vp20 = New System.Windows.Forms.MenuItem
        Me.vp21 = New System.Windows.Forms.MenuItem
        Me.sep1 = New System.Windows.Forms.MenuItem
        Me.ClearPort = New System.Windows.Forms.MenuItem
        Me.DropTug = New System.Windows.Forms.MenuItem
        Me.Tug1 = New System.Windows.Forms.MenuItem
        Me.Tug2 = New System.Windows.Forms.MenuItem
        Me.Tug3 = New System.Windows.Forms.MenuItem
        Me.HpPort = New System.Windows.Forms.MenuItem
        Me.HpX = New System.Windows.Forms.MenuItem
        Me.HpA = New System.Windows.Forms.MenuItem
        Me.HpB = New System.Windows.Forms.MenuItem
        Me.sep2 = New System.Windows.Forms.MenuItem
        Me.ClearTable = New System.Windows.Forms.MenuItem
        Me.cmSpeConfig = New System.Windows.Forms.ContextMenu
        Me.EditTu3 = New System.Windows.Forms.MenuItem
        Me.Tu3Tug1 = New System.Windows.Forms.MenuItem
        Me.Tu3Tug2 = New System.Windows.Forms.MenuItem
        Me.Tu3Tug3 = New System.Windows.Forms.MenuItem
        Me.HpTu3 = New System.Windows.Forms.MenuItem
        Me.Tu3PortA = New System.Windows.Forms.MenuItem
        Me.Tu3CbwA = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot1A = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot2A = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot3A = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot4A = New System.Windows.Forms.MenuItem
        Me.Tu3PortB = New System.Windows.Forms.MenuItem
        Me.Tu3CbwB = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot1B = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot2B = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot3B = New System.Windows.Forms.MenuItem
        Me.Tu3PortSlot4B = New System.Windows.Forms.MenuItem
        Me.sep3 = New System.Windows.Forms.MenuItem
        Me.ClearTu3 = New System.Windows.Forms.MenuItem
        Me.cmSlotConfig = New System.Windows.Forms.ContextMenu
        Me.EditCbwSlot = New System.Windows.Forms.MenuItem
        Me.CbwSlotTug1 = New System.Windows.Forms.MenuItem
        Me.CbwSlotTug2 = New System.Windows.Forms.MenuItem
        Me.CbwSlotTug3 = New System.Windows.Forms.MenuItem
        Me.HpCbwSlot = New System.Windows.Forms.MenuItem
        Me.CbwSlotTu3A = New System.Windows.Forms.MenuItem
        Me.CbwSlotPortA = New System.Windows.Forms.MenuItem
        Me.SlotA1 = New System.Windows.Forms.MenuItem
        Me.SlotA2 = New System.Windows.Forms.MenuItem
        Me.SlotA3 = New System.Windows.Forms.MenuItem
        Me.SlotA4 = New System.Windows.Forms.MenuItem
        Me.CbwSlotTu3B = New System.Windows.Forms.MenuItem
        Me.CbwSlotPortB = New System.Windows.Forms.MenuItem
        Me.SlotB1 = New System.Windows.Forms.MenuItem
        Me.SlotB2 = New System.Windows.Forms.MenuItem
        Me.SlotB3 = New System.Windows.Forms.MenuItem
        Me.SlotB4 = New System.Windows.Forms.MenuItem
        Me.ClearCbwSlot = New System.Windows.Forms.MenuItem
        Me.ClearCbwPort = New System.Windows.Forms.MenuItem
        Me.sep4 = New System.Windows.Forms.MenuItem
        Me.AllowCbwSlot1 = New System.Windows.Forms.MenuItem
        Me.cbwB = New System.Windows.Forms.ComboBox
        Me.cbwA = New System.Windows.Forms.ComboBox
        Me.pnlTsi.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTsi
        '
        Me.pnlTsi.BackColor = System.Drawing.Color.Transparent
        Me.pnlTsi.Controls.Add(Me.BulkB)
        Me.pnlTsi.Controls.Add(Me.BulkA)
        Me.pnlTsi.Location = New System.Drawing.Point(1, 21)
        Me.pnlTsi.Name = "pnlTsi"
        Me.pnlTsi.Size = New System.Drawing.Size(284, 311)
        Me.pnlTsi.TabIndex = 0
        '
        'BulkB
        '
        Me.BulkB.BackColor = System.Drawing.Color.Silver
        Me.BulkB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkB.Location = New System.Drawing.Point(171, 310)
        Me.BulkB.Name = "BulkB"
        Me.BulkB.Size = New System.Drawing.Size(113, 253)
        Me.BulkB.TabIndex = 64
        Me.BulkB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkA
        '
        Me.BulkA.BackColor = System.Drawing.Color.Silver
        Me.BulkA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkA.Location = New System.Drawing.Point(58, 310)
        Me.BulkA.Name = "BulkA"
        Me.BulkA.Size = New System.Drawing.Size(113, 253)
        Me.BulkA.TabIndex = 63
        Me.BulkA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmVtConfig
        '
        Me.cmVtConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearTu, Me.EditTu, Me.HpTu, Me.sep1, Me.ClearPort, Me.DropTug, Me.HpPort, Me.sep2, Me.ClearTable})
        '
        'ClearTu
        '
        Me.ClearTu.Index = 0
        Me.ClearTu.Text = "Clear x,x"
        '
        'EditTu
        '
        Me.EditTu.Index = 1
        Me.EditTu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vc1})
        Me.EditTu.Text = "Connect x,x"
        '
        'vc1
        '
        Me.vc1.Index = 0
        Me.vc1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vt1, Me.vt2, Me.vt3, Me.vt4, Me.vt5, Me.vt6, Me.vt7, Me.vt8, Me.vt9, Me.vt10, Me.vt11, Me.vt12, Me.vt13, Me.vt14, Me.vt15, Me.vt16, Me.vt17, Me.vt18, Me.vt19, Me.vt20, Me.vt21})
        Me.vc1.Text = "TUG-3#1"
        '
        'vt1
        '
        Me.vt1.Index = 0
        Me.vt1.Text = "TU#1"
        '
        'vt2
        '
        Me.vt2.Index = 1
        Me.vt2.Text = "TU#2"
        '
        'vt3
        '
        Me.vt3.Index = 2
        Me.vt3.Text = "TU#3"
        '
        'vt4
        '
        Me.vt4.Index = 3
        Me.vt4.Text = "TU#4"
        '
        'vt5
        '
        Me.vt5.Index = 4
        Me.vt5.Text = "TU#5"
        '
        'vt6
        '
        Me.vt6.Index = 5
        Me.vt6.Text = "TU#6"
        '
        'vt7
        '
        Me.vt7.Index = 6
        Me.vt7.Text = "TU#7"
        '
        'vt8
        '
        Me.vt8.Index = 7
        Me.vt8.Text = "TU#8"
        '
        'vt9
        '
        Me.vt9.Index = 8
        Me.vt9.Text = "TU#9"
        '
        'vt10
        '
        Me.vt10.Index = 9
        Me.vt10.Text = "TU#10"
        '
        'vt11
        '
        Me.vt11.Index = 10
        Me.vt11.Text = "TU#11"
        '
        'vt12
        '
        Me.vt12.Index = 11
        Me.vt12.Text = "TU#12"
        '
        'vt13
        '
        Me.vt13.Index = 12
        Me.vt13.Text = "TU#13"
        '
        'vt14
        '
        Me.vt14.Index = 13
        Me.vt14.Text = "TU#14"
        '
        'vt15
        '
        Me.vt15.Index = 14
        Me.vt15.Text = "TU#15"
        '
        'vt16
        '
        Me.vt16.Index = 15
        Me.vt16.Text = "TU#16"
        '
        'vt17
        '
        Me.vt17.Index = 16
        Me.vt17.Text = "TU#17"
        '
        'vt18
        '
        Me.vt18.Index = 17
        Me.vt18.Text = "TU#18"
        '
        'vt19
        '
        Me.vt19.Index = 18
        Me.vt19.Text = "TU#19"
        '
        'vt20
        '
        Me.vt20.Index = 19
        Me.vt20.Text = "TU#20"
        '
        'vt21
        '
        Me.vt21.Index = 20
        Me.vt21.Text = "TU#21"
        '
        'HpTu
        '
        Me.HpTu.Index = 2
        Me.HpTu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.hp1})
        Me.HpTu.Text = "Hairpin x,x"
        '
        'hp1
        '
        Me.hp1.Index = 0
        Me.hp1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vp1, Me.vp2, Me.vp3, Me.vp4, Me.vp5, Me.vp6, Me.vp7, Me.vp8, Me.vp9, Me.vp10, Me.vp11, Me.vp12, Me.vp13, Me.vp14, Me.vp15, Me.vp16, Me.vp17, Me.vp18, Me.vp19, Me.vp20, Me.vp21})
        Me.hp1.Text = "Port X"
        '
        'vp1
        '
        Me.vp1.Index = 0
        Me.vp1.Text = "TU#1"
        '
        'vp2
        '
        Me.vp2.Index = 1
        Me.vp2.Text = "TU#2"
        '
        'vp3
        '
        Me.vp3.Index = 2
        Me.vp3.Text = "TU#3"
        '
        'vp4
        '
        Me.vp4.Index = 3
        Me.vp4.Text = "TU#4"
        '
        'vp5
        '
        Me.vp5.Index = 4
        Me.vp5.Text = "TU#5"
        '
        'vp6
        '
        Me.vp6.Index = 5
        Me.vp6.Text = "TU#6"
        '
        'vp7
        '
        Me.vp7.Index = 6
        Me.vp7.Text = "TU#7"
        '
        'vp8
        '
        Me.vp8.Index = 7
        Me.vp8.Text = "TU#8"
        '
        'vp9
        '
        Me.vp9.Index = 8
        Me.vp9.Text = "TU#9"
        '
        'vp10
        '
        Me.vp10.Index = 9
        Me.vp10.Text = "TU#10"
        '
        'vp11
        '
        Me.vp11.Index = 10
        Me.vp11.Text = "TU#11"
        '
        'vp12
        '
        Me.vp12.Index = 11
        Me.vp12.Text = "TU#12"
        '
        'vp13
        '
        Me.vp13.Index = 12
        Me.vp13.Text = "TU#13"
        '
        'vp14
        '
        Me.vp14.Index = 13
        Me.vp14.Text = "TU#14"
        '
        'vp15
        '
        Me.vp15.Index = 14
        Me.vp15.Text = "TU#15"
        '
        'vp16
        '
        Me.vp16.Index = 15
        Me.vp16.Text = "TU#16"
        '
        'vp17
        '
        Me.vp17.Index = 16
        Me.vp17.Text = "TU#17"
        '
        'vp18
        '
        Me.vp18.Index = 17
        Me.vp18.Text = "TU#18"
        '
        'vp19
        '
        Me.vp19.Index = 18
        Me.vp19.Text = "TU#19"
        '
        'vp20
        '
        Me.vp20.Index = 19
        Me.vp20.Text = "TU#20"
        '
        'vp21
        '
        Me.vp21.Index = 20
        Me.vp21.Text = "TU#21"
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
        'DropTug
        '
        Me.DropTug.Index = 5
        Me.DropTug.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Tug1, Me.Tug2, Me.Tug3})
        Me.DropTug.Text = "Connect Port"
        '
        'Tug1
        '
        Me.Tug1.Index = 0
        Me.Tug1.Text = "TUG-3 #1"
        '
        'Tug2
        '
        Me.Tug2.Index = 1
        Me.Tug2.Text = "TUG-3 #2"
        '
        'Tug3
        '
        Me.Tug3.Index = 2
        Me.Tug3.Text = "TUG-3 #3"
        '
        'HpPort
        '
        Me.HpPort.Index = 6
        Me.HpPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HpX, Me.HpA, Me.HpB})
        Me.HpPort.Text = "Hairpin Port"
        '
        'HpX
        '
        Me.HpX.Index = 0
        Me.HpX.Text = "Port X"
        '
        'HpA
        '
        Me.HpA.Index = 1
        Me.HpA.Text = "CBW-A (TU-3)"
        '
        'HpB
        '
        Me.HpB.Index = 2
        Me.HpB.Text = "CBW-B (TU-3)"
        '
        'sep2
        '
        Me.sep2.Index = 7
        Me.sep2.Text = "-"
        '
        'ClearTable
        '
        Me.ClearTable.Index = 8
        Me.ClearTable.Text = "Clear All TU Connections"
        '
        'cmSpeConfig
        '
        Me.cmSpeConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.EditTu3, Me.HpTu3, Me.sep3, Me.ClearTu3})
        '
        'EditTu3
        '
        Me.EditTu3.Index = 0
        Me.EditTu3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Tu3Tug1, Me.Tu3Tug2, Me.Tu3Tug3})
        Me.EditTu3.Text = "Connect CBW-X (TU-3)"
        '
        'Tu3Tug1
        '
        Me.Tu3Tug1.Index = 0
        Me.Tu3Tug1.Text = "TUG-3#1"
        '
        'Tu3Tug2
        '
        Me.Tu3Tug2.Index = 1
        Me.Tu3Tug2.Text = "TUG-3#2"
        '
        'Tu3Tug3
        '
        Me.Tu3Tug3.Index = 2
        Me.Tu3Tug3.Text = "TUG-3#3"
        '
        'HpTu3
        '
        Me.HpTu3.Index = 1
        Me.HpTu3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Tu3PortA, Me.Tu3CbwA, Me.Tu3PortB, Me.Tu3CbwB})
        Me.HpTu3.Text = "Hairpin CBW-X (TU-3)"
        '
        'Tu3PortA
        '
        Me.Tu3PortA.Index = 0
        Me.Tu3PortA.Text = "CBW-A (TU-3)"
        '
        'Tu3CbwA
        '
        Me.Tu3CbwA.Index = 1
        Me.Tu3CbwA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Tu3PortSlot1A, Me.Tu3PortSlot2A, Me.Tu3PortSlot3A, Me.Tu3PortSlot4A})
        Me.Tu3CbwA.Text = "CBW-A"
        '
        'Tu3PortSlot1A
        '
        Me.Tu3PortSlot1A.Index = 0
        Me.Tu3PortSlot1A.Text = "Slot #1"
        '
        'Tu3PortSlot2A
        '
        Me.Tu3PortSlot2A.Index = 1
        Me.Tu3PortSlot2A.Text = "Slot #2"
        '
        'Tu3PortSlot3A
        '
        Me.Tu3PortSlot3A.Index = 2
        Me.Tu3PortSlot3A.Text = "Slot #3"
        '
        'Tu3PortSlot4A
        '
        Me.Tu3PortSlot4A.Index = 3
        Me.Tu3PortSlot4A.Text = "Slot #4"
        '
        'Tu3PortB
        '
        Me.Tu3PortB.Index = 2
        Me.Tu3PortB.Text = "CBW-B (TU-3)"
        '
        'Tu3CbwB
        '
        Me.Tu3CbwB.Index = 3
        Me.Tu3CbwB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Tu3PortSlot1B, Me.Tu3PortSlot2B, Me.Tu3PortSlot3B, Me.Tu3PortSlot4B})
        Me.Tu3CbwB.Text = "CBW-B"
        '
        'Tu3PortSlot1B
        '
        Me.Tu3PortSlot1B.Index = 0
        Me.Tu3PortSlot1B.Text = "Slot #1"
        '
        'Tu3PortSlot2B
        '
        Me.Tu3PortSlot2B.Index = 1
        Me.Tu3PortSlot2B.Text = "Slot #2"
        '
        'Tu3PortSlot3B
        '
        Me.Tu3PortSlot3B.Index = 2
        Me.Tu3PortSlot3B.Text = "Slot #3"
        '
        'Tu3PortSlot4B
        '
        Me.Tu3PortSlot4B.Index = 3
        Me.Tu3PortSlot4B.Text = "Slot #4"
        '
        'sep3
        '
        Me.sep3.Index = 2
        Me.sep3.Text = "-"
        '
        'ClearTu3
        '
        Me.ClearTu3.Index = 3
        Me.ClearTu3.Text = "Clear CBW-X (TU-3)"
        '
        'cmSlotConfig
        '
        Me.cmSlotConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.EditCbwSlot, Me.HpCbwSlot, Me.ClearCbwSlot, Me.ClearCbwPort, Me.sep4, Me.AllowCbwSlot1})
        '
        'EditCbwSlot
        '
        Me.EditCbwSlot.Index = 0
        Me.EditCbwSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CbwSlotTug1, Me.CbwSlotTug2, Me.CbwSlotTug3})
        Me.EditCbwSlot.Text = "Connect CBW-A Slot x to"
        '
        'CbwSlotTug1
        '
        Me.CbwSlotTug1.Index = 0
        Me.CbwSlotTug1.Text = "TUG-3#1"
        '
        'CbwSlotTug2
        '
        Me.CbwSlotTug2.Index = 1
        Me.CbwSlotTug2.Text = "TUG-3#2"
        '
        'CbwSlotTug3
        '
        Me.CbwSlotTug3.Index = 2
        Me.CbwSlotTug3.Text = "TUG-3#3"
        '
        'HpCbwSlot
        '
        Me.HpCbwSlot.Index = 1
        Me.HpCbwSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CbwSlotTu3A, Me.CbwSlotPortA, Me.CbwSlotTu3B, Me.CbwSlotPortB})
        Me.HpCbwSlot.Text = "Hairpin CBW-A Slot x to"
        '
        'CbwSlotTu3A
        '
        Me.CbwSlotTu3A.Index = 0
        Me.CbwSlotTu3A.Text = "CBW-A (TU-3)"
        '
        'CbwSlotPortA
        '
        Me.CbwSlotPortA.Index = 1
        Me.CbwSlotPortA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotA1, Me.SlotA2, Me.SlotA3, Me.SlotA4})
        Me.CbwSlotPortA.Text = "CBW-A"
        '
        'SlotA1
        '
        Me.SlotA1.Index = 0
        Me.SlotA1.Text = "Slot #1"
        '
        'SlotA2
        '
        Me.SlotA2.Index = 1
        Me.SlotA2.Text = "Slot #2"
        '
        'SlotA3
        '
        Me.SlotA3.Index = 2
        Me.SlotA3.Text = "Slot #3"
        '
        'SlotA4
        '
        Me.SlotA4.Index = 3
        Me.SlotA4.Text = "Slot #4"
        '
        'CbwSlotTu3B
        '
        Me.CbwSlotTu3B.Index = 2
        Me.CbwSlotTu3B.Text = "CBW-B (TU-3)"
        '
        'CbwSlotPortB
        '
        Me.CbwSlotPortB.Index = 3
        Me.CbwSlotPortB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotB1, Me.SlotB2, Me.SlotB3, Me.SlotB4})
        Me.CbwSlotPortB.Text = "CBW-B"
        '
        'SlotB1
        '
        Me.SlotB1.Index = 0
        Me.SlotB1.Text = "Slot #1"
        '
        'SlotB2
        '
        Me.SlotB2.Index = 1
        Me.SlotB2.Text = "Slot #2"
        '
        'SlotB3
        '
        Me.SlotB3.Index = 2
        Me.SlotB3.Text = "Slot #3"
        '
        'SlotB4
        '
        Me.SlotB4.Index = 3
        Me.SlotB4.Text = "Slot #4"
        '
        'ClearCbwSlot
        '
        Me.ClearCbwSlot.Index = 2
        Me.ClearCbwSlot.Text = "Clear CBW Slot"
        '
        'ClearCbwPort
        '
        Me.ClearCbwPort.Index = 3
        Me.ClearCbwPort.Text = "Clear CBW Port"
        '
        'sep4
        '
        Me.sep4.Index = 4
        Me.sep4.Text = "-"
        '
        'AllowCbwSlot1
        '
        Me.AllowCbwSlot1.Index = 5
        Me.AllowCbwSlot1.Text = "Allow TU12 Connections on Slot#1"
        '
        'cbwB
        '
        Me.cbwB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwB.Items.AddRange(New Object() {"TU-12 Drop", "TU-12 Tie", "TU-3 Drop", "TU-3 Tie", "CBW-4", "Disabled"})
        Me.cbwB.Location = New System.Drawing.Point(172, 0)
        Me.cbwB.MaxDropDownItems = 10
        Me.cbwB.Name = "cbwB"
        Me.cbwB.Size = New System.Drawing.Size(113, 21)
        Me.cbwB.TabIndex = 1
        '
        'cbwA
        '
        Me.cbwA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwA.Items.AddRange(New Object() {"TU-12 Drop", "TU-12 Tie", "TU-3 Drop", "TU-3 Tie", "CBW-4", "Disabled"})
        Me.cbwA.Location = New System.Drawing.Point(59, 0)
        Me.cbwA.MaxDropDownItems = 10
        Me.cbwA.Name = "cbwA"
        Me.cbwA.Size = New System.Drawing.Size(113, 21)
        Me.cbwA.TabIndex = 0
        '
        'valrevexTsiStm1a
        '
        Me.Controls.Add(Me.cbwA)
        Me.Controls.Add(Me.cbwB)
        Me.Controls.Add(Me.pnlTsi)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexTsiStm1a"
        Me.Size = New System.Drawing.Size(288, 268)
        Me.pnlTsi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Stored in dpname; the designer lists this property under the "_VistaNET" category.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property
    ''' <summary>
    ''' GroupIndex below returns this same field, widened to Integer.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Short
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Short)
            grpindex = Value
        End Set
    End Property
    <System.ComponentModel.Description("Identifies the location of the configuration image - Main or Backup"), System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexConfigTab() As valrevexVtPort.ConfigTabs
        Get
            Return m_ConfigImage
        End Get
        Set(ByVal Value As valrevexVtPort.ConfigTabs)
            m_ConfigImage = Value
        End Set
    End Property
    ''' <summary>
    ''' The Values argument is always set to Nothing, so callers get no value array from this
    ''' control.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub
    ''' <summary>
    ''' The ArrayIndices argument is always set to Nothing.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub
    ''' <summary>
    ''' These events are declared Private but are still raised and handled through their interface
    ''' declarations.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexDpCustomControlTsiStm1a
        End Get
    End Property
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property
    ''' <summary>
    ''' BothSides is ignored; the count comes from GetConfigureCount alone.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = GetConfigureCount()
    End Function
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' An empty collection gives 0, so the item lookup only runs when there is something to
            ' read.
            If UndoValuesCollection.Count = 0 Then
                UndoCount = 0
            Else
                ' The Length of the item at position Count becomes the count; if that item has
                ' length 5, UndoCount is 5.
                UndoCount = UndoValuesCollection(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property
End Class
