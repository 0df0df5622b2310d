<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TsiSTM16
#Region "Component Designer generated code "
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso Not components Is Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents PortX As valrevexTuPortStm16
    Friend WithEvents PortA As CBWPortStm16
    Friend WithEvents PortB As CBWPortStm16
    Friend WithEvents PortC As CBWPortStm16
    Friend WithEvents PortD As CBWPortStm16
    Friend WithEvents PortE As CBWPortStm16
    Friend WithEvents cmPort As System.Windows.Forms.ContextMenu
    Friend WithEvents ClearTu As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectTu As System.Windows.Forms.MenuItem
    Friend WithEvents Vc4_1 As System.Windows.Forms.MenuItem
    Friend WithEvents Tug3_1 As System.Windows.Forms.MenuItem
    Friend WithEvents tu1 As System.Windows.Forms.MenuItem
    Friend WithEvents tu2 As System.Windows.Forms.MenuItem
    Friend WithEvents tu3 As System.Windows.Forms.MenuItem
    Friend WithEvents tu4 As System.Windows.Forms.MenuItem
    Friend WithEvents tu5 As System.Windows.Forms.MenuItem
    Friend WithEvents tu6 As System.Windows.Forms.MenuItem
    Friend WithEvents tu7 As System.Windows.Forms.MenuItem
    Friend WithEvents tu8 As System.Windows.Forms.MenuItem
    Friend WithEvents tu9 As System.Windows.Forms.MenuItem
    Friend WithEvents tu10 As System.Windows.Forms.MenuItem
    Friend WithEvents tu11 As System.Windows.Forms.MenuItem
    Friend WithEvents tu12 As System.Windows.Forms.MenuItem
    Friend WithEvents tu13 As System.Windows.Forms.MenuItem
    Friend WithEvents tu14 As System.Windows.Forms.MenuItem
    Friend WithEvents tu15 As System.Windows.Forms.MenuItem
    Friend WithEvents tu16 As System.Windows.Forms.MenuItem
    Friend WithEvents tu17 As System.Windows.Forms.MenuItem
    Friend WithEvents tu18 As System.Windows.Forms.MenuItem
    Friend WithEvents tu19 As System.Windows.Forms.MenuItem
    Friend WithEvents tu20 As System.Windows.Forms.MenuItem
    Friend WithEvents tu21 As System.Windows.Forms.MenuItem
    Friend WithEvents HpTu As System.Windows.Forms.MenuItem
    Friend WithEvents hp1 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu1 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu2 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu3 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu4 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu5 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu6 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu7 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu8 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu9 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu10 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu11 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu12 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu13 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu14 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu15 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu16 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu17 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu18 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu19 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu20 As System.Windows.Forms.MenuItem
    Friend WithEvents hptu21 As System.Windows.Forms.MenuItem
    Friend WithEvents sep1 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectPort As System.Windows.Forms.MenuItem
    Friend WithEvents Vc4 As System.Windows.Forms.MenuItem
    Friend WithEvents Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents HpPort As System.Windows.Forms.MenuItem
    Friend WithEvents HpX As System.Windows.Forms.MenuItem
    Friend WithEvents sep2 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTable As System.Windows.Forms.MenuItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PortX = New valrevexTuPortStm16
        Me.cmSlotConfig = New System.Windows.Forms.ContextMenu
        Me.StructureCBW = New System.Windows.Forms.MenuItem
        Me.PartOfVc4_4c = New System.Windows.Forms.MenuItem
        Me.PartOfVc4 = New System.Windows.Forms.MenuItem
        Me.Tug3Bulk = New System.Windows.Forms.MenuItem
        Me.Tug3TU = New System.Windows.Forms.MenuItem
        Me.sep4 = New System.Windows.Forms.MenuItem
        Me.ConnectCBW = New System.Windows.Forms.MenuItem
        Me.CbwAug4_1 = New System.Windows.Forms.MenuItem
        Me.CBW_Vc4 = New System.Windows.Forms.MenuItem
        Me.CBW_Tug3 = New System.Windows.Forms.MenuItem
        Me.CBW_Vc4a = New System.Windows.Forms.MenuItem
        Me.CbwAug4_1a = New System.Windows.Forms.MenuItem
        Me.HairpinCBW = New System.Windows.Forms.MenuItem
        Me.CBW_Port = New System.Windows.Forms.MenuItem
        Me.CBW_Slot = New System.Windows.Forms.MenuItem
        Me.sep5 = New System.Windows.Forms.MenuItem
        Me.ClearCbwSlot = New System.Windows.Forms.MenuItem
        Me.ClearCbwPort = New System.Windows.Forms.MenuItem
        Me.cmPort = New System.Windows.Forms.ContextMenu
        Me.ClearTu = New System.Windows.Forms.MenuItem
        Me.ConnectTu = New System.Windows.Forms.MenuItem
        Me.Vc4_1 = New System.Windows.Forms.MenuItem
        Me.Tug3_1 = New System.Windows.Forms.MenuItem
        Me.tu1 = New System.Windows.Forms.MenuItem
        Me.tu2 = New System.Windows.Forms.MenuItem
        Me.tu3 = New System.Windows.Forms.MenuItem
        Me.tu4 = New System.Windows.Forms.MenuItem
        Me.tu5 = New System.Windows.Forms.MenuItem
        Me.tu6 = New System.Windows.Forms.MenuItem
        Me.tu7 = New System.Windows.Forms.MenuItem
        Me.tu8 = New System.Windows.Forms.MenuItem
        Me.tu9 = New System.Windows.Forms.MenuItem
        Me.tu10 = New System.Windows.Forms.MenuItem
        Me.tu11 = New System.Windows.Forms.MenuItem
        Me.tu12 = New System.Windows.Forms.MenuItem
        Me.tu13 = New System.Windows.Forms.MenuItem
        Me.tu14 = New System.Windows.Forms.MenuItem
        Me.tu15 = New System.Windows.Forms.MenuItem
        Me.tu16 = New System.Windows.Forms.MenuItem
        Me.tu17 = New System.Windows.Forms.MenuItem
        Me.tu18 = New System.Windows.Forms.MenuItem
        Me.tu19 = New System.Windows.Forms.MenuItem
        Me.tu20 = New System.Windows.Forms.MenuItem
        Me.tu21 = New System.Windows.Forms.MenuItem
        Me.HpTu = New System.Windows.Forms.MenuItem
        Me.hp1 = New System.Windows.Forms.MenuItem
        Me.hptu1 = New System.Windows.Forms.MenuItem
        Me.hptu2 = New System.Windows.Forms.MenuItem
        Me.hptu3 = New System.Windows.Forms.MenuItem
        Me.hptu4 = New System.Windows.Forms.MenuItem
        Me.hptu5 = New System.Windows.Forms.MenuItem
        Me.hptu6 = New System.Windows.Forms.MenuItem
        Me.hptu7 = New System.Windows.Forms.MenuItem
        Me.hptu8 = New System.Windows.Forms.MenuItem
        Me.hptu9 = New System.Windows.Forms.MenuItem
        Me.hptu10 = New System.Windows.Forms.MenuItem
        Me.hptu11 = New System.Windows.Forms.MenuItem
        Me.hptu12 = New System.Windows.Forms.MenuItem
        Me.hptu13 = New System.Windows.Forms.MenuItem
        Me.hptu14 = New System.Windows.Forms.MenuItem
        Me.hptu15 = New System.Windows.Forms.MenuItem
        Me.hptu16 = New System.Windows.Forms.MenuItem
        Me.hptu17 = New System.Windows.Forms.MenuItem
        Me.hptu18 = New System.Windows.Forms.MenuItem
        Me.hptu19 = New System.Windows.Forms.MenuItem
        Me.hptu20 = New System.Windows.Forms.MenuItem
        Me.hptu21 = New System.Windows.Forms.MenuItem
        Me.sep1 = New System.Windows.Forms.MenuItem
        Me.ClearPort = New System.Windows.Forms.MenuItem
        Me.ConnectPort = New System.Windows.Forms.MenuItem
        Me.Vc4 = New System.Windows.Forms.MenuItem
        Me.Tug3 = New System.Windows.Forms.MenuItem
        Me.HpPort = New System.Windows.Forms.MenuItem
        Me.HpX = New System.Windows.Forms.MenuItem
        Me.sep2 = New System.Windows.Forms.MenuItem
        Me.ClearTable = New System.Windows.Forms.MenuItem
        Me.PortE = New CBWPortStm16
        Me.PortD = New CBWPortStm16
        Me.PortC = New CBWPortStm16
        Me.PortB = New CBWPortStm16
        Me.PortA = New CBWPortStm16
        Me.SuspendLayout()
        '
        'PortX
        '
        Me.PortX.BlockMode = False
        Me.PortX.CbwMode = CbwModesSdh.Aug4_1
        Me.PortX.ColumnHeight = 0
        Me.PortX.ConfigTab = valrevexTuPortStm16.ConfigTabs.MainTab
        Me.PortX.IgnoreCbwMode = True
        Me.PortX.ItemHeight = 16
        Me.PortX.Location = New System.Drawing.Point(1, 24)
        Me.PortX.Name = "PortX"
        Me.PortX.NumberOfRows = 21
        Me.PortX.ParentInfo = Nothing
        Me.PortX.Size = New System.Drawing.Size(58, 337)
        Me.PortX.TabIndex = 0
        Me.PortX.TabStop = False
        Me.PortX.Text = "-"
        Me.PortX.TuOnSlot1Set = True
        Me.PortX.valrevexPortIndex = 0
        '
        'cmSlotConfig
        '
        Me.cmSlotConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.StructureCBW, Me.sep4, Me.ConnectCBW, Me.HairpinCBW, Me.sep5, Me.ClearCbwSlot, Me.ClearCbwPort})
        '
        'StructureCBW
        '
        Me.StructureCBW.Index = 0
        Me.StructureCBW.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PartOfVc4_4c, Me.PartOfVc4, Me.Tug3Bulk, Me.Tug3TU})
        Me.StructureCBW.Text = "CBW Structure"
        '
        'PartOfVc4_4c
        '
        Me.PartOfVc4_4c.Index = 0
        Me.PartOfVc4_4c.RadioCheck = True
        Me.PartOfVc4_4c.Text = "Part of VC-4-4c"
        '
        'PartOfVc4
        '
        Me.PartOfVc4.Index = 1
        Me.PartOfVc4.RadioCheck = True
        Me.PartOfVc4.Text = "Part of VC-4"
        '
        'Tug3Bulk
        '
        Me.Tug3Bulk.Index = 2
        Me.Tug3Bulk.RadioCheck = True
        Me.Tug3Bulk.Text = "Bulk TUG-3"
        '
        'Tug3TU
        '
        Me.Tug3TU.Index = 3
        Me.Tug3TU.RadioCheck = True
        Me.Tug3TU.Text = "TU-12 structured TUG-3"
        '
        'sep4
        '
        Me.sep4.Index = 1
        Me.sep4.Text = "-"
        '
        'ConnectCBW
        '
        Me.ConnectCBW.Index = 2
        Me.ConnectCBW.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CbwAug4_1, Me.CbwAug4_1a})
        Me.ConnectCBW.Text = "Connect CBW"
        '
        'CbwAug4_1
        '
        Me.CbwAug4_1.Index = 0
        Me.CbwAug4_1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CBW_Vc4, Me.CBW_Vc4a})
        Me.CbwAug4_1.Text = "AUG-4 #1"
        '
        'CBW_Vc4
        '
        Me.CBW_Vc4.Index = 0
        Me.CBW_Vc4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CBW_Tug3})
        Me.CBW_Vc4.Text = "VC-4 # 1"
        '
        'CBW_Tug3
        '
        Me.CBW_Tug3.Index = 0
        Me.CBW_Tug3.Text = "TUG-3 # 1"
        '
        'CBW_Vc4a
        '
        Me.CBW_Vc4a.Index = 1
        Me.CBW_Vc4a.Text = "VC-4 # 1"
        '
        'CbwAug4_1a
        '
        Me.CbwAug4_1a.Index = 1
        Me.CbwAug4_1a.Text = "AUG-4 #1"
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
        'cmPort
        '
        Me.cmPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearTu, Me.ConnectTu, Me.HpTu, Me.sep1, Me.ClearPort, Me.ConnectPort, Me.HpPort, Me.sep2, Me.ClearTable})
        '
        'ClearTu
        '
        Me.ClearTu.Index = 0
        Me.ClearTu.Text = "Clear x,x,x"
        '
        'ConnectTu
        '
        Me.ConnectTu.Index = 1
        Me.ConnectTu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Vc4_1})
        Me.ConnectTu.Text = "Connect x,x,x"
        '
        'Vc4_1
        '
        Me.Vc4_1.Index = 0
        Me.Vc4_1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Tug3_1})
        Me.Vc4_1.Text = "VC-4 #1"
        '
        'Tug3_1
        '
        Me.Tug3_1.Index = 0
        Me.Tug3_1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.tu1, Me.tu2, Me.tu3, Me.tu4, Me.tu5, Me.tu6, Me.tu7, Me.tu8, Me.tu9, Me.tu10, Me.tu11, Me.tu12, Me.tu13, Me.tu14, Me.tu15, Me.tu16, Me.tu17, Me.tu18, Me.tu19, Me.tu20, Me.tu21})
        Me.Tug3_1.Text = "TUG-3 #1"
        '
        'tu1
        '
        Me.tu1.Index = 0
        Me.tu1.Text = "TU-12 #1"
        '
        'tu2
        '
        Me.tu2.Index = 1
        Me.tu2.Text = "TU-12 #2"
        '
        'tu3
        '
        Me.tu3.Index = 2
        Me.tu3.Text = "TU-12 #3"
        '
        'tu4
        '
        Me.tu4.Index = 3
        Me.tu4.Text = "TU-12 #4"
        '
        'tu5
        '
        Me.tu5.Index = 4
        Me.tu5.Text = "TU-12 #5"
        '
        'tu6
        '
        Me.tu6.Index = 5
        Me.tu6.Text = "TU-12 #6"
        '
        'tu7
        '
        Me.tu7.Index = 6
        Me.tu7.Text = "TU-12 #7"
        '
        'tu8
        '
        Me.tu8.Index = 7
        Me.tu8.Text = "TU-12 #8"
        '
        'tu9
        '
        Me.tu9.Index = 8
        Me.tu9.Text = "TU-12 #9"
        '
        'tu10
        '
        Me.tu10.Index = 9
        Me.tu10.Text = "TU-12 #10"
        '
        'tu11
        '
        Me.tu11.Index = 10
        Me.tu11.Text = "TU-12 #11"
        '
        'tu12
        '
        Me.tu12.Index = 11
        Me.tu12.Text = "TU-12 #12"
        '
        'tu13
        '
        Me.tu13.Index = 12
        Me.tu13.Text = "TU-12 #13"
        '
        'tu14
        '
        Me.tu14.Index = 13
        Me.tu14.Text = "TU-12 #14"
        '
        'tu15
        '
        Me.tu15.Index = 14
        Me.tu15.Text = "TU-12 #15"
        '
        'tu16
        '
        Me.tu16.Index = 15
        Me.tu16.Text = "TU-12 #16"
        '
        'tu17
        '
        Me.tu17.Index = 16
        Me.tu17.Text = "TU-12 #17"
        '
        'tu18
        '
        Me.tu18.Index = 17
        Me.tu18.Text = "TU-12 #18"
        '
        'tu19
        '
        Me.tu19.Index = 18
        Me.tu19.Text = "TU-12 #19"
        '
        'tu20
        '
        Me.tu20.Index = 19
        Me.tu20.Text = "TU-12 #20"
        '
        'tu21
        '
        Me.tu21.Index = 20
        Me.tu21.Text = "TU-12 #21"
        '
        'HpTu
        '
        Me.HpTu.Index = 2
        Me.HpTu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.hp1})
        Me.HpTu.Text = "Hairpin x,x,x"
        '
        'hp1
        '
        Me.hp1.Index = 0
        Me.hp1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.hptu1, Me.hptu2, Me.hptu3, Me.hptu4, Me.hptu5, Me.hptu6, Me.hptu7, Me.hptu8, Me.hptu9, Me.hptu10, Me.hptu11, Me.hptu12, Me.hptu13, Me.hptu14, Me.hptu15, Me.hptu16, Me.hptu17, Me.hptu18, Me.hptu19, Me.hptu20, Me.hptu21})
        Me.hp1.Text = "Port X"
        '
        'hptu1
        '
        Me.hptu1.Index = 0
        Me.hptu1.Text = "TU-12 #1"
        '
        'hptu2
        '
        Me.hptu2.Index = 1
        Me.hptu2.Text = "TU-12 #2"
        '
        'hptu3
        '
        Me.hptu3.Index = 2
        Me.hptu3.Text = "TU-12 #3"
        '
        'hptu4
        '
        Me.hptu4.Index = 3
        Me.hptu4.Text = "TU-12 #4"
        '
        'hptu5
        '
        Me.hptu5.Index = 4
        Me.hptu5.Text = "TU-12 #5"
        '
        'hptu6
        '
        Me.hptu6.Index = 5
        Me.hptu6.Text = "TU-12 #6"
        '
        'hptu7
        '
        Me.hptu7.Index = 6
        Me.hptu7.Text = "TU-12 #7"
        '
        'hptu8
        '
        Me.hptu8.Index = 7
        Me.hptu8.Text = "TU-12 #8"
        '
        'hptu9
        '
        Me.hptu9.Index = 8
        Me.hptu9.Text = "TU-12 #9"
        '
        'hptu10
        '
        Me.hptu10.Index = 9
        Me.hptu10.Text = "TU-12 #10"
        '
        'hptu11
        '
        Me.hptu11.Index = 10
        Me.hptu11.Text = "TU-12 #11"
        '
        'hptu12
        '
        Me.hptu12.Index = 11
        Me.hptu12.Text = "TU-12 #12"
        '
        'hptu13
        '
        Me.hptu13.Index = 12
        Me.hptu13.Text = "TU-12 #13"
        '
        'hptu14
        '
        Me.hptu14.Index = 13
        Me.hptu14.Text = "TU-12 #14"
        '
        'hptu15
        '
        Me.hptu15.Index = 14
        Me.hptu15.Text = "TU-12 #15"
        '
        'hptu16
        '
        Me.hptu16.Index = 15
        Me.hptu16.Text = "TU-12 #16"
        '
        'hptu17
        '
        Me.hptu17.Index = 16
        Me.hptu17.Text = "TU-12 #17"
        '
        'hptu18
        '
        Me.hptu18.Index = 17
        Me.hptu18.Text = "TU-12 #18"
        '
        'hptu19
        '
        Me.hptu19.Index = 18
        Me.hptu19.Text = "TU-12 #19"
        '
        'hptu20
        '
        Me.hptu20.Index = 19
        Me.hptu20.Text = "TU-12 #20"
        '
        'hptu21
        '
        Me.hptu21.Index = 20
        Me.hptu21.Text = "TU-12 #21"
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
        Me.ConnectPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Vc4})
        Me.ConnectPort.Text = "Connect Port"
        '
        'Vc4
        '
        Me.Vc4.Index = 0
        Me.Vc4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Tug3})
        Me.Vc4.Text = "STS-3#1"
        '
        'Tug3
        '
        Me.Tug3.Index = 0
        Me.Tug3.Text = "STS-1#1"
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
        Me.ClearTable.Text = "Clear All TU-12 Connections"
        '
        'PortE
        '
        Me.PortE.ContextMenuSlot = Me.cmSlotConfig
        Me.PortE.ContextMenuTu = Me.cmPort
        Me.PortE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PortE.Location = New System.Drawing.Point(439, 1)
        Me.PortE.Name = "PortE"
        Me.PortE.Size = New System.Drawing.Size(95, 360)
        Me.PortE.TabIndex = 5
        Me.PortE.TabStop = False
        Me.PortE.valrevexCbwModeArrayIndex = 1
        Me.PortE.valrevexCbwModeDpName = "CbwMode24"
        Me.PortE.valrevexNumberOfSlots = 24
        Me.PortE.valrevexPortIndex = 5
        '
        'PortD
        '
        Me.PortD.ContextMenuSlot = Me.cmSlotConfig
        Me.PortD.ContextMenuTu = Me.cmPort
        Me.PortD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PortD.Location = New System.Drawing.Point(344, 1)
        Me.PortD.Name = "PortD"
        Me.PortD.Size = New System.Drawing.Size(95, 360)
        Me.PortD.TabIndex = 4
        Me.PortD.TabStop = False
        Me.PortD.valrevexCbwModeDpName = "CbwMode24"
        Me.PortD.valrevexNumberOfSlots = 24
        Me.PortD.valrevexPortIndex = 4
        '
        'PortC
        '
        Me.PortC.ContextMenuSlot = Me.cmSlotConfig
        Me.PortC.ContextMenuTu = Me.cmPort
        Me.PortC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PortC.Location = New System.Drawing.Point(249, 1)
        Me.PortC.Name = "PortC"
        Me.PortC.Size = New System.Drawing.Size(95, 360)
        Me.PortC.TabIndex = 3
        Me.PortC.TabStop = False
        Me.PortC.valrevexCbwModeArrayIndex = 2
        Me.PortC.valrevexCbwModeDpName = "CbwMode"
        Me.PortC.valrevexNumberOfSlots = 12
        Me.PortC.valrevexPortIndex = 3
        '
        'PortB
        '
        Me.PortB.ContextMenuSlot = Me.cmSlotConfig
        Me.PortB.ContextMenuTu = Me.cmPort
        Me.PortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PortB.Location = New System.Drawing.Point(154, 1)
        Me.PortB.Name = "PortB"
        Me.PortB.Size = New System.Drawing.Size(95, 360)
        Me.PortB.TabIndex = 2
        Me.PortB.TabStop = False
        Me.PortB.valrevexCbwModeArrayIndex = 1
        Me.PortB.valrevexCbwModeDpName = "CbwMode"
        Me.PortB.valrevexNumberOfSlots = 12
        Me.PortB.valrevexPortIndex = 2
        '
        'PortA
        '
        Me.PortA.ContextMenuSlot = Me.cmSlotConfig
        Me.PortA.ContextMenuTu = Me.cmPort
        Me.PortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PortA.Location = New System.Drawing.Point(59, 1)
        Me.PortA.Name = "PortA"
        Me.PortA.Size = New System.Drawing.Size(95, 360)
        Me.PortA.TabIndex = 1
        Me.PortA.TabStop = False
        Me.PortA.valrevexCbwModeDpName = "CbwMode"
        Me.PortA.valrevexNumberOfSlots = 12
        Me.PortA.valrevexPortIndex = 1
        '
        'TsiSTM16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PortE)
        Me.Controls.Add(Me.PortD)
        Me.Controls.Add(Me.PortC)
        Me.Controls.Add(Me.PortB)
        Me.Controls.Add(Me.PortA)
        Me.Controls.Add(Me.PortX)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "TsiSTM16"
        Me.Size = New System.Drawing.Size(538, 364)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClearCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents ClearCbwPort As System.Windows.Forms.MenuItem
    Friend WithEvents sep5 As System.Windows.Forms.MenuItem
    Friend WithEvents HairpinCBW As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_Port As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_Slot As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_Vc4a As System.Windows.Forms.MenuItem
    Friend WithEvents CbwAug4_1a As System.Windows.Forms.MenuItem
    Friend WithEvents StructureCBW As System.Windows.Forms.MenuItem
    Friend WithEvents PartOfVc4_4c As System.Windows.Forms.MenuItem
    Friend WithEvents PartOfVc4 As System.Windows.Forms.MenuItem
    Friend WithEvents Tug3Bulk As System.Windows.Forms.MenuItem
    Friend WithEvents Tug3TU As System.Windows.Forms.MenuItem
    Friend WithEvents sep4 As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectCBW As System.Windows.Forms.MenuItem
    Friend WithEvents CbwAug4_1 As System.Windows.Forms.MenuItem
    Friend WithEvents CBW_Vc4 As System.Windows.Forms.MenuItem
#End Region
    Friend WithEvents cmSlotConfig As System.Windows.Forms.ContextMenu
End Class
