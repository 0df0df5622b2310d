Partial Public Class SERV
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblTbosNode2
        '
        Me.lblTbosNode2.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosNode2.TabIndex = 119
        Me.lblTbosNode2.Text = "Node"
        Me.lblTbosNode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosNode2.valrevexDpName = "TbosNode"
        Me.lblTbosNode2.valrevexGrpIndex = 2
        '
        'lblTbosRing2
        '
        Me.lblTbosRing2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRing2.Location = New System.Drawing.Point(272, 25)
        Me.lblTbosRing2.Name = "lblTbosRing2"
        Me.lblTbosRing2.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosRing2.TabIndex = 118
        Me.lblTbosRing2.Text = "Ring"
        Me.lblTbosRing2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosRing2.valrevexDpName = "TbosRing"
        Me.lblTbosRing2.valrevexGrpIndex = 2
        '
        'lblElement09
        '
        Me.lblElement09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement09.Location = New System.Drawing.Point(224, 47)
        Me.lblElement09.Name = "lblElement09"
        Me.lblElement09.Size = New System.Drawing.Size(35, 21)
        Me.lblElement09.TabIndex = 123
        Me.lblElement09.Text = "09"
        Me.lblElement09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement02
        '
        Me.lblElement02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement02.Location = New System.Drawing.Point(36, 70)
        Me.lblElement02.Name = "lblElement02"
        Me.lblElement02.Size = New System.Drawing.Size(35, 21)
        Me.lblElement02.TabIndex = 126
        Me.lblElement02.Text = "02"
        Me.lblElement02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement03
        '
        Me.lblElement03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement03.Location = New System.Drawing.Point(36, 93)
        Me.lblElement03.Name = "lblElement03"
        Me.lblElement03.Size = New System.Drawing.Size(35, 21)
        Me.lblElement03.TabIndex = 132
        Me.lblElement03.Text = "03"
        Me.lblElement03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosRing5
        '
        Me.TbosRing5.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing5.ForeColor = System.Drawing.Color.Black
        Me.TbosRing5.Location = New System.Drawing.Point(80, 139)
        Me.TbosRing5.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing5.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing5.Name = "TbosRing5"
        Me.TbosRing5.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing5.TabIndex = 145
        Me.TbosRing5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing5.valrevexDpArrayIndex = 4
        Me.TbosRing5.valrevexDpMax = 255
        Me.TbosRing5.valrevexDpMin = 0
        Me.TbosRing5.valrevexDpName = "TbosRing"
        Me.TbosRing5.valrevexGrpIndex = 2
        '
        'lblElement08
        '
        Me.lblElement08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement08.Location = New System.Drawing.Point(36, 208)
        Me.lblElement08.Name = "lblElement08"
        Me.lblElement08.Size = New System.Drawing.Size(35, 21)
        Me.lblElement08.TabIndex = 162
        Me.lblElement08.Text = "08"
        Me.lblElement08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement01
        '
        Me.lblElement01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement01.Location = New System.Drawing.Point(36, 47)
        Me.lblElement01.Name = "lblElement01"
        Me.lblElement01.Size = New System.Drawing.Size(35, 21)
        Me.lblElement01.TabIndex = 120
        Me.lblElement01.Text = "01"
        Me.lblElement01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosRing2
        '
        Me.TbosRing2.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing2.ForeColor = System.Drawing.Color.Black
        Me.TbosRing2.Location = New System.Drawing.Point(80, 70)
        Me.TbosRing2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing2.Name = "TbosRing2"
        Me.TbosRing2.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing2.TabIndex = 127
        Me.TbosRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing2.valrevexDpArrayIndex = 1
        Me.TbosRing2.valrevexDpMax = 255
        Me.TbosRing2.valrevexDpMin = 0
        Me.TbosRing2.valrevexDpName = "TbosRing"
        Me.TbosRing2.valrevexGrpIndex = 2
        '
        'TbosRing6
        '
        Me.TbosRing6.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing6.ForeColor = System.Drawing.Color.Black
        Me.TbosRing6.Location = New System.Drawing.Point(80, 162)
        Me.TbosRing6.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing6.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing6.Name = "TbosRing6"
        Me.TbosRing6.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing6.TabIndex = 151
        Me.TbosRing6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing6.valrevexDpArrayIndex = 5
        Me.TbosRing6.valrevexDpMax = 255
        Me.TbosRing6.valrevexDpMin = 0
        Me.TbosRing6.valrevexDpName = "TbosRing"
        Me.TbosRing6.valrevexGrpIndex = 2
        '
        'lblElement04
        '
        Me.lblElement04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement04.Location = New System.Drawing.Point(36, 116)
        Me.lblElement04.Name = "lblElement04"
        Me.lblElement04.Size = New System.Drawing.Size(35, 21)
        Me.lblElement04.TabIndex = 138
        Me.lblElement04.Text = "04"
        Me.lblElement04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement05
        '
        Me.lblElement05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement05.Location = New System.Drawing.Point(36, 139)
        Me.lblElement05.Name = "lblElement05"
        Me.lblElement05.Size = New System.Drawing.Size(35, 21)
        Me.lblElement05.TabIndex = 144
        Me.lblElement05.Text = "05"
        Me.lblElement05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement2
        '
        Me.lblElement2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement2.Location = New System.Drawing.Point(216, 25)
        Me.lblElement2.Name = "lblElement2"
        Me.lblElement2.Size = New System.Drawing.Size(55, 21)
        Me.lblElement2.TabIndex = 117
        Me.lblElement2.Text = "Element"
        Me.lblElement2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement06
        '
        Me.lblElement06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement06.Location = New System.Drawing.Point(36, 162)
        Me.lblElement06.Name = "lblElement06"
        Me.lblElement06.Size = New System.Drawing.Size(35, 21)
        Me.lblElement06.TabIndex = 150
        Me.lblElement06.Text = "06"
        Me.lblElement06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosNode2
        '
        Me.TbosNode2.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode2.ForeColor = System.Drawing.Color.Black
        Me.TbosNode2.Location = New System.Drawing.Point(136, 70)
        Me.TbosNode2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode2.Name = "TbosNode2"
        Me.TbosNode2.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode2.TabIndex = 128
        Me.TbosNode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode2.valrevexDpArrayIndex = 1
        Me.TbosNode2.valrevexDpMax = 255
        Me.TbosNode2.valrevexDpMin = 0
        Me.TbosNode2.valrevexDpName = "TbosNode"
        Me.TbosNode2.valrevexGrpIndex = 2
        '
        'TbosNode8
        '
        Me.TbosNode8.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode8.ForeColor = System.Drawing.Color.Black
        Me.TbosNode8.Location = New System.Drawing.Point(136, 208)
        Me.TbosNode8.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode8.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode8.Name = "TbosNode8"
        Me.TbosNode8.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode8.TabIndex = 164
        Me.TbosNode8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode8.valrevexDpArrayIndex = 7
        Me.TbosNode8.valrevexDpMax = 255
        Me.TbosNode8.valrevexDpMin = 0
        Me.TbosNode8.valrevexDpName = "TbosNode"
        Me.TbosNode8.valrevexGrpIndex = 2
        '
        'TbosRing4
        '
        Me.TbosRing4.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing4.ForeColor = System.Drawing.Color.Black
        Me.TbosRing4.Location = New System.Drawing.Point(80, 116)
        Me.TbosRing4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing4.Name = "TbosRing4"
        Me.TbosRing4.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing4.TabIndex = 139
        Me.TbosRing4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing4.valrevexDpArrayIndex = 3
        Me.TbosRing4.valrevexDpMax = 255
        Me.TbosRing4.valrevexDpMin = 0
        Me.TbosRing4.valrevexDpName = "TbosRing"
        Me.TbosRing4.valrevexGrpIndex = 2
        '
        'TbosNode5
        '
        Me.TbosNode5.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode5.ForeColor = System.Drawing.Color.Black
        Me.TbosNode5.Location = New System.Drawing.Point(136, 139)
        Me.TbosNode5.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode5.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode5.Name = "TbosNode5"
        Me.TbosNode5.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode5.TabIndex = 146
        Me.TbosNode5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode5.valrevexDpArrayIndex = 4
        Me.TbosNode5.valrevexDpMax = 255
        Me.TbosNode5.valrevexDpMin = 0
        Me.TbosNode5.valrevexDpName = "TbosNode"
        Me.TbosNode5.valrevexGrpIndex = 2
        '
        'TbosNode1
        '
        Me.TbosNode1.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode1.ForeColor = System.Drawing.Color.Black
        Me.TbosNode1.Location = New System.Drawing.Point(136, 47)
        Me.TbosNode1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode1.Name = "TbosNode1"
        Me.TbosNode1.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode1.TabIndex = 122
        Me.TbosNode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode1.valrevexDpMax = 255
        Me.TbosNode1.valrevexDpMin = 0
        Me.TbosNode1.valrevexDpName = "TbosNode"
        Me.TbosNode1.valrevexGrpIndex = 2
        '
        'TbosNode4
        '
        Me.TbosNode4.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode4.ForeColor = System.Drawing.Color.Black
        Me.TbosNode4.Location = New System.Drawing.Point(136, 116)
        Me.TbosNode4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode4.Name = "TbosNode4"
        Me.TbosNode4.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode4.TabIndex = 140
        Me.TbosNode4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode4.valrevexDpArrayIndex = 3
        Me.TbosNode4.valrevexDpMax = 255
        Me.TbosNode4.valrevexDpMin = 0
        Me.TbosNode4.valrevexDpName = "TbosNode"
        Me.TbosNode4.valrevexGrpIndex = 2
        '
        'lblTbosNode1
        '
        Me.lblTbosNode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNode1.Location = New System.Drawing.Point(137, 25)
        Me.lblTbosNode1.Name = "lblTbosNode1"
        Me.lblTbosNode1.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosNode1.TabIndex = 116
        Me.lblTbosNode1.Text = "Node"
        Me.lblTbosNode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosNode1.valrevexDpName = "TbosNode"
        Me.lblTbosNode1.valrevexGrpIndex = 2
        '
        'TbosNode3
        '
        Me.TbosNode3.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode3.ForeColor = System.Drawing.Color.Black
        Me.TbosNode3.Location = New System.Drawing.Point(136, 93)
        Me.TbosNode3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode3.Name = "TbosNode3"
        Me.TbosNode3.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode3.TabIndex = 134
        Me.TbosNode3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode3.valrevexDpArrayIndex = 2
        Me.TbosNode3.valrevexDpMax = 255
        Me.TbosNode3.valrevexDpMin = 0
        Me.TbosNode3.valrevexDpName = "TbosNode"
        Me.TbosNode3.valrevexGrpIndex = 2
        '
        'TbosRing8
        '
        Me.TbosRing8.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing8.ForeColor = System.Drawing.Color.Black
        Me.TbosRing8.Location = New System.Drawing.Point(80, 208)
        Me.TbosRing8.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing8.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing8.Name = "TbosRing8"
        Me.TbosRing8.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing8.TabIndex = 163
        Me.TbosRing8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing8.valrevexDpArrayIndex = 7
        Me.TbosRing8.valrevexDpMax = 255
        Me.TbosRing8.valrevexDpMin = 0
        Me.TbosRing8.valrevexDpName = "TbosRing"
        Me.TbosRing8.valrevexGrpIndex = 2
        '
        'TbosRing7
        '
        Me.TbosRing7.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing7.ForeColor = System.Drawing.Color.Black
        Me.TbosRing7.Location = New System.Drawing.Point(80, 185)
        Me.TbosRing7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing7.Name = "TbosRing7"
        Me.TbosRing7.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing7.TabIndex = 157
        Me.TbosRing7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing7.valrevexDpArrayIndex = 6
        Me.TbosRing7.valrevexDpMax = 255
        Me.TbosRing7.valrevexDpMin = 0
        Me.TbosRing7.valrevexDpName = "TbosRing"
        Me.TbosRing7.valrevexGrpIndex = 2
        '
        'lblTbosRing1
        '
        Me.lblTbosRing1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRing1.Location = New System.Drawing.Point(80, 25)
        Me.lblTbosRing1.Name = "lblTbosRing1"
        Me.lblTbosRing1.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosRing1.TabIndex = 115
        Me.lblTbosRing1.Text = "Ring"
        Me.lblTbosRing1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTbosRing1.valrevexDpName = "TbosRing"
        Me.lblTbosRing1.valrevexGrpIndex = 2
        '
        'TbosNode7
        '
        Me.TbosNode7.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode7.ForeColor = System.Drawing.Color.Black
        Me.TbosNode7.Location = New System.Drawing.Point(136, 185)
        Me.TbosNode7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode7.Name = "TbosNode7"
        Me.TbosNode7.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode7.TabIndex = 158
        Me.TbosNode7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode7.valrevexDpArrayIndex = 6
        Me.TbosNode7.valrevexDpMax = 255
        Me.TbosNode7.valrevexDpMin = 0
        Me.TbosNode7.valrevexDpName = "TbosNode"
        Me.TbosNode7.valrevexGrpIndex = 2
        '
        'TbosNode6
        '
        Me.TbosNode6.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode6.ForeColor = System.Drawing.Color.Black
        Me.TbosNode6.Location = New System.Drawing.Point(136, 162)
        Me.TbosNode6.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode6.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode6.Name = "TbosNode6"
        Me.TbosNode6.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode6.TabIndex = 152
        Me.TbosNode6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode6.valrevexDpArrayIndex = 5
        Me.TbosNode6.valrevexDpMax = 255
        Me.TbosNode6.valrevexDpMin = 0
        Me.TbosNode6.valrevexDpName = "TbosNode"
        Me.TbosNode6.valrevexGrpIndex = 2
        '
        'TbosRing1
        '
        Me.TbosRing1.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing1.ForeColor = System.Drawing.Color.Black
        Me.TbosRing1.Location = New System.Drawing.Point(80, 47)
        Me.TbosRing1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing1.Name = "TbosRing1"
        Me.TbosRing1.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing1.TabIndex = 121
        Me.TbosRing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing1.valrevexDpMax = 255
        Me.TbosRing1.valrevexDpMin = 0
        Me.TbosRing1.valrevexDpName = "TbosRing"
        Me.TbosRing1.valrevexGrpIndex = 2
        '
        'TbosRing3
        '
        Me.TbosRing3.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing3.ForeColor = System.Drawing.Color.Black
        Me.TbosRing3.Location = New System.Drawing.Point(80, 93)
        Me.TbosRing3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing3.Name = "TbosRing3"
        Me.TbosRing3.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing3.TabIndex = 133
        Me.TbosRing3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing3.valrevexDpArrayIndex = 2
        Me.TbosRing3.valrevexDpMax = 255
        Me.TbosRing3.valrevexDpMin = 0
        Me.TbosRing3.valrevexDpName = "TbosRing"
        Me.TbosRing3.valrevexGrpIndex = 2
        '
        'lblElement07
        '
        Me.lblElement07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement07.Location = New System.Drawing.Point(36, 185)
        Me.lblElement07.Name = "lblElement07"
        Me.lblElement07.Size = New System.Drawing.Size(35, 21)
        Me.lblElement07.TabIndex = 156
        Me.lblElement07.Text = "07"
        Me.lblElement07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SERV
        '
        Me.AutoSize = True
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "SERV"
        Me.Size = New System.Drawing.Size(504, 445)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabStatus.ResumeLayout(False)
        Me.grbStatusServiceUnit.ResumeLayout(False)
        Me.grbStatusNode.ResumeLayout(False)
        Me.grbStatusNMS.ResumeLayout(False)
        Me.TabSetup.ResumeLayout(False)
        Me.grbSetupOverhead.ResumeLayout(False)
        Me.grbSetupNode.ResumeLayout(False)
        Me.grbSetupServiceUnit.ResumeLayout(False)
        CType(Me.MaxHops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabTbos.ResumeLayout(False)
        Me.tabTbosIn.ResumeLayout(False)
        Me.tpNetworkElements.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbNetworkElement.ResumeLayout(False)
        Me.tabNetSetup.ResumeLayout(False)
        Me.grbTbos.ResumeLayout(False)
        Me.grbNetworkSetup.ResumeLayout(False)
        CType(Me.TbosNode16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosNode6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbosRing3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
