Partial Class TsiOC48
    Inherits System.Windows.Forms.UserControl

    'TsiOC48 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            PortX.ContextMenu = Nothing
            If Not (cmPort Is Nothing) Then
                cmPort.Dispose()
                cmPort = Nothing
            End If
            If Not (cmSlotConfig Is Nothing) Then
                cmSlotConfig.Dispose()
                cmSlotConfig = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PortX As valrevexVtPortOC48
    Friend WithEvents cmPort As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearVt As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectVT As System.Windows.Forms.MenuItem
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
    Friend WithEvents HpVt As System.Windows.Forms.MenuItem
    Friend WithEvents hp1 As System.Windows.Forms.MenuItem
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
    Friend WithEvents hpvt26 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt27 As System.Windows.Forms.MenuItem
    Friend WithEvents hpvt28 As System.Windows.Forms.MenuItem
    Friend WithEvents sep1 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectPort As System.Windows.Forms.MenuItem
    Friend WithEvents HpPort As System.Windows.Forms.MenuItem
    Friend WithEvents HpX As System.Windows.Forms.MenuItem
    Friend WithEvents sep2 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTable As System.Windows.Forms.MenuItem
    Friend WithEvents PortD As CBWPortOc48
    Friend WithEvents cmSlotConfig As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents ClearCbwPort As System.Windows.Forms.MenuItem
    Friend WithEvents PortA As CBWPortOc48
    Friend WithEvents PortF As CBWPortOc48
    Friend WithEvents PortB As CBWPortOc48
    Friend WithEvents PortC As CBWPortOc48
    Friend WithEvents PortE As CBWPortOc48
    Friend WithEvents sts1_1 As System.Windows.Forms.MenuItem
    Friend WithEvents vt1 As System.Windows.Forms.MenuItem
    Friend WithEvents sts3_1 As System.Windows.Forms.MenuItem
    Friend WithEvents Sts3 As System.Windows.Forms.MenuItem
    Friend WithEvents sts1 As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectCBW As System.Windows.Forms.MenuItem
    Friend WithEvents StructureCBW As System.Windows.Forms.MenuItem
    Friend WithEvents HairpinCBW As System.Windows.Forms.MenuItem
    Friend WithEvents PartOfSTS12c As System.Windows.Forms.MenuItem
    Friend WithEvents PartOfSTS3c As System.Windows.Forms.MenuItem
    Friend WithEvents STS1bulk As System.Windows.Forms.MenuItem
    Friend WithEvents STS1vt As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_sts3 As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_sts1 As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_Port As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_Slot As System.Windows.Forms.MenuItem
    Friend WithEvents sep4 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwS3_1to4 As System.Windows.Forms.MenuItem
    Friend WithEvents sep5 As System.Windows.Forms.MenuItem
    Friend WithEvents CbwS3_1to4a As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_sts3a As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PortX = New valrevexVtPortOC48()
        Me.cmPort = New System.Windows.Forms.ContextMenu()
        Me.ClearVt = New System.Windows.Forms.MenuItem()
        Me.ConnectVT = New System.Windows.Forms.MenuItem()
        Me.sts3_1 = New System.Windows.Forms.MenuItem()
        Me.sts1_1 = New System.Windows.Forms.MenuItem()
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
        Me.Sts3 = New System.Windows.Forms.MenuItem()
        Me.sts1 = New System.Windows.Forms.MenuItem()
        Me.HpPort = New System.Windows.Forms.MenuItem()
        Me.HpX = New System.Windows.Forms.MenuItem()
        Me.sep2 = New System.Windows.Forms.MenuItem()
        Me.ClearTable = New System.Windows.Forms.MenuItem()
        Me.ConnectCBW = New System.Windows.Forms.MenuItem()
        Me.CbwS3_1to4 = New System.Windows.Forms.MenuItem()
        Me.CBW_sts3 = New System.Windows.Forms.MenuItem()
        Me.CBW_sts1 = New System.Windows.Forms.MenuItem()
        Me.CBW_sts3a = New System.Windows.Forms.MenuItem()
        Me.CbwS3_1to4a = New System.Windows.Forms.MenuItem()
        Me.StructureCBW = New System.Windows.Forms.MenuItem()
        Me.PartOfSTS12c = New System.Windows.Forms.MenuItem()
        Me.PartOfSTS3c = New System.Windows.Forms.MenuItem()
        Me.STS1bulk = New System.Windows.Forms.MenuItem()
        Me.STS1vt = New System.Windows.Forms.MenuItem()
        Me.PortD = New CBWPortOc48()
        Me.cmSlotConfig = New System.Windows.Forms.ContextMenu()
        Me.sep4 = New System.Windows.Forms.MenuItem()
        Me.HairpinCBW = New System.Windows.Forms.MenuItem()
        Me.CBW_Port = New System.Windows.Forms.MenuItem()
        Me.CBW_Slot = New System.Windows.Forms.MenuItem()
        Me.sep5 = New System.Windows.Forms.MenuItem()
        Me.ClearCbwSlot = New System.Windows.Forms.MenuItem()
        Me.ClearCbwPort = New System.Windows.Forms.MenuItem()
        Me.PortA = New CBWPortOc48()
        Me.PortF = New CBWPortOc48()
        Me.PortB = New CBWPortOc48()
        Me.PortC = New CBWPortOc48()
        Me.PortE = New CBWPortOc48()
        Me.SuspendLayout()
        '
        'PortX
        '
        Me.PortX.BackColor = System.Drawing.SystemColors.Control
        Me.PortX.BlockMode = False
        Me.PortX.CbwMode = CbwModes.OC3
        Me.PortX.ColumnHeight = 0
        Me.PortX.ConfigTab = valrevexVtPortOC48.ConfigTabs.Main
        Me.PortX.ContextMenu = Me.cmPort
        Me.PortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortX.IgnoreCbwMode = True
        Me.PortX.ItemHeight = 18
        Me.PortX.Location = New System.Drawing.Point(1, 24)
        Me.PortX.Name = "PortX"
        Me.PortX.NumberOfRows = 28
        Me.PortX.ParentInfo = Nothing
        Me.PortX.Size = New System.Drawing.Size(58, 505)
        Me.PortX.TabIndex = 1
        Me.PortX.TabStop = False
        Me.PortX.Text = "-"
        Me.PortX.valrevexGrpIndex = 5
        Me.PortX.valrevexPortIndex = 0
        Me.PortX.VtOnSlot1Set = True
        '
        'cmPort
        '
        Me.cmPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearVt, Me.ConnectVT, Me.HpVt, Me.sep1, Me.ClearPort, Me.ConnectPort, Me.HpPort, Me.sep2, Me.ClearTable})
        '
        'ClearVt
        '
        Me.ClearVt.Index = 0
        Me.ClearVt.Text = "Clear x,x,x"
        '
        'ConnectVT
        '
        Me.ConnectVT.Index = 1
        Me.ConnectVT.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.sts3_1})
        Me.ConnectVT.Text = "Connect x,x,x"
        '
        'sts3_1
        '
        Me.sts3_1.Index = 0
        Me.sts3_1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.sts1_1})
        Me.sts3_1.Text = "STS-3 #1"
        '
        'sts1_1
        '
        Me.sts1_1.Index = 0
        Me.sts1_1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vt1, Me.vt2, Me.vt3, Me.vt4, Me.vt5, Me.vt6, Me.vt7, Me.vt8, Me.vt9, Me.vt10, Me.vt11, Me.vt12, Me.vt13, Me.vt14, Me.vt15, Me.vt16, Me.vt17, Me.vt18, Me.vt19, Me.vt20, Me.vt21, Me.vt22, Me.vt23, Me.vt24, Me.vt25, Me.vt26, Me.vt27, Me.vt28})
        Me.sts1_1.Text = "STS-1 #1"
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
        Me.HpVt.Text = "Hairpin x,x,x"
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
        Me.ConnectPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Sts3})
        Me.ConnectPort.Text = "Connect Port"
        '
        'Sts3
        '
        Me.Sts3.Index = 0
        Me.Sts3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.sts1})
        Me.Sts3.Text = "STS-3#1"
        '
        'sts1
        '
        Me.sts1.Index = 0
        Me.sts1.Text = "STS-1#1"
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
        'ConnectCBW
        '
        Me.ConnectCBW.Index = 2
        Me.ConnectCBW.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CbwS3_1to4, Me.CbwS3_1to4a})
        Me.ConnectCBW.Text = "Connect CBW"
        '
        'CbwS3_1to4
        '
        Me.CbwS3_1to4.Index = 0
        Me.CbwS3_1to4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CBW_sts3, Me.CBW_sts3a})
        Me.CbwS3_1to4.Text = "STS-3 #1-4"
        '
        'CBW_sts3
        '
        Me.CBW_sts3.Index = 0
        Me.CBW_sts3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CBW_sts1})
        Me.CBW_sts3.Text = "STS-3 # 1"
        '
        'CBW_sts1
        '
        Me.CBW_sts1.Index = 0
        Me.CBW_sts1.Text = "STS-1 # 1"
        '
        'CBW_sts3a
        '
        Me.CBW_sts3a.Index = 1
        Me.CBW_sts3a.Text = "STS-3 # 1"
        '
        'CbwS3_1to4a
        '
        Me.CbwS3_1to4a.Index = 1
        Me.CbwS3_1to4a.Text = "STS-3 #1-4"
        '
        'StructureCBW
        '
        Me.StructureCBW.Index = 0
        Me.StructureCBW.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PartOfSTS12c, Me.PartOfSTS3c, Me.STS1bulk, Me.STS1vt})
        Me.StructureCBW.Text = "CBW Structure"
        '
        'PartOfSTS12c
        '
        Me.PartOfSTS12c.Index = 0
        Me.PartOfSTS12c.RadioCheck = True
        Me.PartOfSTS12c.Text = "Part of STS-12c SPE"
        '
        'PartOfSTS3c
        '
        Me.PartOfSTS3c.Index = 1
        Me.PartOfSTS3c.RadioCheck = True
        Me.PartOfSTS3c.Text = "Part of STS-3c SPE"
        '
        'STS1bulk
        '
        Me.STS1bulk.Index = 2
        Me.STS1bulk.RadioCheck = True
        Me.STS1bulk.Text = "Bulk STS-1 SPE"
        '
        'STS1vt
        '
        Me.STS1vt.Index = 3
        Me.STS1vt.RadioCheck = True
        Me.STS1vt.Text = "VT-structured STS-1 SPE"
        '
        'PortD
        '
        Me.PortD.BackColor = System.Drawing.SystemColors.Control
        Me.PortD.ContextMenuSlot = Me.cmSlotConfig
        Me.PortD.ContextMenuVt = Me.cmPort
        Me.PortD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortD.Location = New System.Drawing.Point(344, 1)
        Me.PortD.Name = "PortD"
        Me.PortD.Size = New System.Drawing.Size(95, 528)
        Me.PortD.TabIndex = 5
        Me.PortD.TabStop = False
        Me.PortD.valrevexCbwModeArrayIndex = 3
        Me.PortD.valrevexCbwModeDpName = "CbwMode"
        Me.PortD.valrevexNumberOfSlots = 12
        Me.PortD.valrevexPortIndex = 4
        '
        'cmSlotConfig
        '
        Me.cmSlotConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.StructureCBW, Me.sep4, Me.ConnectCBW, Me.HairpinCBW, Me.sep5, Me.ClearCbwSlot, Me.ClearCbwPort})
        '
        'sep4
        '
        Me.sep4.Index = 1
        Me.sep4.Text = "-"
        '
        'HairpinCBW
        '
        Me.HairpinCBW.Index = 3
        Me.HairpinCBW.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CBW_Port})
        Me.HairpinCBW.Text = "Hairpin CBW"
        '
        'CBW_Port
        '
        Me.CBW_Port.Index = 0
        Me.CBW_Port.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CBW_Slot})
        Me.CBW_Port.Text = "CBW-A"
        '
        'CBW_Slot
        '
        Me.CBW_Slot.Index = 0
        Me.CBW_Slot.Text = "Slot # 1"
        '
        'sep5
        '
        Me.sep5.Index = 4
        Me.sep5.Text = "-"
        '
        'ClearCbwSlot
        '
        Me.ClearCbwSlot.Index = 5
        Me.ClearCbwSlot.Text = "Clear CBW Slot"
        '
        'ClearCbwPort
        '
        Me.ClearCbwPort.Index = 6
        Me.ClearCbwPort.Text = "Clear CBW Port"
        '
        'PortA
        '
        Me.PortA.BackColor = System.Drawing.SystemColors.Control
        Me.PortA.ContextMenuSlot = Me.cmSlotConfig
        Me.PortA.ContextMenuVt = Me.cmPort
        Me.PortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortA.Location = New System.Drawing.Point(59, 1)
        Me.PortA.Name = "PortA"
        Me.PortA.Size = New System.Drawing.Size(95, 528)
        Me.PortA.TabIndex = 2
        Me.PortA.TabStop = False
        Me.PortA.valrevexCbwModeDpName = "CbwMode"
        Me.PortA.valrevexNumberOfSlots = 12
        Me.PortA.valrevexPortIndex = 1
        '
        'PortF
        '
        Me.PortF.BackColor = System.Drawing.SystemColors.Control
        Me.PortF.ContextMenuSlot = Me.cmSlotConfig
        Me.PortF.ContextMenuVt = Me.cmPort
        Me.PortF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortF.Location = New System.Drawing.Point(534, 1)
        Me.PortF.Name = "PortF"
        Me.PortF.Size = New System.Drawing.Size(95, 528)
        Me.PortF.TabIndex = 7
        Me.PortF.TabStop = False
        Me.PortF.valrevexCbwModeArrayIndex = 1
        Me.PortF.valrevexCbwModeDpName = "CbwMode24"
        Me.PortF.valrevexNumberOfSlots = 24
        Me.PortF.valrevexPortIndex = 6
        '
        'PortB
        '
        Me.PortB.BackColor = System.Drawing.SystemColors.Control
        Me.PortB.ContextMenuSlot = Me.cmSlotConfig
        Me.PortB.ContextMenuVt = Me.cmPort
        Me.PortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortB.Location = New System.Drawing.Point(154, 1)
        Me.PortB.Name = "PortB"
        Me.PortB.Size = New System.Drawing.Size(95, 528)
        Me.PortB.TabIndex = 3
        Me.PortB.TabStop = False
        Me.PortB.valrevexCbwModeArrayIndex = 1
        Me.PortB.valrevexCbwModeDpName = "CbwMode"
        Me.PortB.valrevexNumberOfSlots = 12
        Me.PortB.valrevexPortIndex = 2
        '
        'PortC
        '
        Me.PortC.BackColor = System.Drawing.SystemColors.Control
        Me.PortC.ContextMenuSlot = Me.cmSlotConfig
        Me.PortC.ContextMenuVt = Me.cmPort
        Me.PortC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortC.Location = New System.Drawing.Point(249, 1)
        Me.PortC.Name = "PortC"
        Me.PortC.Size = New System.Drawing.Size(95, 528)
        Me.PortC.TabIndex = 4
        Me.PortC.TabStop = False
        Me.PortC.valrevexCbwModeArrayIndex = 2
        Me.PortC.valrevexCbwModeDpName = "CbwMode"
        Me.PortC.valrevexNumberOfSlots = 12
        Me.PortC.valrevexPortIndex = 3
        '
        'PortE
        '
        Me.PortE.BackColor = System.Drawing.SystemColors.Control
        Me.PortE.ContextMenuSlot = Me.cmSlotConfig
        Me.PortE.ContextMenuVt = Me.cmPort
        Me.PortE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortE.Location = New System.Drawing.Point(439, 1)
        Me.PortE.Name = "PortE"
        Me.PortE.Size = New System.Drawing.Size(95, 528)
        Me.PortE.TabIndex = 6
        Me.PortE.TabStop = False
        Me.PortE.valrevexCbwModeDpName = "CbwMode24"
        Me.PortE.valrevexNumberOfSlots = 24
        Me.PortE.valrevexPortIndex = 5
        '
        'TsiOC48
        '
        Me.Controls.Add(Me.PortF)
        Me.Controls.Add(Me.PortB)
        Me.Controls.Add(Me.PortC)
        Me.Controls.Add(Me.PortE)
        Me.Controls.Add(Me.PortX)
        Me.Controls.Add(Me.PortD)
        Me.Controls.Add(Me.PortA)
        Me.Name = "TsiOC48"
        Me.Size = New System.Drawing.Size(630, 530)
        Me.ResumeLayout(False)

    End Sub

End Class
