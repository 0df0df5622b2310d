Partial Class valrevexTsiStm4
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTsi = New System.Windows.Forms.Panel()
        Me.PortE = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.PortB = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.PortD = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.PortC = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.PortA = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.PortX = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.BulkB = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.BulkE = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.BulkD = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.BulkC = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.BulkA = New Global.VALREVEX.VALREVEX.GridColumn()
        Me.cmVtConfig = New System.Windows.Forms.ContextMenu()
        Me.ClearVt = New System.Windows.Forms.MenuItem()
        Me.ConnectTu = New System.Windows.Forms.MenuItem()
        Me.vtVc41 = New System.Windows.Forms.MenuItem()
        Me.vtVc41Tug1 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu1 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu2 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu3 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu4 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu5 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu6 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu7 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu8 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu9 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu10 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu11 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu12 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu13 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu14 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu15 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu16 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu17 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu18 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu19 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu20 = New System.Windows.Forms.MenuItem()
        Me.VtVc41Tug1Tu21 = New System.Windows.Forms.MenuItem()
        Me.HairpinTu = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX1 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX2 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX3 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX4 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX5 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX6 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX7 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX8 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX9 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX10 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX11 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX12 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX13 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX14 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX15 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX16 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX17 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX18 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX19 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX20 = New System.Windows.Forms.MenuItem()
        Me.vtHpPortX21 = New System.Windows.Forms.MenuItem()
        Me.sep1 = New System.Windows.Forms.MenuItem()
        Me.ClearPort = New System.Windows.Forms.MenuItem()
        Me.ConnectPort = New System.Windows.Forms.MenuItem()
        Me.vpVc41 = New System.Windows.Forms.MenuItem()
        Me.vpVc41Tug1 = New System.Windows.Forms.MenuItem()
        Me.vpVc41Tug2 = New System.Windows.Forms.MenuItem()
        Me.vpVc41Tug3 = New System.Windows.Forms.MenuItem()
        Me.HairpinPort = New System.Windows.Forms.MenuItem()
        Me.HpX = New System.Windows.Forms.MenuItem()
        Me.sep2 = New System.Windows.Forms.MenuItem()
        Me.ClearTable = New System.Windows.Forms.MenuItem()
        Me.cmSpeConfig = New System.Windows.Forms.ContextMenu()
        Me.ConnectSpe = New System.Windows.Forms.MenuItem()
        Me.speVc41 = New System.Windows.Forms.MenuItem()
        Me.speVc41Tug1 = New System.Windows.Forms.MenuItem()
        Me.speVc41Tug2 = New System.Windows.Forms.MenuItem()
        Me.speVc41Tug3 = New System.Windows.Forms.MenuItem()
        Me.HpSpe = New System.Windows.Forms.MenuItem()
        Me.SpePortA = New System.Windows.Forms.MenuItem()
        Me.SpeCbwA = New System.Windows.Forms.MenuItem()
        Me.SpeCbwASlot1 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwASlot2 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwASlot3 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwASlot4 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwASlot5 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwASlot6 = New System.Windows.Forms.MenuItem()
        Me.SpePortB = New System.Windows.Forms.MenuItem()
        Me.SpeCbwB = New System.Windows.Forms.MenuItem()
        Me.SpeCbwBSlot1 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwBSlot2 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwBSlot3 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwBSlot4 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwBSlot5 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwBSlot6 = New System.Windows.Forms.MenuItem()
        Me.SpePortC = New System.Windows.Forms.MenuItem()
        Me.SpeCbwC = New System.Windows.Forms.MenuItem()
        Me.SpeCbwCSlot1 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwCSlot2 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwCSlot3 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwCSlot4 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwCSlot5 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwCSlot6 = New System.Windows.Forms.MenuItem()
        Me.SpePortD = New System.Windows.Forms.MenuItem()
        Me.SpeCbwD = New System.Windows.Forms.MenuItem()
        Me.SpeCbwDSlot1 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwDSlot2 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwDSlot3 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwDSlot4 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwDSlot5 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwDSlot6 = New System.Windows.Forms.MenuItem()
        Me.SpePortE = New System.Windows.Forms.MenuItem()
        Me.SpeCbwE = New System.Windows.Forms.MenuItem()
        Me.SpeCbwESlot1 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwESlot2 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwESlot3 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwESlot4 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwESlot5 = New System.Windows.Forms.MenuItem()
        Me.SpeCbwESlot6 = New System.Windows.Forms.MenuItem()
        Me.sep3 = New System.Windows.Forms.MenuItem()
        Me.ClearSpe = New System.Windows.Forms.MenuItem()
        Me.cmSlotConfig = New System.Windows.Forms.ContextMenu()
        Me.EditCbwSlot = New System.Windows.Forms.MenuItem()
        Me.SlotCbwVc41 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwVc41Tug1 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwVc41Tug2 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwVc41Tug3 = New System.Windows.Forms.MenuItem()
        Me.HpCbwSlot = New System.Windows.Forms.MenuItem()
        Me.SlotPortA = New System.Windows.Forms.MenuItem()
        Me.SlotCbwA = New System.Windows.Forms.MenuItem()
        Me.SlotCbwASlot1 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwASlot2 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwASlot3 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwASlot4 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwASlot5 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwASlot6 = New System.Windows.Forms.MenuItem()
        Me.SlotPortB = New System.Windows.Forms.MenuItem()
        Me.SlotCbwB = New System.Windows.Forms.MenuItem()
        Me.SlotCbwBSlot1 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwBSlot2 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwBSlot3 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwBSlot4 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwBSlot5 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwBSlot6 = New System.Windows.Forms.MenuItem()
        Me.SlotPortC = New System.Windows.Forms.MenuItem()
        Me.SlotCbwC = New System.Windows.Forms.MenuItem()
        Me.SlotCbwCSlot1 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwCSlot2 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwCSlot3 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwCSlot4 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwCSlot5 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwCSlot6 = New System.Windows.Forms.MenuItem()
        Me.SlotPortD = New System.Windows.Forms.MenuItem()
        Me.SlotCbwD = New System.Windows.Forms.MenuItem()
        Me.SlotCbwDSlot1 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwDSlot2 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwDSlot3 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwDSlot4 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwDSlot5 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwDSlot6 = New System.Windows.Forms.MenuItem()
        Me.SlotPortE = New System.Windows.Forms.MenuItem()
        Me.SlotCbwE = New System.Windows.Forms.MenuItem()
        Me.SlotCbwESlot1 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwESlot2 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwESlot3 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwESlot4 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwESlot5 = New System.Windows.Forms.MenuItem()
        Me.SlotCbwESlot6 = New System.Windows.Forms.MenuItem()
        Me.ClearCbwSlot = New System.Windows.Forms.MenuItem()
        Me.ClearCbwPort = New System.Windows.Forms.MenuItem()
        Me.sep4 = New System.Windows.Forms.MenuItem()
        Me.AllowCbwSlot1 = New System.Windows.Forms.MenuItem()
        Me.cbwB = New System.Windows.Forms.ComboBox()
        Me.cbwA = New System.Windows.Forms.ComboBox()
        Me.cbwE = New System.Windows.Forms.ComboBox()
        Me.cbwD = New System.Windows.Forms.ComboBox()
        Me.cbwC = New System.Windows.Forms.ComboBox()
        Me.pnlTsi.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTsi
        '
        Me.pnlTsi.BackColor = System.Drawing.SystemColors.Control
        Me.pnlTsi.Controls.Add(Me.PortE)
        Me.pnlTsi.Controls.Add(Me.PortB)
        Me.pnlTsi.Controls.Add(Me.PortD)
        Me.pnlTsi.Controls.Add(Me.PortC)
        Me.pnlTsi.Controls.Add(Me.PortA)
        Me.pnlTsi.Controls.Add(Me.PortX)
        Me.pnlTsi.Controls.Add(Me.BulkB)
        Me.pnlTsi.Controls.Add(Me.BulkE)
        Me.pnlTsi.Controls.Add(Me.BulkD)
        Me.pnlTsi.Controls.Add(Me.BulkC)
        Me.pnlTsi.Controls.Add(Me.BulkA)
        Me.pnlTsi.Location = New System.Drawing.Point(1, 21)
        Me.pnlTsi.Name = "pnlTsi"
        Me.pnlTsi.Size = New System.Drawing.Size(489, 339)
        Me.pnlTsi.TabIndex = 0
        '
        'PortE
        '
        Me.PortE.BackColor = System.Drawing.SystemColors.Control
        Me.PortE.BlockMode = False
        Me.PortE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortE.ItemHeight = 16
        Me.PortE.Location = New System.Drawing.Point(402, 1)
        Me.PortE.Name = "PortE"
        Me.PortE.NumberOfRows = 21
        Me.PortE.Size = New System.Drawing.Size(86, 337)
        Me.PortE.TabIndex = 141
        Me.PortE.TabStop = False
        Me.PortE.Text = "-"
        '
        'PortB
        '
        Me.PortB.BackColor = System.Drawing.SystemColors.Control
        Me.PortB.BlockMode = False
        Me.PortB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortB.ItemHeight = 16
        Me.PortB.Location = New System.Drawing.Point(144, 1)
        Me.PortB.Name = "PortB"
        Me.PortB.NumberOfRows = 21
        Me.PortB.Size = New System.Drawing.Size(86, 337)
        Me.PortB.TabIndex = 140
        Me.PortB.TabStop = False
        Me.PortB.Text = "-"
        '
        'PortD
        '
        Me.PortD.BackColor = System.Drawing.SystemColors.Control
        Me.PortD.BlockMode = False
        Me.PortD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortD.ItemHeight = 16
        Me.PortD.Location = New System.Drawing.Point(316, 1)
        Me.PortD.Name = "PortD"
        Me.PortD.NumberOfRows = 21
        Me.PortD.Size = New System.Drawing.Size(86, 337)
        Me.PortD.TabIndex = 139
        Me.PortD.TabStop = False
        Me.PortD.Text = "-"
        '
        'PortC
        '
        Me.PortC.BackColor = System.Drawing.SystemColors.Control
        Me.PortC.BlockMode = False
        Me.PortC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortC.ItemHeight = 16
        Me.PortC.Location = New System.Drawing.Point(230, 1)
        Me.PortC.Name = "PortC"
        Me.PortC.NumberOfRows = 21
        Me.PortC.Size = New System.Drawing.Size(86, 337)
        Me.PortC.TabIndex = 138
        Me.PortC.TabStop = False
        Me.PortC.Text = "-"
        '
        'PortA
        '
        Me.PortA.BackColor = System.Drawing.SystemColors.Control
        Me.PortA.BlockMode = False
        Me.PortA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortA.ItemHeight = 16
        Me.PortA.Location = New System.Drawing.Point(58, 1)
        Me.PortA.Name = "PortA"
        Me.PortA.NumberOfRows = 21
        Me.PortA.Size = New System.Drawing.Size(86, 337)
        Me.PortA.TabIndex = 137
        Me.PortA.TabStop = False
        Me.PortA.Text = "-"
        '
        'PortX
        '
        Me.PortX.BackColor = System.Drawing.SystemColors.Control
        Me.PortX.BlockMode = False
        Me.PortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortX.ItemHeight = 16
        Me.PortX.Location = New System.Drawing.Point(0, 1)
        Me.PortX.Name = "PortX"
        Me.PortX.NumberOfRows = 21
        Me.PortX.Size = New System.Drawing.Size(58, 337)
        Me.PortX.TabIndex = 136
        Me.PortX.TabStop = False
        Me.PortX.Text = "-"
        '
        'BulkB
        '
        Me.BulkB.BackColor = System.Drawing.SystemColors.Control
        Me.BulkB.BlockMode = True
        Me.BulkB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BulkB.ItemHeight = 12
        Me.BulkB.Location = New System.Drawing.Point(144, 380)
        Me.BulkB.Name = "BulkB"
        Me.BulkB.NumberOfRows = 21
        Me.BulkB.Size = New System.Drawing.Size(86, 253)
        Me.BulkB.TabIndex = 135
        Me.BulkB.TabStop = False
        Me.BulkB.Text = "-"
        '
        'BulkE
        '
        Me.BulkE.BackColor = System.Drawing.SystemColors.Control
        Me.BulkE.BlockMode = True
        Me.BulkE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BulkE.ItemHeight = 12
        Me.BulkE.Location = New System.Drawing.Point(402, 380)
        Me.BulkE.Name = "BulkE"
        Me.BulkE.NumberOfRows = 21
        Me.BulkE.Size = New System.Drawing.Size(86, 253)
        Me.BulkE.TabIndex = 134
        Me.BulkE.TabStop = False
        Me.BulkE.Text = "-"
        '
        'BulkD
        '
        Me.BulkD.BackColor = System.Drawing.SystemColors.Control
        Me.BulkD.BlockMode = True
        Me.BulkD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BulkD.ItemHeight = 12
        Me.BulkD.Location = New System.Drawing.Point(316, 380)
        Me.BulkD.Name = "BulkD"
        Me.BulkD.NumberOfRows = 21
        Me.BulkD.Size = New System.Drawing.Size(86, 253)
        Me.BulkD.TabIndex = 133
        Me.BulkD.TabStop = False
        Me.BulkD.Text = "-"
        '
        'BulkC
        '
        Me.BulkC.BackColor = System.Drawing.SystemColors.Control
        Me.BulkC.BlockMode = True
        Me.BulkC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BulkC.ItemHeight = 12
        Me.BulkC.Location = New System.Drawing.Point(230, 380)
        Me.BulkC.Name = "BulkC"
        Me.BulkC.NumberOfRows = 21
        Me.BulkC.Size = New System.Drawing.Size(86, 253)
        Me.BulkC.TabIndex = 132
        Me.BulkC.TabStop = False
        Me.BulkC.Text = "-"
        '
        'BulkA
        '
        Me.BulkA.BackColor = System.Drawing.SystemColors.Control
        Me.BulkA.BlockMode = True
        Me.BulkA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BulkA.ItemHeight = 12
        Me.BulkA.Location = New System.Drawing.Point(58, 1)
        Me.BulkA.Name = "BulkA"
        Me.BulkA.NumberOfRows = 21
        Me.BulkA.Size = New System.Drawing.Size(86, 253)
        Me.BulkA.TabIndex = 131
        Me.BulkA.TabStop = False
        Me.BulkA.Text = "-"
        '
        'cmVtConfig
        '
        Me.cmVtConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearVt, Me.ConnectTu, Me.HairpinTu, Me.sep1, Me.ClearPort, Me.ConnectPort, Me.HairpinPort, Me.sep2, Me.ClearTable})
        '
        'ClearVt
        '
        Me.ClearVt.Index = 0
        Me.ClearVt.Text = "Clear x,x"
        '
        'ConnectTu
        '
        Me.ConnectTu.Index = 1
        Me.ConnectTu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vtVc41})
        Me.ConnectTu.Text = "Connect x,x"
        '
        'vtVc41
        '
        Me.vtVc41.Index = 0
        Me.vtVc41.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vtVc41Tug1})
        Me.vtVc41.Text = "VC-4 #1"
        '
        'vtVc41Tug1
        '
        Me.vtVc41Tug1.Index = 0
        Me.vtVc41Tug1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.VtVc41Tug1Tu1, Me.VtVc41Tug1Tu2, Me.VtVc41Tug1Tu3, Me.VtVc41Tug1Tu4, Me.VtVc41Tug1Tu5, Me.VtVc41Tug1Tu6, Me.VtVc41Tug1Tu7, Me.VtVc41Tug1Tu8, Me.VtVc41Tug1Tu9, Me.VtVc41Tug1Tu10, Me.VtVc41Tug1Tu11, Me.VtVc41Tug1Tu12, Me.VtVc41Tug1Tu13, Me.VtVc41Tug1Tu14, Me.VtVc41Tug1Tu15, Me.VtVc41Tug1Tu16, Me.VtVc41Tug1Tu17, Me.VtVc41Tug1Tu18, Me.VtVc41Tug1Tu19, Me.VtVc41Tug1Tu20, Me.VtVc41Tug1Tu21})
        Me.vtVc41Tug1.Text = "TUG-3 #1"
        '
        'VtVc41Tug1Tu1
        '
        Me.VtVc41Tug1Tu1.Index = 0
        Me.VtVc41Tug1Tu1.Text = "TU-12#1"
        '
        'VtVc41Tug1Tu2
        '
        Me.VtVc41Tug1Tu2.Index = 1
        Me.VtVc41Tug1Tu2.Text = "TU-12#2"
        '
        'VtVc41Tug1Tu3
        '
        Me.VtVc41Tug1Tu3.Index = 2
        Me.VtVc41Tug1Tu3.Text = "TU-12#3"
        '
        'VtVc41Tug1Tu4
        '
        Me.VtVc41Tug1Tu4.Index = 3
        Me.VtVc41Tug1Tu4.Text = "TU-12#4"
        '
        'VtVc41Tug1Tu5
        '
        Me.VtVc41Tug1Tu5.Index = 4
        Me.VtVc41Tug1Tu5.Text = "TU-12#5"
        '
        'VtVc41Tug1Tu6
        '
        Me.VtVc41Tug1Tu6.Index = 5
        Me.VtVc41Tug1Tu6.Text = "TU-12#6"
        '
        'VtVc41Tug1Tu7
        '
        Me.VtVc41Tug1Tu7.Index = 6
        Me.VtVc41Tug1Tu7.Text = "TU-12#7"
        '
        'VtVc41Tug1Tu8
        '
        Me.VtVc41Tug1Tu8.Index = 7
        Me.VtVc41Tug1Tu8.Text = "TU-12#8"
        '
        'VtVc41Tug1Tu9
        '
        Me.VtVc41Tug1Tu9.Index = 8
        Me.VtVc41Tug1Tu9.Text = "TU-12#9"
        '
        'VtVc41Tug1Tu10
        '
        Me.VtVc41Tug1Tu10.Index = 9
        Me.VtVc41Tug1Tu10.Text = "TU-12#10"
        '
        'VtVc41Tug1Tu11
        '
        Me.VtVc41Tug1Tu11.Index = 10
        Me.VtVc41Tug1Tu11.Text = "TU-12#11"
        '
        'VtVc41Tug1Tu12
        '
        Me.VtVc41Tug1Tu12.Index = 11
        Me.VtVc41Tug1Tu12.Text = "TU-12#12"
        '
        'VtVc41Tug1Tu13
        '
        Me.VtVc41Tug1Tu13.Index = 12
        Me.VtVc41Tug1Tu13.Text = "TU-12#13"
        '
        'VtVc41Tug1Tu14
        '
        Me.VtVc41Tug1Tu14.Index = 13
        Me.VtVc41Tug1Tu14.Text = "TU-12#14"
        '
        'VtVc41Tug1Tu15
        '
        Me.VtVc41Tug1Tu15.Index = 14
        Me.VtVc41Tug1Tu15.Text = "TU-12#15"
        '
        'VtVc41Tug1Tu16
        '
        Me.VtVc41Tug1Tu16.Index = 15
        Me.VtVc41Tug1Tu16.Text = "TU-12#16"
        '
        'VtVc41Tug1Tu17
        '
        Me.VtVc41Tug1Tu17.Index = 16
        Me.VtVc41Tug1Tu17.Text = "TU-12#17"
        '
        'VtVc41Tug1Tu18
        '
        Me.VtVc41Tug1Tu18.Index = 17
        Me.VtVc41Tug1Tu18.Text = "TU-12#18"
        '
        'VtVc41Tug1Tu19
        '
        Me.VtVc41Tug1Tu19.Index = 18
        Me.VtVc41Tug1Tu19.Text = "TU-12#19"
        '
        'VtVc41Tug1Tu20
        '
        Me.VtVc41Tug1Tu20.Index = 19
        Me.VtVc41Tug1Tu20.Text = "TU-12#20"
        '
        'VtVc41Tug1Tu21
        '
        Me.VtVc41Tug1Tu21.Index = 20
        Me.VtVc41Tug1Tu21.Text = "TU-12#21"
        '
        'HairpinTu
        '
        Me.HairpinTu.Index = 2
        Me.HairpinTu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vtHpPortX})
        Me.HairpinTu.Text = "Hairpin x,x"
        '
        'vtHpPortX
        '
        Me.vtHpPortX.Index = 0
        Me.vtHpPortX.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vtHpPortX1, Me.vtHpPortX2, Me.vtHpPortX3, Me.vtHpPortX4, Me.vtHpPortX5, Me.vtHpPortX6, Me.vtHpPortX7, Me.vtHpPortX8, Me.vtHpPortX9, Me.vtHpPortX10, Me.vtHpPortX11, Me.vtHpPortX12, Me.vtHpPortX13, Me.vtHpPortX14, Me.vtHpPortX15, Me.vtHpPortX16, Me.vtHpPortX17, Me.vtHpPortX18, Me.vtHpPortX19, Me.vtHpPortX20, Me.vtHpPortX21})
        Me.vtHpPortX.Text = "Port X"
        '
        'vtHpPortX1
        '
        Me.vtHpPortX1.Index = 0
        Me.vtHpPortX1.Text = "TU-12#1"
        '
        'vtHpPortX2
        '
        Me.vtHpPortX2.Index = 1
        Me.vtHpPortX2.Text = "TU-12#2"
        '
        'vtHpPortX3
        '
        Me.vtHpPortX3.Index = 2
        Me.vtHpPortX3.Text = "TU-12#3"
        '
        'vtHpPortX4
        '
        Me.vtHpPortX4.Index = 3
        Me.vtHpPortX4.Text = "TU-12#4"
        '
        'vtHpPortX5
        '
        Me.vtHpPortX5.Index = 4
        Me.vtHpPortX5.Text = "TU-12#5"
        '
        'vtHpPortX6
        '
        Me.vtHpPortX6.Index = 5
        Me.vtHpPortX6.Text = "TU-12#6"
        '
        'vtHpPortX7
        '
        Me.vtHpPortX7.Index = 6
        Me.vtHpPortX7.Text = "TU-12#7"
        '
        'vtHpPortX8
        '
        Me.vtHpPortX8.Index = 7
        Me.vtHpPortX8.Text = "TU-12#8"
        '
        'vtHpPortX9
        '
        Me.vtHpPortX9.Index = 8
        Me.vtHpPortX9.Text = "TU-12#9"
        '
        'vtHpPortX10
        '
        Me.vtHpPortX10.Index = 9
        Me.vtHpPortX10.Text = "TU-12#10"
        '
        'vtHpPortX11
        '
        Me.vtHpPortX11.Index = 10
        Me.vtHpPortX11.Text = "TU-12#11"
        '
        'vtHpPortX12
        '
        Me.vtHpPortX12.Index = 11
        Me.vtHpPortX12.Text = "TU-12#12"
        '
        'vtHpPortX13
        '
        Me.vtHpPortX13.Index = 12
        Me.vtHpPortX13.Text = "TU-12#13"
        '
        'vtHpPortX14
        '
        Me.vtHpPortX14.Index = 13
        Me.vtHpPortX14.Text = "TU-12#14"
        '
        'vtHpPortX15
        '
        Me.vtHpPortX15.Index = 14
        Me.vtHpPortX15.Text = "TU-12#15"
        '
        'vtHpPortX16
        '
        Me.vtHpPortX16.Index = 15
        Me.vtHpPortX16.Text = "TU-12#16"
        '
        'vtHpPortX17
        '
        Me.vtHpPortX17.Index = 16
        Me.vtHpPortX17.Text = "TU-12#17"
        '
        'vtHpPortX18
        '
        Me.vtHpPortX18.Index = 17
        Me.vtHpPortX18.Text = "TU-12#18"
        '
        'vtHpPortX19
        '
        Me.vtHpPortX19.Index = 18
        Me.vtHpPortX19.Text = "TU-12#19"
        '
        'vtHpPortX20
        '
        Me.vtHpPortX20.Index = 19
        Me.vtHpPortX20.Text = "TU-12#20"
        '
        'vtHpPortX21
        '
        Me.vtHpPortX21.Index = 20
        Me.vtHpPortX21.Text = "TU-12#21"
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
        Me.ConnectPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vpVc41})
        Me.ConnectPort.Text = "Connect Port"
        '
        'vpVc41
        '
        Me.vpVc41.Index = 0
        Me.vpVc41.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vpVc41Tug1, Me.vpVc41Tug2, Me.vpVc41Tug3})
        Me.vpVc41.Text = "VC-4 #1"
        '
        'vpVc41Tug1
        '
        Me.vpVc41Tug1.Index = 0
        Me.vpVc41Tug1.Text = "TUG-3 #1"
        '
        'vpVc41Tug2
        '
        Me.vpVc41Tug2.Index = 1
        Me.vpVc41Tug2.Text = "TUG-3 #2"
        '
        'vpVc41Tug3
        '
        Me.vpVc41Tug3.Index = 2
        Me.vpVc41Tug3.Text = "TUG-3 #3"
        '
        'HairpinPort
        '
        Me.HairpinPort.Index = 6
        Me.HairpinPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HpX})
        Me.HairpinPort.Text = "Hairpin Port"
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
        'cmSpeConfig
        '
        Me.cmSpeConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ConnectSpe, Me.HpSpe, Me.sep3, Me.ClearSpe})
        '
        'ConnectSpe
        '
        Me.ConnectSpe.Index = 0
        Me.ConnectSpe.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.speVc41})
        Me.ConnectSpe.Text = "Connect CBW-X"
        '
        'speVc41
        '
        Me.speVc41.Index = 0
        Me.speVc41.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.speVc41Tug1, Me.speVc41Tug2, Me.speVc41Tug3})
        Me.speVc41.Text = "VC-4#1"
        '
        'speVc41Tug1
        '
        Me.speVc41Tug1.Index = 0
        Me.speVc41Tug1.Text = "TUG-3#1"
        '
        'speVc41Tug2
        '
        Me.speVc41Tug2.Index = 1
        Me.speVc41Tug2.Text = "TUG-3#2"
        '
        'speVc41Tug3
        '
        Me.speVc41Tug3.Index = 2
        Me.speVc41Tug3.Text = "TUG-3#3"
        '
        'HpSpe
        '
        Me.HpSpe.Index = 1
        Me.HpSpe.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpePortA, Me.SpeCbwA, Me.SpePortB, Me.SpeCbwB, Me.SpePortC, Me.SpeCbwC, Me.SpePortD, Me.SpeCbwD, Me.SpePortE, Me.SpeCbwE})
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
        Me.SpeCbwA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpeCbwASlot1, Me.SpeCbwASlot2, Me.SpeCbwASlot3, Me.SpeCbwASlot4, Me.SpeCbwASlot5, Me.SpeCbwASlot6})
        Me.SpeCbwA.Text = "CBW-A"
        '
        'SpeCbwASlot1
        '
        Me.SpeCbwASlot1.Index = 0
        Me.SpeCbwASlot1.Text = "Slot #1"
        '
        'SpeCbwASlot2
        '
        Me.SpeCbwASlot2.Index = 1
        Me.SpeCbwASlot2.Text = "Slot #2"
        '
        'SpeCbwASlot3
        '
        Me.SpeCbwASlot3.Index = 2
        Me.SpeCbwASlot3.Text = "Slot #3"
        '
        'SpeCbwASlot4
        '
        Me.SpeCbwASlot4.Index = 3
        Me.SpeCbwASlot4.Text = "Slot #4"
        '
        'SpeCbwASlot5
        '
        Me.SpeCbwASlot5.Index = 4
        Me.SpeCbwASlot5.Text = "Slot #5"
        '
        'SpeCbwASlot6
        '
        Me.SpeCbwASlot6.Index = 5
        Me.SpeCbwASlot6.Text = "Slot #6"
        '
        'SpePortB
        '
        Me.SpePortB.Index = 2
        Me.SpePortB.Text = "CBW-B"
        '
        'SpeCbwB
        '
        Me.SpeCbwB.Index = 3
        Me.SpeCbwB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpeCbwBSlot1, Me.SpeCbwBSlot2, Me.SpeCbwBSlot3, Me.SpeCbwBSlot4, Me.SpeCbwBSlot5, Me.SpeCbwBSlot6})
        Me.SpeCbwB.Text = "CBW-B"
        '
        'SpeCbwBSlot1
        '
        Me.SpeCbwBSlot1.Index = 0
        Me.SpeCbwBSlot1.Text = "Slot #1"
        '
        'SpeCbwBSlot2
        '
        Me.SpeCbwBSlot2.Index = 1
        Me.SpeCbwBSlot2.Text = "Slot #2"
        '
        'SpeCbwBSlot3
        '
        Me.SpeCbwBSlot3.Index = 2
        Me.SpeCbwBSlot3.Text = "Slot #3"
        '
        'SpeCbwBSlot4
        '
        Me.SpeCbwBSlot4.Index = 3
        Me.SpeCbwBSlot4.Text = "Slot #4"
        '
        'SpeCbwBSlot5
        '
        Me.SpeCbwBSlot5.Index = 4
        Me.SpeCbwBSlot5.Text = "Slot #5"
        '
        'SpeCbwBSlot6
        '
        Me.SpeCbwBSlot6.Index = 5
        Me.SpeCbwBSlot6.Text = "Slot #6"
        '
        'SpePortC
        '
        Me.SpePortC.Index = 4
        Me.SpePortC.Text = "CBW-C"
        '
        'SpeCbwC
        '
        Me.SpeCbwC.Index = 5
        Me.SpeCbwC.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpeCbwCSlot1, Me.SpeCbwCSlot2, Me.SpeCbwCSlot3, Me.SpeCbwCSlot4, Me.SpeCbwCSlot5, Me.SpeCbwCSlot6})
        Me.SpeCbwC.Text = "CBW-C"
        '
        'SpeCbwCSlot1
        '
        Me.SpeCbwCSlot1.Index = 0
        Me.SpeCbwCSlot1.Text = "Slot #1"
        '
        'SpeCbwCSlot2
        '
        Me.SpeCbwCSlot2.Index = 1
        Me.SpeCbwCSlot2.Text = "Slot #2"
        '
        'SpeCbwCSlot3
        '
        Me.SpeCbwCSlot3.Index = 2
        Me.SpeCbwCSlot3.Text = "Slot #3"
        '
        'SpeCbwCSlot4
        '
        Me.SpeCbwCSlot4.Index = 3
        Me.SpeCbwCSlot4.Text = "Slot #4"
        '
        'SpeCbwCSlot5
        '
        Me.SpeCbwCSlot5.Index = 4
        Me.SpeCbwCSlot5.Text = "Slot #5"
        '
        'SpeCbwCSlot6
        '
        Me.SpeCbwCSlot6.Index = 5
        Me.SpeCbwCSlot6.Text = "Slot #6"
        '
        'SpePortD
        '
        Me.SpePortD.Index = 6
        Me.SpePortD.Text = "CBW-D"
        '
        'SpeCbwD
        '
        Me.SpeCbwD.Index = 7
        Me.SpeCbwD.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpeCbwDSlot1, Me.SpeCbwDSlot2, Me.SpeCbwDSlot3, Me.SpeCbwDSlot4, Me.SpeCbwDSlot5, Me.SpeCbwDSlot6})
        Me.SpeCbwD.Text = "CBW-D"
        '
        'SpeCbwDSlot1
        '
        Me.SpeCbwDSlot1.Index = 0
        Me.SpeCbwDSlot1.Text = "Slot #1"
        '
        'SpeCbwDSlot2
        '
        Me.SpeCbwDSlot2.Index = 1
        Me.SpeCbwDSlot2.Text = "Slot #2"
        '
        'SpeCbwDSlot3
        '
        Me.SpeCbwDSlot3.Index = 2
        Me.SpeCbwDSlot3.Text = "Slot #3"
        '
        'SpeCbwDSlot4
        '
        Me.SpeCbwDSlot4.Index = 3
        Me.SpeCbwDSlot4.Text = "Slot #4"
        '
        'SpeCbwDSlot5
        '
        Me.SpeCbwDSlot5.Index = 4
        Me.SpeCbwDSlot5.Text = "Slot #5"
        '
        'SpeCbwDSlot6
        '
        Me.SpeCbwDSlot6.Index = 5
        Me.SpeCbwDSlot6.Text = "Slot #6"
        '
        'SpePortE
        '
        Me.SpePortE.Index = 8
        Me.SpePortE.Text = "CBW-E"
        '
        'SpeCbwE
        '
        Me.SpeCbwE.Index = 9
        Me.SpeCbwE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpeCbwESlot1, Me.SpeCbwESlot2, Me.SpeCbwESlot3, Me.SpeCbwESlot4, Me.SpeCbwESlot5, Me.SpeCbwESlot6})
        Me.SpeCbwE.Text = "CBW-E"
        '
        'SpeCbwESlot1
        '
        Me.SpeCbwESlot1.Index = 0
        Me.SpeCbwESlot1.Text = "Slot #1"
        '
        'SpeCbwESlot2
        '
        Me.SpeCbwESlot2.Index = 1
        Me.SpeCbwESlot2.Text = "Slot #2"
        '
        'SpeCbwESlot3
        '
        Me.SpeCbwESlot3.Index = 2
        Me.SpeCbwESlot3.Text = "Slot #3"
        '
        'SpeCbwESlot4
        '
        Me.SpeCbwESlot4.Index = 3
        Me.SpeCbwESlot4.Text = "Slot #4"
        '
        'SpeCbwESlot5
        '
        Me.SpeCbwESlot5.Index = 4
        Me.SpeCbwESlot5.Text = "Slot #5"
        '
        'SpeCbwESlot6
        '
        Me.SpeCbwESlot6.Index = 5
        Me.SpeCbwESlot6.Text = "Slot #6"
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
        Me.EditCbwSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotCbwVc41})
        Me.EditCbwSlot.Text = "Connect CBW-A Slot x to"
        '
        'SlotCbwVc41
        '
        Me.SlotCbwVc41.Index = 0
        Me.SlotCbwVc41.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotCbwVc41Tug1, Me.SlotCbwVc41Tug2, Me.SlotCbwVc41Tug3})
        Me.SlotCbwVc41.Text = "VC-4#1"
        '
        'SlotCbwVc41Tug1
        '
        Me.SlotCbwVc41Tug1.Index = 0
        Me.SlotCbwVc41Tug1.Text = "TUG-3#1"
        '
        'SlotCbwVc41Tug2
        '
        Me.SlotCbwVc41Tug2.Index = 1
        Me.SlotCbwVc41Tug2.Text = "TUG-3#2"
        '
        'SlotCbwVc41Tug3
        '
        Me.SlotCbwVc41Tug3.Index = 2
        Me.SlotCbwVc41Tug3.Text = "TUG-3#3"
        '
        'HpCbwSlot
        '
        Me.HpCbwSlot.Index = 1
        Me.HpCbwSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotPortA, Me.SlotCbwA, Me.SlotPortB, Me.SlotCbwB, Me.SlotPortC, Me.SlotCbwC, Me.SlotPortD, Me.SlotCbwD, Me.SlotPortE, Me.SlotCbwE})
        Me.HpCbwSlot.Text = "Hairpin CBW-A Slot x to"
        '
        'SlotPortA
        '
        Me.SlotPortA.Index = 0
        Me.SlotPortA.Text = "CBW-A"
        '
        'SlotCbwA
        '
        Me.SlotCbwA.Index = 1
        Me.SlotCbwA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotCbwASlot1, Me.SlotCbwASlot2, Me.SlotCbwASlot3, Me.SlotCbwASlot4, Me.SlotCbwASlot5, Me.SlotCbwASlot6})
        Me.SlotCbwA.Text = "CBW-A"
        '
        'SlotCbwASlot1
        '
        Me.SlotCbwASlot1.Index = 0
        Me.SlotCbwASlot1.Text = "Slot #1"
        '
        'SlotCbwASlot2
        '
        Me.SlotCbwASlot2.Index = 1
        Me.SlotCbwASlot2.Text = "Slot #2"
        '
        'SlotCbwASlot3
        '
        Me.SlotCbwASlot3.Index = 2
        Me.SlotCbwASlot3.Text = "Slot #3"
        '
        'SlotCbwASlot4
        '
        Me.SlotCbwASlot4.Index = 3
        Me.SlotCbwASlot4.Text = "Slot #4"
        '
        'SlotCbwASlot5
        '
        Me.SlotCbwASlot5.Index = 4
        Me.SlotCbwASlot5.Text = "Slot #5"
        '
        'SlotCbwASlot6
        '
        Me.SlotCbwASlot6.Index = 5
        Me.SlotCbwASlot6.Text = "Slot #6"
        '
        'SlotPortB
        '
        Me.SlotPortB.Index = 2
        Me.SlotPortB.Text = "CBW-B"
        '
        'SlotCbwB
        '
        Me.SlotCbwB.Index = 3
        Me.SlotCbwB.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotCbwBSlot1, Me.SlotCbwBSlot2, Me.SlotCbwBSlot3, Me.SlotCbwBSlot4, Me.SlotCbwBSlot5, Me.SlotCbwBSlot6})
        Me.SlotCbwB.Text = "CBW-B"
        '
        'SlotCbwBSlot1
        '
        Me.SlotCbwBSlot1.Index = 0
        Me.SlotCbwBSlot1.Text = "Slot #1"
        '
        'SlotCbwBSlot2
        '
        Me.SlotCbwBSlot2.Index = 1
        Me.SlotCbwBSlot2.Text = "Slot #2"
        '
        'SlotCbwBSlot3
        '
        Me.SlotCbwBSlot3.Index = 2
        Me.SlotCbwBSlot3.Text = "Slot #3"
        '
        'SlotCbwBSlot4
        '
        Me.SlotCbwBSlot4.Index = 3
        Me.SlotCbwBSlot4.Text = "Slot #4"
        '
        'SlotCbwBSlot5
        '
        Me.SlotCbwBSlot5.Index = 4
        Me.SlotCbwBSlot5.Text = "Slot #5"
        '
        'SlotCbwBSlot6
        '
        Me.SlotCbwBSlot6.Index = 5
        Me.SlotCbwBSlot6.Text = "Slot #6"
        '
        'SlotPortC
        '
        Me.SlotPortC.Index = 4
        Me.SlotPortC.Text = "CBW-C"
        '
        'SlotCbwC
        '
        Me.SlotCbwC.Index = 5
        Me.SlotCbwC.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotCbwCSlot1, Me.SlotCbwCSlot2, Me.SlotCbwCSlot3, Me.SlotCbwCSlot4, Me.SlotCbwCSlot5, Me.SlotCbwCSlot6})
        Me.SlotCbwC.Text = "CBW-C"
        '
        'SlotCbwCSlot1
        '
        Me.SlotCbwCSlot1.Index = 0
        Me.SlotCbwCSlot1.Text = "Slot #1"
        '
        'SlotCbwCSlot2
        '
        Me.SlotCbwCSlot2.Index = 1
        Me.SlotCbwCSlot2.Text = "Slot #2"
        '
        'SlotCbwCSlot3
        '
        Me.SlotCbwCSlot3.Index = 2
        Me.SlotCbwCSlot3.Text = "Slot #3"
        '
        'SlotCbwCSlot4
        '
        Me.SlotCbwCSlot4.Index = 3
        Me.SlotCbwCSlot4.Text = "Slot #4"
        '
        'SlotCbwCSlot5
        '
        Me.SlotCbwCSlot5.Index = 4
        Me.SlotCbwCSlot5.Text = "Slot #5"
        '
        'SlotCbwCSlot6
        '
        Me.SlotCbwCSlot6.Index = 5
        Me.SlotCbwCSlot6.Text = "Slot #6"
        '
        'SlotPortD
        '
        Me.SlotPortD.Index = 6
        Me.SlotPortD.Text = "CBW-D"
        '
        'SlotCbwD
        '
        Me.SlotCbwD.Index = 7
        Me.SlotCbwD.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotCbwDSlot1, Me.SlotCbwDSlot2, Me.SlotCbwDSlot3, Me.SlotCbwDSlot4, Me.SlotCbwDSlot5, Me.SlotCbwDSlot6})
        Me.SlotCbwD.Text = "CBW-D"
        '
        'SlotCbwDSlot1
        '
        Me.SlotCbwDSlot1.Index = 0
        Me.SlotCbwDSlot1.Text = "Slot #1"
        '
        'SlotCbwDSlot2
        '
        Me.SlotCbwDSlot2.Index = 1
        Me.SlotCbwDSlot2.Text = "Slot #2"
        '
        'SlotCbwDSlot3
        '
        Me.SlotCbwDSlot3.Index = 2
        Me.SlotCbwDSlot3.Text = "Slot #3"
        '
        'SlotCbwDSlot4
        '
        Me.SlotCbwDSlot4.Index = 3
        Me.SlotCbwDSlot4.Text = "Slot #4"
        '
        'SlotCbwDSlot5
        '
        Me.SlotCbwDSlot5.Index = 4
        Me.SlotCbwDSlot5.Text = "Slot #5"
        '
        'SlotCbwDSlot6
        '
        Me.SlotCbwDSlot6.Index = 5
        Me.SlotCbwDSlot6.Text = "Slot #6"
        '
        'SlotPortE
        '
        Me.SlotPortE.Index = 8
        Me.SlotPortE.Text = "CBW-E"
        '
        'SlotCbwE
        '
        Me.SlotCbwE.Index = 9
        Me.SlotCbwE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SlotCbwESlot1, Me.SlotCbwESlot2, Me.SlotCbwESlot3, Me.SlotCbwESlot4, Me.SlotCbwESlot5, Me.SlotCbwESlot6})
        Me.SlotCbwE.Text = "CBW-E"
        '
        'SlotCbwESlot1
        '
        Me.SlotCbwESlot1.Index = 0
        Me.SlotCbwESlot1.Text = "Slot #1"
        '
        'SlotCbwESlot2
        '
        Me.SlotCbwESlot2.Index = 1
        Me.SlotCbwESlot2.Text = "Slot #2"
        '
        'SlotCbwESlot3
        '
        Me.SlotCbwESlot3.Index = 2
        Me.SlotCbwESlot3.Text = "Slot #3"
        '
        'SlotCbwESlot4
        '
        Me.SlotCbwESlot4.Index = 3
        Me.SlotCbwESlot4.Text = "Slot #4"
        '
        'SlotCbwESlot5
        '
        Me.SlotCbwESlot5.Index = 4
        Me.SlotCbwESlot5.Text = "Slot #5"
        '
        'SlotCbwESlot6
        '
        Me.SlotCbwESlot6.Index = 5
        Me.SlotCbwESlot6.Text = "Slot #6"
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
        Me.cbwB.Items.AddRange(New Object() {"TU-12 Drop", "TU-12 Tie", "TU-3 Drop", "TU-3 Tie", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwB.Location = New System.Drawing.Point(145, 0)
        Me.cbwB.MaxDropDownItems = 10
        Me.cbwB.Name = "cbwB"
        Me.cbwB.Size = New System.Drawing.Size(86, 21)
        Me.cbwB.TabIndex = 1
        '
        'cbwA
        '
        Me.cbwA.Items.AddRange(New Object() {"TU-12 Drop", "TU-12 Tie", "TU-3 Drop", "TU-3 Tie", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwA.Location = New System.Drawing.Point(59, 0)
        Me.cbwA.MaxDropDownItems = 10
        Me.cbwA.Name = "cbwA"
        Me.cbwA.Size = New System.Drawing.Size(86, 21)
        Me.cbwA.TabIndex = 0
        '
        'cbwE
        '
        Me.cbwE.Items.AddRange(New Object() {"TU-12 Drop", "TU-12 Tie", "TU-3 Drop", "TU-3 Tie", "CBW-4", "CBW-6", "Disabled"})
        Me.cbwE.Location = New System.Drawing.Point(403, 0)
        Me.cbwE.MaxDropDownItems = 10
        Me.cbwE.Name = "cbwE"
        Me.cbwE.Size = New System.Drawing.Size(86, 21)
        Me.cbwE.TabIndex = 4
        '
        'cbwD
        '
        Me.cbwD.Items.AddRange(New Object() {"TU-12 Drop", "TU-12 Tie", "TU-3 Drop", "TU-3 Tie", "CBW-4", "CBW-6", "Disabled"})
        Me.cbwD.Location = New System.Drawing.Point(317, 0)
        Me.cbwD.MaxDropDownItems = 10
        Me.cbwD.Name = "cbwD"
        Me.cbwD.Size = New System.Drawing.Size(86, 21)
        Me.cbwD.TabIndex = 3
        '
        'cbwC
        '
        Me.cbwC.Items.AddRange(New Object() {"TU-12 Drop", "TU-12 Tie", "TU-3 Drop", "TU-3 Tie", "CBW-4", "CBW-6", "Disabled"})
        Me.cbwC.Location = New System.Drawing.Point(231, 0)
        Me.cbwC.MaxDropDownItems = 10
        Me.cbwC.Name = "cbwC"
        Me.cbwC.Size = New System.Drawing.Size(86, 21)
        Me.cbwC.TabIndex = 2
        '
        'valrevexTsiStm4
        '
        Me.Controls.Add(Me.cbwE)
        Me.Controls.Add(Me.cbwD)
        Me.Controls.Add(Me.cbwC)
        Me.Controls.Add(Me.cbwA)
        Me.Controls.Add(Me.cbwB)
        Me.Controls.Add(Me.pnlTsi)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexTsiStm4"
        Me.Size = New System.Drawing.Size(491, 360)
        Me.pnlTsi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
