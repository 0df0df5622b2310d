Imports VALREVEX

Partial Class valrevexTsiOC12b
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If

            ' Deallocate all any claimed resources.

            ' Dispose all the menus
            If cmPort IsNot Nothing Then
                cmPort.Dispose()
                cmPort = Nothing
            End If
            If cmSPE IsNot Nothing Then
                cmSPE.Dispose()
                cmSPE = Nothing
            End If
            If cmSlot IsNot Nothing Then
                cmSlot.Dispose()
                cmSlot = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmPort = New System.Windows.Forms.ContextMenu()
        Me.ClearVt = New System.Windows.Forms.MenuItem()
        Me.ConnectVT = New System.Windows.Forms.MenuItem()
        Me.vc1 = New System.Windows.Forms.MenuItem()
        Me.vt1 = New System.Windows.Forms.MenuItem()
        Me.vt2 = New System.Windows.Forms.MenuItem()
        Me.vt3 = New System.Windows.Forms.MenuItem()
        Me.vt4 = New System.Windows.Forms.MenuItem()
        Me.vt5 = New System.Windows.Forms.MenuItem()
        Me.vt6 = New System.Windows.Forms.MenuItem()
        Me.vt7 = New System.Windows.Forms.MenuItem()
        Me.vt8 = New System.Windows.Forms.MenuItem()
        Me.vt9 = New System.Windows.Forms.MenuItem()
        Me.vt10 = New System.Windows.Forms.MenuItem()
        Me.vt11 = New System.Windows.Forms.MenuItem()
        Me.vt12 = New System.Windows.Forms.MenuItem()
        Me.vt13 = New System.Windows.Forms.MenuItem()
        Me.vt14 = New System.Windows.Forms.MenuItem()
        Me.vt15 = New System.Windows.Forms.MenuItem()
        Me.vt16 = New System.Windows.Forms.MenuItem()
        Me.vt17 = New System.Windows.Forms.MenuItem()
        Me.vt18 = New System.Windows.Forms.MenuItem()
        Me.vt19 = New System.Windows.Forms.MenuItem()
        Me.vt20 = New System.Windows.Forms.MenuItem()
        Me.vt21 = New System.Windows.Forms.MenuItem()
        Me.vt22 = New System.Windows.Forms.MenuItem()
        Me.vt23 = New System.Windows.Forms.MenuItem()
        Me.vt24 = New System.Windows.Forms.MenuItem()
        Me.vt25 = New System.Windows.Forms.MenuItem()
        Me.vt26 = New System.Windows.Forms.MenuItem()
        Me.vt27 = New System.Windows.Forms.MenuItem()
        Me.vt28 = New System.Windows.Forms.MenuItem()
        Me.HpVt = New System.Windows.Forms.MenuItem()
        Me.hp1 = New System.Windows.Forms.MenuItem()
        Me.hpvt1 = New System.Windows.Forms.MenuItem()
        Me.hpvt2 = New System.Windows.Forms.MenuItem()
        Me.hpvt3 = New System.Windows.Forms.MenuItem()
        Me.hpvt4 = New System.Windows.Forms.MenuItem()
        Me.hpvt5 = New System.Windows.Forms.MenuItem()
        Me.hpvt6 = New System.Windows.Forms.MenuItem()
        Me.hpvt7 = New System.Windows.Forms.MenuItem()
        Me.hpvt8 = New System.Windows.Forms.MenuItem()
        Me.hpvt9 = New System.Windows.Forms.MenuItem()
        Me.hpvt10 = New System.Windows.Forms.MenuItem()
        Me.hpvt11 = New System.Windows.Forms.MenuItem()
        Me.hpvt12 = New System.Windows.Forms.MenuItem()
        Me.hpvt13 = New System.Windows.Forms.MenuItem()
        Me.hpvt14 = New System.Windows.Forms.MenuItem()
        Me.hpvt15 = New System.Windows.Forms.MenuItem()
        Me.hpvt16 = New System.Windows.Forms.MenuItem()
        Me.hpvt17 = New System.Windows.Forms.MenuItem()
        Me.hpvt18 = New System.Windows.Forms.MenuItem()
        Me.hpvt19 = New System.Windows.Forms.MenuItem()
        Me.hpvt20 = New System.Windows.Forms.MenuItem()
        Me.hpvt21 = New System.Windows.Forms.MenuItem()
        Me.hpvt22 = New System.Windows.Forms.MenuItem()
        Me.hpvt23 = New System.Windows.Forms.MenuItem()
        Me.hpvt24 = New System.Windows.Forms.MenuItem()
        Me.hpvt25 = New System.Windows.Forms.MenuItem()
        Me.hpvt26 = New System.Windows.Forms.MenuItem()
        Me.hpvt27 = New System.Windows.Forms.MenuItem()
        Me.hpvt28 = New System.Windows.Forms.MenuItem()
        Me.sep1 = New System.Windows.Forms.MenuItem()
        Me.ClearPort = New System.Windows.Forms.MenuItem()
        Me.ConnectPort = New System.Windows.Forms.MenuItem()
        Me.Sts1 = New System.Windows.Forms.MenuItem()
        Me.HpPort = New System.Windows.Forms.MenuItem()
        Me.HpX = New System.Windows.Forms.MenuItem()
        Me.sep2 = New System.Windows.Forms.MenuItem()
        Me.ClearTable = New System.Windows.Forms.MenuItem()
        Me.cmSPE = New System.Windows.Forms.ContextMenu()
        Me.spe1 = New System.Windows.Forms.MenuItem()
        Me.spe2 = New System.Windows.Forms.MenuItem()
        Me.spe3 = New System.Windows.Forms.MenuItem()
        Me.spe4 = New System.Windows.Forms.MenuItem()
        Me.spe5 = New System.Windows.Forms.MenuItem()
        Me.spe6 = New System.Windows.Forms.MenuItem()
        Me.spe7 = New System.Windows.Forms.MenuItem()
        Me.spe8 = New System.Windows.Forms.MenuItem()
        Me.spe9 = New System.Windows.Forms.MenuItem()
        Me.spe10 = New System.Windows.Forms.MenuItem()
        Me.spe11 = New System.Windows.Forms.MenuItem()
        Me.spe12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.SpeClear = New System.Windows.Forms.MenuItem()
        Me.cmSlot = New System.Windows.Forms.ContextMenu()
        Me.slot1 = New System.Windows.Forms.MenuItem()
        Me.slot2 = New System.Windows.Forms.MenuItem()
        Me.slot3 = New System.Windows.Forms.MenuItem()
        Me.slot4 = New System.Windows.Forms.MenuItem()
        Me.slot5 = New System.Windows.Forms.MenuItem()
        Me.slot6 = New System.Windows.Forms.MenuItem()
        Me.slot7 = New System.Windows.Forms.MenuItem()
        Me.slot8 = New System.Windows.Forms.MenuItem()
        Me.slot9 = New System.Windows.Forms.MenuItem()
        Me.slot10 = New System.Windows.Forms.MenuItem()
        Me.slot11 = New System.Windows.Forms.MenuItem()
        Me.slot12 = New System.Windows.Forms.MenuItem()
        Me.slotClear = New System.Windows.Forms.MenuItem()
        Me.slotportclear = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.slotvt = New System.Windows.Forms.MenuItem()
        Me.cbwB = New System.Windows.Forms.ComboBox()
        Me.cbwA = New System.Windows.Forms.ComboBox()
        Me.cbwC = New System.Windows.Forms.ComboBox()
        Me.cbwD = New System.Windows.Forms.ComboBox()
        Me.cbwE = New System.Windows.Forms.ComboBox()
        Me.cbwF = New System.Windows.Forms.ComboBox()
        Me.PortE = New GridColumn()
        Me.PortD = New GridColumn()
        Me.PortC = New GridColumn()
        Me.PortB = New GridColumn()
        Me.PortA = New GridColumn()
        Me.PortX = New GridColumn()
        Me.pnlTsi = New System.Windows.Forms.Panel()
        Me.PortF = New GridColumn()
        Me.PortAcbw = New GridColumn()
        Me.PortBcbw = New GridColumn()
        Me.PortCcbw = New GridColumn()
        Me.PortDcbw = New GridColumn()
        Me.PortEcbw = New GridColumn()
        Me.PortFcbw = New GridColumn()
        Me.MenuItem30 = New System.Windows.Forms.MenuItem()
        Me.pnlTsi.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmPort
        '
        Me.cmPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearVt, Me.ConnectVT, Me.HpVt, Me.sep1, Me.ClearPort, Me.ConnectPort, Me.HpPort, Me.sep2, Me.ClearTable})
        '
        'ClearVt
        '
        Me.ClearVt.Index = 0
        Me.ClearVt.Text = "Clear x,x"
        '
        'ConnectVT
        '
        Me.ConnectVT.Index = 1
        Me.ConnectVT.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vc1})
        Me.ConnectVT.Text = "Connect x,x"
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
        Me.hp1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.hpvt1, Me.hpvt2, Me.hpvt3, Me.hpvt4, Me.hpvt5, Me.hpvt6, Me.hpvt7, Me.hpvt8, Me.hpvt9, Me.hpvt10, Me.hpvt11, Me.hpvt12, Me.hpvt13, Me.hpvt14, Me.hpvt15, Me.hpvt16, Me.hpvt17, Me.hpvt18, Me.hpvt19, Me.hpvt20, Me.hpvt21, Me.hpvt22, Me.hpvt23, Me.hpvt24, Me.hpvt25, Me.hpvt26, Me.hpvt27, Me.hpvt28})
        Me.hp1.Text = "Port X"
        '
        'hpvt1
        '
        Me.hpvt1.Index = 0
        Me.hpvt1.Text = "VT#1"
        '
        'hpvt2
        '
        Me.hpvt2.Index = 1
        Me.hpvt2.Text = "VT#2"
        '
        'hpvt3
        '
        Me.hpvt3.Index = 2
        Me.hpvt3.Text = "VT#3"
        '
        'hpvt4
        '
        Me.hpvt4.Index = 3
        Me.hpvt4.Text = "VT#4"
        '
        'hpvt5
        '
        Me.hpvt5.Index = 4
        Me.hpvt5.Text = "VT#5"
        '
        'hpvt6
        '
        Me.hpvt6.Index = 5
        Me.hpvt6.Text = "VT#6"
        '
        'hpvt7
        '
        Me.hpvt7.Index = 6
        Me.hpvt7.Text = "VT#7"
        '
        'hpvt8
        '
        Me.hpvt8.Index = 7
        Me.hpvt8.Text = "VT#8"
        '
        'hpvt9
        '
        Me.hpvt9.Index = 8
        Me.hpvt9.Text = "VT#9"
        '
        'hpvt10
        '
        Me.hpvt10.Index = 9
        Me.hpvt10.Text = "VT#10"
        '
        'hpvt11
        '
        Me.hpvt11.Index = 10
        Me.hpvt11.Text = "VT#11"
        '
        'hpvt12
        '
        Me.hpvt12.Index = 11
        Me.hpvt12.Text = "VT#12"
        '
        'hpvt13
        '
        Me.hpvt13.Index = 12
        Me.hpvt13.Text = "VT#13"
        '
        'hpvt14
        '
        Me.hpvt14.Index = 13
        Me.hpvt14.Text = "VT#14"
        '
        'hpvt15
        '
        Me.hpvt15.Index = 14
        Me.hpvt15.Text = "VT#15"
        '
        'hpvt16
        '
        Me.hpvt16.Index = 15
        Me.hpvt16.Text = "VT#16"
        '
        'hpvt17
        '
        Me.hpvt17.Index = 16
        Me.hpvt17.Text = "VT#17"
        '
        'hpvt18
        '
        Me.hpvt18.Index = 17
        Me.hpvt18.Text = "VT#18"
        '
        'hpvt19
        '
        Me.hpvt19.Index = 18
        Me.hpvt19.Text = "VT#19"
        '
        'hpvt20
        '
        Me.hpvt20.Index = 19
        Me.hpvt20.Text = "VT#20"
        '
        'hpvt21
        '
        Me.hpvt21.Index = 20
        Me.hpvt21.Text = "VT#21"
        '
        'hpvt22
        '
        Me.hpvt22.Index = 21
        Me.hpvt22.Text = "VT#22"
        '
        'hpvt23
        '
        Me.hpvt23.Index = 22
        Me.hpvt23.Text = "VT#23"
        '
        'hpvt24
        '
        Me.hpvt24.Index = 23
        Me.hpvt24.Text = "VT#24"
        '
        'hpvt25
        '
        Me.hpvt25.Index = 24
        Me.hpvt25.Text = "VT#25"
        '
        'hpvt26
        '
        Me.hpvt26.Index = 25
        Me.hpvt26.Text = "VT#26"
        '
        'hpvt27
        '
        Me.hpvt27.Index = 26
        Me.hpvt27.Text = "VT#27"
        '
        'hpvt28
        '
        Me.hpvt28.Index = 27
        Me.hpvt28.Text = "VT#28"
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
        Me.ConnectPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Sts1})
        Me.ConnectPort.Text = "Connect Port"
        '
        'Sts1
        '
        Me.Sts1.Index = 0
        Me.Sts1.Text = "STS-1#1"
        '
        'HpPort
        '
        Me.HpPort.Index = 6
        Me.HpPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HpX})
        Me.HpPort.Text = "Hairpin Port"
        '
        'HpX
        '
        Me.HpX.Index = 0
        Me.HpX.Text = "Port X"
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
        'cmSPE
        '
        Me.cmSPE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.spe1, Me.spe2, Me.spe3, Me.spe4, Me.spe5, Me.spe6, Me.spe7, Me.spe8, Me.spe9, Me.spe10, Me.spe11, Me.spe12, Me.MenuItem1, Me.SpeClear})
        '
        'spe1
        '
        Me.spe1.Index = 0
        Me.spe1.Text = "STS-1#1"
        '
        'spe2
        '
        Me.spe2.Index = 1
        Me.spe2.Text = "STS-1#2"
        '
        'spe3
        '
        Me.spe3.Index = 2
        Me.spe3.Text = "STS-1#3"
        '
        'spe4
        '
        Me.spe4.Index = 3
        Me.spe4.Text = "STS-1#4"
        '
        'spe5
        '
        Me.spe5.Index = 4
        Me.spe5.Text = "STS-1#5"
        '
        'spe6
        '
        Me.spe6.Index = 5
        Me.spe6.Text = "STS-1#6"
        '
        'spe7
        '
        Me.spe7.Index = 6
        Me.spe7.Text = "STS-1#7"
        '
        'spe8
        '
        Me.spe8.Index = 7
        Me.spe8.Text = "STS-1#8"
        '
        'spe9
        '
        Me.spe9.Index = 8
        Me.spe9.Text = "STS-1#9"
        '
        'spe10
        '
        Me.spe10.Index = 9
        Me.spe10.Text = "STS-1#10"
        '
        'spe11
        '
        Me.spe11.Index = 10
        Me.spe11.Text = "STS-1#11"
        '
        'spe12
        '
        Me.spe12.Index = 11
        Me.spe12.Text = "STS-1#12"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 12
        Me.MenuItem1.Text = "-"
        '
        'SpeClear
        '
        Me.SpeClear.Index = 13
        Me.SpeClear.Text = "Clear CBW"
        '
        'cmSlot
        '
        Me.cmSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.slot1, Me.slot2, Me.slot3, Me.slot4, Me.slot5, Me.slot6, Me.slot7, Me.slot8, Me.slot9, Me.slot10, Me.slot11, Me.slot12, Me.slotClear, Me.slotportclear, Me.MenuItem2, Me.slotvt})
        '
        'slot1
        '
        Me.slot1.Index = 0
        Me.slot1.Text = "STS-1#1"
        '
        'slot2
        '
        Me.slot2.Index = 1
        Me.slot2.Text = "STS-1#2"
        '
        'slot3
        '
        Me.slot3.Index = 2
        Me.slot3.Text = "STS-1#3"
        '
        'slot4
        '
        Me.slot4.Index = 3
        Me.slot4.Text = "STS-1#4"
        '
        'slot5
        '
        Me.slot5.Index = 4
        Me.slot5.Text = "STS-1#5"
        '
        'slot6
        '
        Me.slot6.Index = 5
        Me.slot6.Text = "STS-1#6"
        '
        'slot7
        '
        Me.slot7.Index = 6
        Me.slot7.Text = "STS-1#7"
        '
        'slot8
        '
        Me.slot8.Index = 7
        Me.slot8.Text = "STS-1#8"
        '
        'slot9
        '
        Me.slot9.Index = 8
        Me.slot9.Text = "STS-1#9"
        '
        'slot10
        '
        Me.slot10.Index = 9
        Me.slot10.Text = "STS-1#10"
        '
        'slot11
        '
        Me.slot11.Index = 10
        Me.slot11.Text = "STS-1#11"
        '
        'slot12
        '
        Me.slot12.Index = 11
        Me.slot12.Text = "STS-1#12"
        '
        'slotClear
        '
        Me.slotClear.Index = 12
        Me.slotClear.Text = "Clear CBW Slot"
        '
        'slotportclear
        '
        Me.slotportclear.Index = 13
        Me.slotportclear.Text = "Clear CBW Port"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 14
        Me.MenuItem2.Text = "-"
        '
        'slotvt
        '
        Me.slotvt.Index = 15
        Me.slotvt.Text = "Allow VT Connections on Slot#1"
        '
        'cbwB
        '
        Me.cbwB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwB.Location = New System.Drawing.Point(131, 0)
        Me.cbwB.MaxDropDownItems = 10
        Me.cbwB.Name = "cbwB"
        Me.cbwB.Size = New System.Drawing.Size(72, 21)
        Me.cbwB.TabIndex = 1
        '
        'cbwA
        '
        Me.cbwA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwA.Location = New System.Drawing.Point(59, 0)
        Me.cbwA.MaxDropDownItems = 10
        Me.cbwA.Name = "cbwA"
        Me.cbwA.Size = New System.Drawing.Size(72, 21)
        Me.cbwA.TabIndex = 0
        '
        'cbwC
        '
        Me.cbwC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwC.Location = New System.Drawing.Point(203, 0)
        Me.cbwC.MaxDropDownItems = 10
        Me.cbwC.Name = "cbwC"
        Me.cbwC.Size = New System.Drawing.Size(72, 21)
        Me.cbwC.TabIndex = 2
        '
        'cbwD
        '
        Me.cbwD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwD.Location = New System.Drawing.Point(275, 0)
        Me.cbwD.MaxDropDownItems = 10
        Me.cbwD.Name = "cbwD"
        Me.cbwD.Size = New System.Drawing.Size(72, 21)
        Me.cbwD.TabIndex = 3
        '
        'cbwE
        '
        Me.cbwE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwE.Location = New System.Drawing.Point(347, 0)
        Me.cbwE.MaxDropDownItems = 10
        Me.cbwE.Name = "cbwE"
        Me.cbwE.Size = New System.Drawing.Size(72, 21)
        Me.cbwE.TabIndex = 4
        '
        'cbwF
        '
        Me.cbwF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwF.Location = New System.Drawing.Point(419, 0)
        Me.cbwF.MaxDropDownItems = 10
        Me.cbwF.Name = "cbwF"
        Me.cbwF.Size = New System.Drawing.Size(72, 21)
        Me.cbwF.TabIndex = 5
        '
        'PortE
        '
        Me.PortE.BackColor = System.Drawing.SystemColors.Control
        Me.PortE.BlockMode = True
        Me.PortE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortE.ItemHeight = 12
        Me.PortE.Location = New System.Drawing.Point(346, 1)
        Me.PortE.Name = "PortE"
        Me.PortE.NumberOfRows = 28
        Me.PortE.Size = New System.Drawing.Size(72, 337)
        Me.PortE.TabIndex = 11
        Me.PortE.TabStop = False
        Me.PortE.Text = "-"
        '
        'PortD
        '
        Me.PortD.BackColor = System.Drawing.SystemColors.Control
        Me.PortD.BlockMode = True
        Me.PortD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortD.ItemHeight = 12
        Me.PortD.Location = New System.Drawing.Point(274, 1)
        Me.PortD.Name = "PortD"
        Me.PortD.NumberOfRows = 28
        Me.PortD.Size = New System.Drawing.Size(72, 337)
        Me.PortD.TabIndex = 10
        Me.PortD.TabStop = False
        Me.PortD.Text = "-"
        '
        'PortC
        '
        Me.PortC.BackColor = System.Drawing.SystemColors.Control
        Me.PortC.BlockMode = True
        Me.PortC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortC.ItemHeight = 12
        Me.PortC.Location = New System.Drawing.Point(202, 1)
        Me.PortC.Name = "PortC"
        Me.PortC.NumberOfRows = 28
        Me.PortC.Size = New System.Drawing.Size(72, 337)
        Me.PortC.TabIndex = 9
        Me.PortC.TabStop = False
        Me.PortC.Text = "-"
        '
        'PortB
        '
        Me.PortB.BackColor = System.Drawing.SystemColors.Control
        Me.PortB.BlockMode = True
        Me.PortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortB.ItemHeight = 12
        Me.PortB.Location = New System.Drawing.Point(130, 1)
        Me.PortB.Name = "PortB"
        Me.PortB.NumberOfRows = 28
        Me.PortB.Size = New System.Drawing.Size(72, 337)
        Me.PortB.TabIndex = 8
        Me.PortB.TabStop = False
        Me.PortB.Text = "-"
        '
        'PortA
        '
        Me.PortA.BackColor = System.Drawing.SystemColors.Control
        Me.PortA.BlockMode = True
        Me.PortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortA.ItemHeight = 12
        Me.PortA.Location = New System.Drawing.Point(58, 1)
        Me.PortA.Name = "PortA"
        Me.PortA.NumberOfRows = 28
        Me.PortA.Size = New System.Drawing.Size(72, 337)
        Me.PortA.TabIndex = 7
        Me.PortA.TabStop = False
        Me.PortA.Text = "-"
        '
        'PortX
        '
        Me.PortX.BackColor = System.Drawing.SystemColors.Control
        Me.PortX.BlockMode = False
        Me.PortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortX.ItemHeight = 12
        Me.PortX.Location = New System.Drawing.Point(0, 1)
        Me.PortX.Name = "PortX"
        Me.PortX.NumberOfRows = 28
        Me.PortX.Size = New System.Drawing.Size(58, 337)
        Me.PortX.TabIndex = 6
        Me.PortX.TabStop = False
        Me.PortX.Text = "-"
        '
        'pnlTsi
        '
        Me.pnlTsi.BackColor = System.Drawing.SystemColors.Control
        Me.pnlTsi.Controls.Add(Me.PortF)
        Me.pnlTsi.Controls.Add(Me.PortE)
        Me.pnlTsi.Controls.Add(Me.PortD)
        Me.pnlTsi.Controls.Add(Me.PortC)
        Me.pnlTsi.Controls.Add(Me.PortB)
        Me.pnlTsi.Controls.Add(Me.PortA)
        Me.pnlTsi.Controls.Add(Me.PortX)
        Me.pnlTsi.Controls.Add(Me.PortAcbw)
        Me.pnlTsi.Controls.Add(Me.PortBcbw)
        Me.pnlTsi.Controls.Add(Me.PortCcbw)
        Me.pnlTsi.Controls.Add(Me.PortDcbw)
        Me.pnlTsi.Controls.Add(Me.PortEcbw)
        Me.pnlTsi.Controls.Add(Me.PortFcbw)
        Me.pnlTsi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlTsi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTsi.Location = New System.Drawing.Point(0, 20)
        Me.pnlTsi.Name = "pnlTsi"
        Me.pnlTsi.Size = New System.Drawing.Size(492, 338)
        Me.pnlTsi.TabIndex = 0
        '
        'PortF
        '
        Me.PortF.BackColor = System.Drawing.SystemColors.Control
        Me.PortF.BlockMode = True
        Me.PortF.ItemHeight = 12
        Me.PortF.Location = New System.Drawing.Point(418, 1)
        Me.PortF.Name = "PortF"
        Me.PortF.NumberOfRows = 28
        Me.PortF.Size = New System.Drawing.Size(72, 337)
        Me.PortF.TabIndex = 12
        Me.PortF.TabStop = False
        Me.PortF.Text = "-"
        '
        'PortAcbw
        '
        Me.PortAcbw.BackColor = System.Drawing.SystemColors.Control
        Me.PortAcbw.BlockMode = True
        Me.PortAcbw.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortAcbw.ItemHeight = 12
        Me.PortAcbw.Location = New System.Drawing.Point(93, 1)
        Me.PortAcbw.Name = "PortAcbw"
        Me.PortAcbw.NumberOfRows = 28
        Me.PortAcbw.Size = New System.Drawing.Size(37, 337)
        Me.PortAcbw.TabIndex = 13
        Me.PortAcbw.TabStop = False
        Me.PortAcbw.Text = "-"
        '
        'PortBcbw
        '
        Me.PortBcbw.BackColor = System.Drawing.SystemColors.Control
        Me.PortBcbw.BlockMode = True
        Me.PortBcbw.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortBcbw.ItemHeight = 12
        Me.PortBcbw.Location = New System.Drawing.Point(165, 1)
        Me.PortBcbw.Name = "PortBcbw"
        Me.PortBcbw.NumberOfRows = 28
        Me.PortBcbw.Size = New System.Drawing.Size(37, 337)
        Me.PortBcbw.TabIndex = 14
        Me.PortBcbw.TabStop = False
        Me.PortBcbw.Text = "-"
        '
        'PortCcbw
        '
        Me.PortCcbw.BackColor = System.Drawing.SystemColors.Control
        Me.PortCcbw.BlockMode = True
        Me.PortCcbw.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortCcbw.ItemHeight = 12
        Me.PortCcbw.Location = New System.Drawing.Point(237, 1)
        Me.PortCcbw.Name = "PortCcbw"
        Me.PortCcbw.NumberOfRows = 28
        Me.PortCcbw.Size = New System.Drawing.Size(37, 337)
        Me.PortCcbw.TabIndex = 18
        Me.PortCcbw.TabStop = False
        Me.PortCcbw.Text = "-"
        '
        'PortDcbw
        '
        Me.PortDcbw.BackColor = System.Drawing.SystemColors.Control
        Me.PortDcbw.BlockMode = True
        Me.PortDcbw.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortDcbw.ItemHeight = 12
        Me.PortDcbw.Location = New System.Drawing.Point(309, 1)
        Me.PortDcbw.Name = "PortDcbw"
        Me.PortDcbw.NumberOfRows = 28
        Me.PortDcbw.Size = New System.Drawing.Size(37, 337)
        Me.PortDcbw.TabIndex = 17
        Me.PortDcbw.TabStop = False
        Me.PortDcbw.Text = "-"
        '
        'PortEcbw
        '
        Me.PortEcbw.BackColor = System.Drawing.SystemColors.Control
        Me.PortEcbw.BlockMode = True
        Me.PortEcbw.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortEcbw.ItemHeight = 12
        Me.PortEcbw.Location = New System.Drawing.Point(381, 1)
        Me.PortEcbw.Name = "PortEcbw"
        Me.PortEcbw.NumberOfRows = 28
        Me.PortEcbw.Size = New System.Drawing.Size(37, 337)
        Me.PortEcbw.TabIndex = 16
        Me.PortEcbw.TabStop = False
        Me.PortEcbw.Text = "-"
        '
        'PortFcbw
        '
        Me.PortFcbw.BackColor = System.Drawing.SystemColors.Control
        Me.PortFcbw.BlockMode = True
        Me.PortFcbw.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortFcbw.ItemHeight = 12
        Me.PortFcbw.Location = New System.Drawing.Point(453, 1)
        Me.PortFcbw.Name = "PortFcbw"
        Me.PortFcbw.NumberOfRows = 28
        Me.PortFcbw.Size = New System.Drawing.Size(37, 337)
        Me.PortFcbw.TabIndex = 15
        Me.PortFcbw.TabStop = False
        Me.PortFcbw.Text = "-"
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = -1
        Me.MenuItem30.Text = ""
        '
        'valrevexTsiOC12b
        '
        Me.Controls.Add(Me.cbwF)
        Me.Controls.Add(Me.cbwE)
        Me.Controls.Add(Me.cbwD)
        Me.Controls.Add(Me.cbwC)
        Me.Controls.Add(Me.cbwA)
        Me.Controls.Add(Me.cbwB)
        Me.Controls.Add(Me.pnlTsi)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexTsiOC12b"
        Me.Size = New System.Drawing.Size(492, 358)
        Me.pnlTsi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmPort As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    Friend WithEvents sep1 As System.Windows.Forms.MenuItem
    Friend WithEvents sep2 As System.Windows.Forms.MenuItem
    Friend WithEvents HpPort As System.Windows.Forms.MenuItem
    Friend WithEvents ClearVt As System.Windows.Forms.MenuItem
    Friend WithEvents HpX As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTable As System.Windows.Forms.MenuItem
    Friend WithEvents vc1 As System.Windows.Forms.MenuItem
    Friend WithEvents HpVt As System.Windows.Forms.MenuItem
    Friend WithEvents vt1 As System.Windows.Forms.MenuItem
    Friend WithEvents cmSPE As System.Windows.Forms.ContextMenu
    Friend WithEvents spe1 As System.Windows.Forms.MenuItem
    Friend WithEvents spe2 As System.Windows.Forms.MenuItem
    Friend WithEvents spe4 As System.Windows.Forms.MenuItem
    Friend WithEvents spe5 As System.Windows.Forms.MenuItem
    Friend WithEvents spe6 As System.Windows.Forms.MenuItem
    Friend WithEvents spe7 As System.Windows.Forms.MenuItem
    Friend WithEvents spe8 As System.Windows.Forms.MenuItem
    Friend WithEvents spe9 As System.Windows.Forms.MenuItem
    Friend WithEvents spe10 As System.Windows.Forms.MenuItem
    Friend WithEvents spe11 As System.Windows.Forms.MenuItem
    Friend WithEvents spe12 As System.Windows.Forms.MenuItem
    Friend WithEvents spe3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeClear As System.Windows.Forms.MenuItem
    Friend WithEvents cmSlot As System.Windows.Forms.ContextMenu
    Friend WithEvents slot1 As System.Windows.Forms.MenuItem
    Friend WithEvents slot2 As System.Windows.Forms.MenuItem
    Friend WithEvents slot3 As System.Windows.Forms.MenuItem
    Friend WithEvents slot4 As System.Windows.Forms.MenuItem
    Friend WithEvents slot5 As System.Windows.Forms.MenuItem
    Friend WithEvents slot6 As System.Windows.Forms.MenuItem
    Friend WithEvents slot7 As System.Windows.Forms.MenuItem
    Friend WithEvents slot8 As System.Windows.Forms.MenuItem
    Friend WithEvents slot9 As System.Windows.Forms.MenuItem
    Friend WithEvents slot10 As System.Windows.Forms.MenuItem
    Friend WithEvents slot11 As System.Windows.Forms.MenuItem
    Friend WithEvents slot12 As System.Windows.Forms.MenuItem
    Friend WithEvents slotvt As System.Windows.Forms.MenuItem
    Friend WithEvents slotClear As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents slotportclear As System.Windows.Forms.MenuItem
    Friend WithEvents cbwB As System.Windows.Forms.ComboBox
    Friend WithEvents cbwA As System.Windows.Forms.ComboBox
    Friend WithEvents cbwC As System.Windows.Forms.ComboBox
    Friend WithEvents cbwD As System.Windows.Forms.ComboBox
    Friend WithEvents cbwE As System.Windows.Forms.ComboBox
    Friend WithEvents cbwF As System.Windows.Forms.ComboBox
    Friend WithEvents PortE As GridColumn
    Friend WithEvents PortD As GridColumn
    Friend WithEvents PortC As GridColumn
    Friend WithEvents PortB As GridColumn
    Friend WithEvents PortA As GridColumn
    Friend WithEvents PortX As GridColumn
    Friend WithEvents pnlTsi As System.Windows.Forms.Panel
    Friend WithEvents PortF As GridColumn
    Friend WithEvents PortAcbw As GridColumn
    Friend WithEvents PortBcbw As GridColumn
    Friend WithEvents PortFcbw As GridColumn
    Friend WithEvents PortEcbw As GridColumn
    Friend WithEvents PortDcbw As GridColumn
    Friend WithEvents PortCcbw As GridColumn
    Friend WithEvents ConnectVT As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectPort As System.Windows.Forms.MenuItem
    Friend WithEvents vt2 As System.Windows.Forms.MenuItem
    Friend WithEvents vt3 As System.Windows.Forms.MenuItem
    Friend WithEvents vt4 As System.Windows.Forms.MenuItem
    Friend WithEvents vt5 As System.Windows.Forms.MenuItem
    Friend WithEvents vt6 As System.Windows.Forms.MenuItem
    Friend WithEvents vt7 As System.Windows.Forms.MenuItem
    Friend WithEvents vt8 As System.Windows.Forms.MenuItem
    Friend WithEvents vt9 As System.Windows.Forms.MenuItem
    Friend WithEvents vt10 As System.Windows.Forms.MenuItem
    Friend WithEvents vt11 As System.Windows.Forms.MenuItem
    Friend WithEvents vt12 As System.Windows.Forms.MenuItem
    Friend WithEvents vt13 As System.Windows.Forms.MenuItem
    Friend WithEvents vt14 As System.Windows.Forms.MenuItem
    Friend WithEvents vt15 As System.Windows.Forms.MenuItem
    Friend WithEvents vt16 As System.Windows.Forms.MenuItem
    Friend WithEvents vt17 As System.Windows.Forms.MenuItem
    Friend WithEvents vt18 As System.Windows.Forms.MenuItem
    Friend WithEvents vt19 As System.Windows.Forms.MenuItem
    Friend WithEvents vt20 As System.Windows.Forms.MenuItem
    Friend WithEvents vt21 As System.Windows.Forms.MenuItem
    Friend WithEvents vt22 As System.Windows.Forms.MenuItem
    Friend WithEvents vt23 As System.Windows.Forms.MenuItem
    Friend WithEvents vt24 As System.Windows.Forms.MenuItem
    Friend WithEvents vt25 As System.Windows.Forms.MenuItem
    Friend WithEvents vt26 As System.Windows.Forms.MenuItem
    Friend WithEvents vt27 As System.Windows.Forms.MenuItem
    Friend WithEvents vt28 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt1 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt2 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt3 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt4 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt5 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt6 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt7 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt8 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt9 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt10 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt11 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt12 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt13 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt14 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt15 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt16 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt17 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt18 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt19 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt20 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt21 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt22 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt23 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt24 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents hp1 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt26 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt27 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt28 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts1 As System.Windows.Forms.MenuItem
End Class
