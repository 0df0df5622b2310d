' Implements the required interfaces
Partial Public Class valrevexTsiOC3a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' InitializeComponent has to run first, because the loops below add labels to pnlTsi and
    ''' attach handlers to menu items that it creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' The 3 x 28 VT cells (TabIndex 28 * port + vt, as Redraw and the menus decode it) in
        ' columns X (58 px) and CBW-A/B (107 px), rows 11 px apart, as BulkA/B and DisplayCBW place them.
        Dim i, j As Integer
        Dim lbl As Label
        Dim item As MenuItem
        For i = 0 To 2
            For j = 0 To 27
                lbl = New Label
                pnlTsi.Controls.Add(lbl)
                lbl.Height = 12
                ' The last row, j = 27, sits at 1 + 297 = 298. With a height of 12 it ends at y
                ' 310, where BulkA and BulkB are placed.
                lbl.Top = 1 + 11 * j
                lbl.Width = IIf(i = 0, 58, 107)
                ' Column 0 starts at x 0. Columns 1 and 2 start at 58 and 165, which are the same
                ' x positions as BulkA and BulkB.
                lbl.Left = IIf(i = 0, 0, 58 + 107 * (i - 1))
                ' TabIndex encodes port and VT together. For example, port 2 with VT index 5 gets
                ' 28 * 2 + 5 = 61.
                lbl.TabIndex = 28 * i + j
                lbl.BorderStyle = BorderStyle.FixedSingle
                lbl.BackColor = Color.Gainsboro
                lbl.TextAlign = ContentAlignment.MiddleCenter
            Next
        Next
        ' Cells 0..83 get the VT handlers and menu, BulkA/B (84, 85) the bulk ones.
        For Each ctrl As Control In pnlTsi.Controls
            ' Only the 84 grid cells and BulkA/B are in pnlTsi when this loop runs. The slot
            ' labels are added after it, so they never get these handlers.
            If ctrl.TabIndex < 84 Then
                AddHandler ctrl.MouseEnter, AddressOf VtEnter
                AddHandler ctrl.MouseLeave, AddressOf VtLeave
                ctrl.ContextMenu = cmVtConfig
            ElseIf ctrl.TabIndex < 86 Then
                AddHandler ctrl.MouseEnter, AddressOf BulkEnter
                AddHandler ctrl.MouseLeave, AddressOf BulkLeave
                ctrl.ContextMenu = cmSpeConfig
            End If
        Next
        For Each item In EditVT.MenuItems(0).MenuItems
            AddHandler item.Click, AddressOf vt_Click
        Next
        For Each item In HpVt.MenuItems(0).MenuItems
            AddHandler item.Click, AddressOf vthp_Click
        Next
        ' STS-1#2/#3 and CBW-A/B, cloned after the handlers so the clones carry them.
        For i = 2 To 3
            ' MenuItems.Add returns the new item's index, which is used here to rename the clone.
            ' Chr(63 + i) gives "A" for i = 2 and "B" for i = 3.
            EditVT.MenuItems(EditVT.MenuItems.Add(vc1.CloneMenu)).Text = "STS-1#" & i
            HpVt.MenuItems(HpVt.MenuItems.Add(hp1.CloneMenu)).Text = "CBW-" & Chr(63 + i)
        Next
        ' Four CBW slot labels per CBW (TabIndex 1000 + 4 * cbw + slot), placed by DisplayCBW.
        For i = 0 To 7
            lbl = New Label
            pnlTsi.Controls.Add(lbl)
            ' Labels are added in TabIndex order, so list position n holds the label with TabIndex
            ' 1000 + n.
            CbwSlotLabels.Add(lbl)
            ' At y 500 the label is below the panel's 311-pixel height, so it is hidden until
            ' DisplayCBW moves it.
            lbl.Top = 500
            lbl.TabIndex = 1000 + i
            lbl.BorderStyle = BorderStyle.FixedSingle
            lbl.BackColor = Color.Silver
            lbl.TextAlign = ContentAlignment.MiddleCenter
            AddHandler lbl.MouseEnter, AddressOf SlotEnter
            AddHandler lbl.MouseLeave, AddressOf SlotLeave
            lbl.ContextMenu = cmSlotConfig
        Next
        ' Adding A before B puts CBW-A at position 0 and CBW-B at position 1 in both lists, so the
        ' two lists stay paired.
        BulkLabels.Add(BulkA)
        BulkLabels.Add(BulkB)
        CbwCombos.Add(cbwA)
        CbwCombos.Add(cbwB)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTsi = New System.Windows.Forms.Panel
        Me.BulkB = New System.Windows.Forms.Label
        Me.BulkA = New System.Windows.Forms.Label
        Me.cmVtConfig = New System.Windows.Forms.ContextMenu
        Me.ClearVt = New System.Windows.Forms.MenuItem
        Me.EditVT = New System.Windows.Forms.MenuItem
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
        Me.vt22 = New System.Windows.Forms.MenuItem
        Me.vt23 = New System.Windows.Forms.MenuItem
        Me.vt24 = New System.Windows.Forms.MenuItem
        Me.vt25 = New System.Windows.Forms.MenuItem
        Me.vt26 = New System.Windows.Forms.MenuItem
        Me.vt27 = New System.Windows.Forms.MenuItem
        Me.vt28 = New System.Windows.Forms.MenuItem
        Me.HpVt = New System.Windows.Forms.MenuItem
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
        Me.vp22 = New System.Windows.Forms.MenuItem
        Me.vp23 = New System.Windows.Forms.MenuItem
        Me.vp24 = New System.Windows.Forms.MenuItem
        Me.vp25 = New System.Windows.Forms.MenuItem
        Me.vp26 = New System.Windows.Forms.MenuItem
        Me.vp27 = New System.Windows.Forms.MenuItem
        Me.vp28 = New System.Windows.Forms.MenuItem
        Me.sep1 = New System.Windows.Forms.MenuItem
        Me.ClearPort = New System.Windows.Forms.MenuItem
        Me.DropSts = New System.Windows.Forms.MenuItem
        Me.Sts1 = New System.Windows.Forms.MenuItem
        Me.Sts2 = New System.Windows.Forms.MenuItem
        Me.Sts3 = New System.Windows.Forms.MenuItem
        Me.HpPort = New System.Windows.Forms.MenuItem
        Me.HpX = New System.Windows.Forms.MenuItem
        Me.HpA = New System.Windows.Forms.MenuItem
        Me.HpB = New System.Windows.Forms.MenuItem
        Me.sep2 = New System.Windows.Forms.MenuItem
        Me.ClearTable = New System.Windows.Forms.MenuItem
        Me.cmSpeConfig = New System.Windows.Forms.ContextMenu
        Me.EditSpe = New System.Windows.Forms.MenuItem
        Me.SpeSts1 = New System.Windows.Forms.MenuItem
        Me.SpeSts2 = New System.Windows.Forms.MenuItem
        Me.SpeSts3 = New System.Windows.Forms.MenuItem
        Me.HpSpe = New System.Windows.Forms.MenuItem
        Me.SpePortA = New System.Windows.Forms.MenuItem
        Me.SpeCbwA = New System.Windows.Forms.MenuItem
        Me.SpePortSlot1A = New System.Windows.Forms.MenuItem
        Me.SpePortSlot2A = New System.Windows.Forms.MenuItem
        Me.SpePortSlot3A = New System.Windows.Forms.MenuItem
        Me.SpePortSlot4A = New System.Windows.Forms.MenuItem
        Me.SpePortB = New System.Windows.Forms.MenuItem
        Me.SpeCbwB = New System.Windows.Forms.MenuItem
        Me.SpePortSlot1B = New System.Windows.Forms.MenuItem
        Me.SpePortSlot2B = New System.Windows.Forms.MenuItem
        Me.SpePortSlot3B = New System.Windows.Forms.MenuItem
        Me.SpePortSlot4B = New System.Windows.Forms.MenuItem
        Me.sep3 = New System.Windows.Forms.MenuItem
        Me.ClearSpe = New System.Windows.Forms.MenuItem
        Me.cmSlotConfig = New System.Windows.Forms.ContextMenu
        Me.EditCbwSlot = New System.Windows.Forms.MenuItem
        Me.CbwSlotSts1 = New System.Windows.Forms.MenuItem
        Me.CbwSlotSts2 = New System.Windows.Forms.MenuItem
        Me.CbwSlotSts3 = New System.Windows.Forms.MenuItem
        Me.HpCbwSlot = New System.Windows.Forms.MenuItem
        Me.CbwSlotSpeA = New System.Windows.Forms.MenuItem
        Me.CbwSlotPortA = New System.Windows.Forms.MenuItem
        Me.SlotA1 = New System.Windows.Forms.MenuItem
        Me.SlotA2 = New System.Windows.Forms.MenuItem
        Me.SlotA3 = New System.Windows.Forms.MenuItem
        Me.SlotA4 = New System.Windows.Forms.MenuItem
        Me.CbwSlotSpeB = New System.Windows.Forms.MenuItem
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
        Me.pnlTsi.BackColor = System.Drawing.SystemColors.Control
        Me.pnlTsi.Controls.Add(Me.BulkB)
        Me.pnlTsi.Controls.Add(Me.BulkA)
        Me.pnlTsi.Location = New System.Drawing.Point(1, 21)
        Me.pnlTsi.Name = "pnlTsi"
        Me.pnlTsi.Size = New System.Drawing.Size(272, 311)
        Me.pnlTsi.TabIndex = 0
        '
        'BulkB
        '
        Me.BulkB.BackColor = System.Drawing.Color.Silver
        Me.BulkB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkB.Location = New System.Drawing.Point(165, 310)
        Me.BulkB.Name = "BulkB"
        Me.BulkB.Size = New System.Drawing.Size(107, 309)
        Me.BulkB.TabIndex = 85
        Me.BulkB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkA
        '
        Me.BulkA.BackColor = System.Drawing.Color.Silver
        Me.BulkA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkA.Location = New System.Drawing.Point(58, 310)
        Me.BulkA.Name = "BulkA"
        Me.BulkA.Size = New System.Drawing.Size(107, 309)
        Me.BulkA.TabIndex = 84
        Me.BulkA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmVtConfig
        '
        Me.cmVtConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearVt, Me.EditVT, Me.HpVt, Me.sep1, Me.ClearPort, Me.DropSts, Me.HpPort, Me.sep2, Me.ClearTable})
        '
        'ClearVt
        '
        Me.ClearVt.Index = 0
        Me.ClearVt.Text = "Clear x,x"
        '
        'EditVT
        '
        Me.EditVT.Index = 1
        Me.EditVT.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vc1})
        Me.EditVT.Text = "Connect x,x"
        '
        'vc1
        '
        Me.vc1.Index = 0
        Me.vc1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vt1, Me.vt2, Me.vt3, Me.vt4, Me.vt5, Me.vt6, Me.vt7, Me.vt8, Me.vt9, Me.vt10, Me.vt11, Me.vt12, Me.vt13, Me.vt14, Me.vt15, Me.vt16, Me.vt17, Me.vt18, Me.vt19, Me.vt20, Me.vt21, Me.vt22, Me.vt23, Me.vt24, Me.vt25, Me.vt26, Me.vt27, Me.vt28})
        Me.vc1.Text = "STS-1#1"
        '
        'vt1
        '
        Me.vt1.Index = 0
        Me.vt1.Text = "VT#1"
        '
        'vt2
        '
        Me.vt2.Index = 1
        Me.vt2.Text = "VT#2"
        '
        'vt3
        '
        Me.vt3.Index = 2
        Me.vt3.Text = "VT#3"
        '
        'vt4
        '
        Me.vt4.Index = 3
        Me.vt4.Text = "VT#4"
        '
        'vt5
        '
        Me.vt5.Index = 4
        Me.vt5.Text = "VT#5"
        '
        'vt6
        '
        Me.vt6.Index = 5
        Me.vt6.Text = "VT#6"
        '
        'vt7
        '
        Me.vt7.Index = 6
        Me.vt7.Text = "VT#7"
        '
        'vt8
        '
        Me.vt8.Index = 7
        Me.vt8.Text = "VT#8"
        '
        'vt9
        '
        Me.vt9.Index = 8
        Me.vt9.Text = "VT#9"
        '
        'vt10
        '
        Me.vt10.Index = 9
        Me.vt10.Text = "VT#10"
        '
        'vt11
        '
        Me.vt11.Index = 10
        Me.vt11.Text = "VT#11"
        '
        'vt12
        '
        Me.vt12.Index = 11
        Me.vt12.Text = "VT#12"
        '
        'vt13
        '
        Me.vt13.Index = 12
        Me.vt13.Text = "VT#13"
        '
        'vt14
        '
        Me.vt14.Index = 13
        Me.vt14.Text = "VT#14"
        '
        'vt15
        '
        Me.vt15.Index = 14
        Me.vt15.Text = "VT#15"
        '
        'vt16
        '
        Me.vt16.Index = 15
        Me.vt16.Text = "VT#16"
        '
        'vt17
        '
        Me.vt17.Index = 16
        Me.vt17.Text = "VT#17"
        '
        'vt18
        '
        Me.vt18.Index = 17
        Me.vt18.Text = "VT#18"
        '
        'vt19
        '
        Me.vt19.Index = 18
        Me.vt19.Text = "VT#19"
        '
        'vt20
        '
        Me.vt20.Index = 19
        Me.vt20.Text = "VT#20"
        '
        'vt21
        '
        Me.vt21.Index = 20
        Me.vt21.Text = "VT#21"
        '
        'vt22
        '
        Me.vt22.Index = 21
        Me.vt22.Text = "VT#22"
        '
        'vt23
        '
        Me.vt23.Index = 22
        Me.vt23.Text = "VT#23"
        '
        'vt24
        '
        Me.vt24.Index = 23
        Me.vt24.Text = "VT#24"
        '
        'vt25
        '
        Me.vt25.Index = 24
        Me.vt25.Text = "VT#25"
        '
        'vt26
        '
        Me.vt26.Index = 25
        Me.vt26.Text = "VT#26"
        '
        'vt27
        '
        Me.vt27.Index = 26
        Me.vt27.Text = "VT#27"
        '
        'vt28
        '
        Me.vt28.Index = 27
        Me.vt28.Text = "VT#28"
        '
        'HpVt
        '
        Me.HpVt.Index = 2
        Me.HpVt.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.hp1})
        Me.HpVt.Text = "Hairpin x,x"
        '
        'hp1
        '
        Me.hp1.Index = 0
        Me.hp1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vp1, Me.vp2, Me.vp3, Me.vp4, Me.vp5, Me.vp6, Me.vp7, Me.vp8, Me.vp9, Me.vp10, Me.vp11, Me.vp12, Me.vp13, Me.vp14, Me.vp15, Me.vp16, Me.vp17, Me.vp18, Me.vp19, Me.vp20, Me.vp21, Me.vp22, Me.vp23, Me.vp24, Me.vp25, Me.vp26, Me.vp27, Me.vp28})
        Me.hp1.Text = "Port X"
        '
        'vp1
        '
        Me.vp1.Index = 0
        Me.vp1.Text = "VT#1"
        '
        'vp2
        '
        Me.vp2.Index = 1
        Me.vp2.Text = "VT#2"
        '
        'vp3
        '
        Me.vp3.Index = 2
        Me.vp3.Text = "VT#3"
        '
        'vp4
        '
        Me.vp4.Index = 3
        Me.vp4.Text = "VT#4"
        '
        'vp5
        '
        Me.vp5.Index = 4
        Me.vp5.Text = "VT#5"
        '
        'vp6
        '
        Me.vp6.Index = 5
        Me.vp6.Text = "VT#6"
        '
        'vp7
        '
        Me.vp7.Index = 6
        Me.vp7.Text = "VT#7"
        '
        'vp8
        '
        Me.vp8.Index = 7
        Me.vp8.Text = "VT#8"
        '
        'vp9
        '
        Me.vp9.Index = 8
        Me.vp9.Text = "VT#9"
        '
        'vp10
        '
        Me.vp10.Index = 9
        Me.vp10.Text = "VT#10"
        '
        'vp11
        '
        Me.vp11.Index = 10
        Me.vp11.Text = "VT#11"
        '
        'vp12
        '
        Me.vp12.Index = 11
        Me.vp12.Text = "VT#12"
        '
        'vp13
        '
        Me.vp13.Index = 12
        Me.vp13.Text = "VT#13"
        '
        'vp14
        '
        Me.vp14.Index = 13
        Me.vp14.Text = "VT#14"
        '
        'vp15
        '
        Me.vp15.Index = 14
        Me.vp15.Text = "VT#15"
        '
        'vp16
        '
        Me.vp16.Index = 15
        Me.vp16.Text = "VT#16"
        '
        'vp17
        '
        Me.vp17.Index = 16
        Me.vp17.Text = "VT#17"
        '
        'vp18
        '
        Me.vp18.Index = 17
        Me.vp18.Text = "VT#18"
        '
        'vp19
        '
        Me.vp19.Index = 18
        Me.vp19.Text = "VT#19"
        '
        'vp20
        '
        Me.vp20.Index = 19
        Me.vp20.Text = "VT#20"
        '
        'vp21
        '
        Me.vp21.Index = 20
        Me.vp21.Text = "VT#21"
        '
        'vp22
        '
        Me.vp22.Index = 21
        Me.vp22.Text = "VT#22"
        '
        'vp23
        '
        Me.vp23.Index = 22
        Me.vp23.Text = "VT#23"
        '
        'vp24
        '
        Me.vp24.Index = 23
        Me.vp24.Text = "VT#24"
        '
        'vp25
        '
        Me.vp25.Index = 24
        Me.vp25.Text = "VT#25"
        '
        'vp26
        '
        Me.vp26.Index = 25
        Me.vp26.Text = "VT#26"
        '
        'vp27
        '
        Me.vp27.Index = 26
        Me.vp27.Text = "VT#27"
        '
        'vp28
        '
        Me.vp28.Index = 27
        Me.vp28.Text = "VT#28"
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
        'DropSts
        '
        Me.DropSts.Index = 5
        Me.DropSts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Sts1, Me.Sts2, Me.Sts3})
        Me.DropSts.Text = "Connect Port"
        '
        'Sts1
        '
        Me.Sts1.Index = 0
        Me.Sts1.Text = "STS-1 #1"
        '
        'Sts2
        '
        Me.Sts2.Index = 1
        Me.Sts2.Text = "STS-1 #2"
        '
        'Sts3
        '
        Me.Sts3.Index = 2
        Me.Sts3.Text = "STS-1 #3"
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
        Me.HpA.Text = "CBW-A"
        '
        'HpB
        '
        Me.HpB.Index = 2
        Me.HpB.Text = "CBW-B"
        '
        'sep2
        '
        Me.sep2.Index = 7
        Me.sep2.Text = "-"
        '
        'ClearTable
        '
        Me.ClearTable.Index = 8
        Me.ClearTable.Text = "Clear All VT Connections"
        '
        'cmSpeConfig
        '
        Me.cmSpeConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.EditSpe, Me.HpSpe, Me.sep3, Me.ClearSpe})
        '
        'EditSpe
        '
        Me.EditSpe.Index = 0
        Me.EditSpe.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpeSts1, Me.SpeSts2, Me.SpeSts3})
        Me.EditSpe.Text = "Connect CBW-X"
        '
        'SpeSts1
        '
        Me.SpeSts1.Index = 0
        Me.SpeSts1.Text = "STS-1#1"
        '
        'SpeSts2
        '
        Me.SpeSts2.Index = 1
        Me.SpeSts2.Text = "STS-1#2"
        '
        'SpeSts3
        '
        Me.SpeSts3.Index = 2
        Me.SpeSts3.Text = "STS-1#3"
        '
        'HpSpe
        '
        Me.HpSpe.Index = 1
        Me.HpSpe.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpePortA, Me.SpeCbwA, Me.SpePortB, Me.SpeCbwB})
        Me.HpSpe.Text = "Hairpin CBW-X"
        '
        'SpePortA
        '
        Me.SpePortA.Index = 0
        Me.SpePortA.Text = "CBW-A"
        '
        'SpeCbwA
        '
        Me.SpeCbwA.Index = 1
        Me.SpeCbwA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpePortSlot1A, Me.SpePortSlot2A, Me.SpePortSlot3A, Me.SpePortSlot4A})
        Me.SpeCbwA.Text = "CBW-A"
        '
        'SpePortSlot1A
        '
        Me.SpePortSlot1A.Index = 0
        Me.SpePortSlot1A.Text = "Slot #1"
        '
        'SpePortSlot2A
        '
        Me.SpePortSlot2A.Index = 1
        Me.SpePortSlot2A.Text = "Slot #2"
        '
        'SpePortSlot3A
        '
        Me.SpePortSlot3A.Index = 2
        Me.SpePortSlot3A.Text = "Slot #3"
        '
        'SpePortSlot4A
        '
        Me.SpePortSlot4A.Index = 3
        Me.SpePortSlot4A.Text = "Slot #4"
        '
        'SpePortB
        '
        Me.SpePortB.Index = 2
        Me.SpePortB.Text = "CBW-B"
        '
        'SpeCbwB
        '
        Me.SpeCbwB.Index = 3
        Me.SpeCbwB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpePortSlot1B, Me.SpePortSlot2B, Me.SpePortSlot3B, Me.SpePortSlot4B})
        Me.SpeCbwB.Text = "CBW-B"
        '
        'SpePortSlot1B
        '
        Me.SpePortSlot1B.Index = 0
        Me.SpePortSlot1B.Text = "Slot #1"
        '
        'SpePortSlot2B
        '
        Me.SpePortSlot2B.Index = 1
        Me.SpePortSlot2B.Text = "Slot #2"
        '
        'SpePortSlot3B
        '
        Me.SpePortSlot3B.Index = 2
        Me.SpePortSlot3B.Text = "Slot #3"
        '
        'SpePortSlot4B
        '
        Me.SpePortSlot4B.Index = 3
        Me.SpePortSlot4B.Text = "Slot #4"
        '
        'sep3
        '
        Me.sep3.Index = 2
        Me.sep3.Text = "-"
        '
        'ClearSpe
        '
        Me.ClearSpe.Index = 3
        Me.ClearSpe.Text = "Clear CBW-X"
        '
        'cmSlotConfig
        '
        Me.cmSlotConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.EditCbwSlot, Me.HpCbwSlot, Me.ClearCbwSlot, Me.ClearCbwPort, Me.sep4, Me.AllowCbwSlot1})
        '
        'EditCbwSlot
        '
        Me.EditCbwSlot.Index = 0
        Me.EditCbwSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CbwSlotSts1, Me.CbwSlotSts2, Me.CbwSlotSts3})
        Me.EditCbwSlot.Text = "Connect CBW-A Slot x to"
        '
        'CbwSlotSts1
        '
        Me.CbwSlotSts1.Index = 0
        Me.CbwSlotSts1.Text = "STS-1#1"
        '
        'CbwSlotSts2
        '
        Me.CbwSlotSts2.Index = 1
        Me.CbwSlotSts2.Text = "STS-1#2"
        '
        'CbwSlotSts3
        '
        Me.CbwSlotSts3.Index = 2
        Me.CbwSlotSts3.Text = "STS-1#3"
        '
        'HpCbwSlot
        '
        Me.HpCbwSlot.Index = 1
        Me.HpCbwSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CbwSlotSpeA, Me.CbwSlotPortA, Me.CbwSlotSpeB, Me.CbwSlotPortB})
        Me.HpCbwSlot.Text = "Hairpin CBW-A Slot x to"
        '
        'CbwSlotSpeA
        '
        Me.CbwSlotSpeA.Index = 0
        Me.CbwSlotSpeA.Text = "CBW-A"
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
        'CbwSlotSpeB
        '
        Me.CbwSlotSpeB.Index = 2
        Me.CbwSlotSpeB.Text = "CBW-B"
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
        Me.AllowCbwSlot1.Text = "Allow VT Connections on Slot#1"
        '
        'cbwB
        '
        Me.cbwB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwB.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-4", "Disabled"})
        Me.cbwB.Location = New System.Drawing.Point(166, 0)
        Me.cbwB.MaxDropDownItems = 10
        Me.cbwB.Name = "cbwB"
        Me.cbwB.Size = New System.Drawing.Size(107, 21)
        Me.cbwB.TabIndex = 1
        '
        'cbwA
        '
        Me.cbwA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwA.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-4", "Disabled"})
        Me.cbwA.Location = New System.Drawing.Point(59, 0)
        Me.cbwA.MaxDropDownItems = 10
        Me.cbwA.Name = "cbwA"
        Me.cbwA.Size = New System.Drawing.Size(107, 21)
        Me.cbwA.TabIndex = 0
        '
        'valrevexTsiOC3a
        '
        Me.Controls.Add(Me.cbwA)
        Me.Controls.Add(Me.cbwB)
        Me.Controls.Add(Me.pnlTsi)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexTsiOC3a"
        Me.Size = New System.Drawing.Size(276, 331)
        Me.pnlTsi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    '=================================================================================
    '  Support properties for the project panel
    ' Allow developer to override the Datapoint name
    <System.ComponentModel.Category("_VistaNET"), _
System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property
    ' Allow developer to override the Group index
    <System.ComponentModel.Category("_VistaNET"), _
System.ComponentModel.DefaultValue(0), _
System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            ' CShort narrows the value to a 16-bit integer. A value outside -32768..32767 raises
            ' an OverflowException, and grpindex keeps its old value.
            grpindex = CShort(Value)
        End Set
    End Property
    ' Allow developer to select which configuration image controls are bound to
    ' The selection here controls the returned values for ControlIsDirty and ConfigureCount
    <System.ComponentModel.Category("_VistaNET"), _
System.ComponentModel.DefaultValue(0), _
System.ComponentModel.Description("Identifies the location of the configuration image - Main or Backup")> _
Public Property valrevexConfigTab() As valrevexVtPort.ConfigTabs
        Get
            Return m_ConfigImage
        End Get
        Set(ByVal Value As valrevexVtPort.ConfigTabs)
            m_ConfigImage = Value
        End Set
    End Property

    '=================================================================================
    '   Subroutine for returning the values array 
    '    act to interpret the Values parameters as:
    '      Values(X)   where X is the index into the value array
    '
    '   The actual format and content of other formats will vary and will need to be defined
    '    by the control developer and obtained from the control user
    '   There are no restrictions on the format of the data returned
    Sub GetValueArray(ByRef Values As System.Array)
        '   Single value index types should always return Nothing for the array
        Values = Nothing
    End Sub
    ' Ditto for indices
    Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ' Like GetValueArray, this returns Nothing, so no per-index data is exposed.
        ArrayIndices = Nothing
    End Sub

    '====================================================
    ' Pass events to the Parent
    '
    ' repeated on another piece of this class: Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ''' <summary>
    ''' These events are declared Private, so a host can subscribe only through the interface
    ''' reference, not through this class.
    ''' </summary>
    ' repeated on another piece of this class: Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    '=================================================================================
    '   Interface methods that are handled in the partial code located elsewhere

    ' The following methods must be implemented to satisfy the interface
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ' The control always reports itself as the TSI class, whatever port or CBW mode is
            ' set.
            Return DatapointCustomControlTypes.DpClass_TSI
        End Get
    End Property
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            ' This is the same backing field as the public valrevexGrpIndex, so the designer value
            ' is what the interface reports.
            Return grpindex
        End Get
    End Property

    ' Virtual back end elements
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            ' Assigning to the property name sets the return value. The flag itself is kept in
            ' m_IsEdited by code elsewhere in the class.
            IsEdited = m_IsEdited
        End Get
    End Property

    ' Return the size of the configuration
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' BothSides is not used. The result comes only from GetConfigureCount.
        Return GetConfigureCount()
    End Function
    'Undo array count
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' The empty check comes first so that Item is never asked for an entry that does not
            ' exist.
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                ' The value is the Length of the entry at position Count, the last one added to
                ' the one-based collection, not the number of undo steps.
                Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property
End Class
