Imports System.ComponentModel
Imports ValrevexControls

Partial Class IPSU2
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'grbNetworkSetup
        '
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode15)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing15)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode14)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode13)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing14)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing13)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode12)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing12)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode11)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing11)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode10)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing10)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing9)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode9)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosNode2)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosRing2)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement09)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement02)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement03)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing5)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement08)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement01)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing2)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing6)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement04)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement05)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement2)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement06)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode2)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode8)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing4)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode5)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode4)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosNode1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode3)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing8)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing7)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosRing1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode7)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode6)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing3)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement07)
        Me.grbNetworkSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbNetworkSetup.Location = New System.Drawing.Point(38, 64)
        Me.grbNetworkSetup.Name = "grbNetworkSetup"
        Me.grbNetworkSetup.Size = New System.Drawing.Size(416, 248)
        Me.grbNetworkSetup.TabIndex = 72
        Me.grbNetworkSetup.TabStop = False
        Me.grbNetworkSetup.Text = " Network Element Allocations"
        '
        'lblElement10
        '
        Me.lblElement10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement10.Location = New System.Drawing.Point(224, 70)
        Me.lblElement10.Name = "lblElement10"
        Me.lblElement10.Size = New System.Drawing.Size(35, 21)
        Me.lblElement10.TabIndex = 134
        Me.lblElement10.Text = "10"
        Me.lblElement10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement16
        '
        Me.lblElement16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement16.Location = New System.Drawing.Point(224, 208)
        Me.lblElement16.Name = "lblElement16"
        Me.lblElement16.Size = New System.Drawing.Size(35, 21)
        Me.lblElement16.TabIndex = 128
        Me.lblElement16.Text = "16"
        Me.lblElement16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement12
        '
        Me.lblElement12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement12.Location = New System.Drawing.Point(224, 116)
        Me.lblElement12.Name = "lblElement12"
        Me.lblElement12.Size = New System.Drawing.Size(35, 21)
        Me.lblElement12.TabIndex = 132
        Me.lblElement12.Text = "12"
        Me.lblElement12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement13
        '
        Me.lblElement13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement13.Location = New System.Drawing.Point(224, 139)
        Me.lblElement13.Name = "lblElement13"
        Me.lblElement13.Size = New System.Drawing.Size(35, 21)
        Me.lblElement13.TabIndex = 131
        Me.lblElement13.Text = "13"
        Me.lblElement13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement1
        '
        Me.lblElement1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement1.Location = New System.Drawing.Point(24, 25)
        Me.lblElement1.Name = "lblElement1"
        Me.lblElement1.Size = New System.Drawing.Size(55, 21)
        Me.lblElement1.TabIndex = 135
        Me.lblElement1.Text = "Element"
        Me.lblElement1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement11
        '
        Me.lblElement11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement11.Location = New System.Drawing.Point(224, 93)
        Me.lblElement11.Name = "lblElement11"
        Me.lblElement11.Size = New System.Drawing.Size(35, 21)
        Me.lblElement11.TabIndex = 133
        Me.lblElement11.Text = "11"
        Me.lblElement11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement14
        '
        Me.lblElement14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement14.Location = New System.Drawing.Point(224, 162)
        Me.lblElement14.Name = "lblElement14"
        Me.lblElement14.Size = New System.Drawing.Size(35, 21)
        Me.lblElement14.TabIndex = 130
        Me.lblElement14.Text = "14"
        Me.lblElement14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement15
        '
        Me.lblElement15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement15.Location = New System.Drawing.Point(224, 185)
        Me.lblElement15.Name = "lblElement15"
        Me.lblElement15.Size = New System.Drawing.Size(35, 21)
        Me.lblElement15.TabIndex = 129
        Me.lblElement15.Text = "15"
        Me.lblElement15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosNode16
        '
        Me.TbosNode16.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode16.ForeColor = System.Drawing.Color.Black
        Me.TbosNode16.Location = New System.Drawing.Point(328, 208)
        Me.TbosNode16.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode16.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode16.Name = "TbosNode16"
        Me.TbosNode16.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode16.TabIndex = 123
        Me.TbosNode16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode16.valrevexDpArrayIndex = 15
        Me.TbosNode16.valrevexDpMax = CType(255, Short)
        Me.TbosNode16.valrevexDpMin = CType(0, Short)
        Me.TbosNode16.valrevexDpName = "TbosNode"
        Me.TbosNode16.valrevexGrpIndex = 2
        '
        'TbosRing16
        '
        Me.TbosRing16.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing16.ForeColor = System.Drawing.Color.Black
        Me.TbosRing16.Location = New System.Drawing.Point(272, 208)
        Me.TbosRing16.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing16.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing16.Name = "TbosRing16"
        Me.TbosRing16.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing16.TabIndex = 122
        Me.TbosRing16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing16.valrevexDpArrayIndex = 15
        Me.TbosRing16.valrevexDpMax = CType(255, Short)
        Me.TbosRing16.valrevexDpMin = CType(0, Short)
        Me.TbosRing16.valrevexDpName = "TbosRing"
        Me.TbosRing16.valrevexGrpIndex = 2
        '
        'TbosNode15
        '
        Me.TbosNode15.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode15.ForeColor = System.Drawing.Color.Black
        Me.TbosNode15.Location = New System.Drawing.Point(328, 185)
        Me.TbosNode15.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode15.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode15.Name = "TbosNode15"
        Me.TbosNode15.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode15.TabIndex = 121
        Me.TbosNode15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode15.valrevexDpArrayIndex = 14
        Me.TbosNode15.valrevexDpMax = CType(255, Short)
        Me.TbosNode15.valrevexDpMin = CType(0, Short)
        Me.TbosNode15.valrevexDpName = "TbosNode"
        Me.TbosNode15.valrevexGrpIndex = 2
        '
        'TbosRing15
        '
        Me.TbosRing15.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing15.ForeColor = System.Drawing.Color.Black
        Me.TbosRing15.Location = New System.Drawing.Point(272, 185)
        Me.TbosRing15.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing15.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing15.Name = "TbosRing15"
        Me.TbosRing15.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing15.TabIndex = 120
        Me.TbosRing15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing15.valrevexDpArrayIndex = 14
        Me.TbosRing15.valrevexDpMax = CType(255, Short)
        Me.TbosRing15.valrevexDpMin = CType(0, Short)
        Me.TbosRing15.valrevexDpName = "TbosRing"
        Me.TbosRing15.valrevexGrpIndex = 2
        '
        'TbosNode14
        '
        Me.TbosNode14.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode14.ForeColor = System.Drawing.Color.Black
        Me.TbosNode14.Location = New System.Drawing.Point(328, 162)
        Me.TbosNode14.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode14.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode14.Name = "TbosNode14"
        Me.TbosNode14.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode14.TabIndex = 119
        Me.TbosNode14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode14.valrevexDpArrayIndex = 13
        Me.TbosNode14.valrevexDpMax = CType(255, Short)
        Me.TbosNode14.valrevexDpMin = CType(0, Short)
        Me.TbosNode14.valrevexDpName = "TbosNode"
        Me.TbosNode14.valrevexGrpIndex = 2
        '
        'TbosNode13
        '
        Me.TbosNode13.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode13.ForeColor = System.Drawing.Color.Black
        Me.TbosNode13.Location = New System.Drawing.Point(328, 139)
        Me.TbosNode13.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode13.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode13.Name = "TbosNode13"
        Me.TbosNode13.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode13.TabIndex = 117
        Me.TbosNode13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode13.valrevexDpArrayIndex = 12
        Me.TbosNode13.valrevexDpMax = CType(255, Short)
        Me.TbosNode13.valrevexDpMin = CType(0, Short)
        Me.TbosNode13.valrevexDpName = "TbosNode"
        Me.TbosNode13.valrevexGrpIndex = 2
        '
        'TbosRing14
        '
        Me.TbosRing14.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing14.ForeColor = System.Drawing.Color.Black
        Me.TbosRing14.Location = New System.Drawing.Point(272, 162)
        Me.TbosRing14.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing14.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing14.Name = "TbosRing14"
        Me.TbosRing14.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing14.TabIndex = 118
        Me.TbosRing14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing14.valrevexDpArrayIndex = 13
        Me.TbosRing14.valrevexDpMax = CType(255, Short)
        Me.TbosRing14.valrevexDpMin = CType(0, Short)
        Me.TbosRing14.valrevexDpName = "TbosRing"
        Me.TbosRing14.valrevexGrpIndex = 2
        '
        'TbosRing13
        '
        Me.TbosRing13.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing13.ForeColor = System.Drawing.Color.Black
        Me.TbosRing13.Location = New System.Drawing.Point(272, 139)
        Me.TbosRing13.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing13.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing13.Name = "TbosRing13"
        Me.TbosRing13.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing13.TabIndex = 116
        Me.TbosRing13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing13.valrevexDpArrayIndex = 12
        Me.TbosRing13.valrevexDpMax = CType(255, Short)
        Me.TbosRing13.valrevexDpMin = CType(0, Short)
        Me.TbosRing13.valrevexDpName = "TbosRing"
        Me.TbosRing13.valrevexGrpIndex = 2
        '
        'TbosNode12
        '
        Me.TbosNode12.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode12.ForeColor = System.Drawing.Color.Black
        Me.TbosNode12.Location = New System.Drawing.Point(328, 116)
        Me.TbosNode12.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode12.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode12.Name = "TbosNode12"
        Me.TbosNode12.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode12.TabIndex = 115
        Me.TbosNode12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode12.valrevexDpArrayIndex = 11
        Me.TbosNode12.valrevexDpMax = CType(255, Short)
        Me.TbosNode12.valrevexDpMin = CType(0, Short)
        Me.TbosNode12.valrevexDpName = "TbosNode"
        Me.TbosNode12.valrevexGrpIndex = 2
        '
        'TbosRing12
        '
        Me.TbosRing12.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing12.ForeColor = System.Drawing.Color.Black
        Me.TbosRing12.Location = New System.Drawing.Point(272, 116)
        Me.TbosRing12.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing12.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing12.Name = "TbosRing12"
        Me.TbosRing12.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing12.TabIndex = 114
        Me.TbosRing12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing12.valrevexDpArrayIndex = 11
        Me.TbosRing12.valrevexDpMax = CType(255, Short)
        Me.TbosRing12.valrevexDpMin = CType(0, Short)
        Me.TbosRing12.valrevexDpName = "TbosRing"
        Me.TbosRing12.valrevexGrpIndex = 2
        '
        'TbosNode11
        '
        Me.TbosNode11.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode11.ForeColor = System.Drawing.Color.Black
        Me.TbosNode11.Location = New System.Drawing.Point(328, 93)
        Me.TbosNode11.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode11.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode11.Name = "TbosNode11"
        Me.TbosNode11.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode11.TabIndex = 113
        Me.TbosNode11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode11.valrevexDpArrayIndex = 10
        Me.TbosNode11.valrevexDpMax = CType(255, Short)
        Me.TbosNode11.valrevexDpMin = CType(0, Short)
        Me.TbosNode11.valrevexDpName = "TbosNode"
        Me.TbosNode11.valrevexGrpIndex = 2
        '
        'TbosRing11
        '
        Me.TbosRing11.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing11.ForeColor = System.Drawing.Color.Black
        Me.TbosRing11.Location = New System.Drawing.Point(272, 93)
        Me.TbosRing11.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing11.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing11.Name = "TbosRing11"
        Me.TbosRing11.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing11.TabIndex = 112
        Me.TbosRing11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing11.valrevexDpArrayIndex = 10
        Me.TbosRing11.valrevexDpMax = CType(255, Short)
        Me.TbosRing11.valrevexDpMin = CType(0, Short)
        Me.TbosRing11.valrevexDpName = "TbosRing"
        Me.TbosRing11.valrevexGrpIndex = 2
        '
        'TbosNode10
        '
        Me.TbosNode10.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode10.ForeColor = System.Drawing.Color.Black
        Me.TbosNode10.Location = New System.Drawing.Point(328, 70)
        Me.TbosNode10.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode10.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode10.Name = "TbosNode10"
        Me.TbosNode10.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode10.TabIndex = 111
        Me.TbosNode10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode10.valrevexDpArrayIndex = 9
        Me.TbosNode10.valrevexDpMax = CType(255, Short)
        Me.TbosNode10.valrevexDpMin = CType(0, Short)
        Me.TbosNode10.valrevexDpName = "TbosNode"
        Me.TbosNode10.valrevexGrpIndex = 2
        '
        'TbosRing10
        '
        Me.TbosRing10.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing10.ForeColor = System.Drawing.Color.Black
        Me.TbosRing10.Location = New System.Drawing.Point(272, 70)
        Me.TbosRing10.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing10.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing10.Name = "TbosRing10"
        Me.TbosRing10.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing10.TabIndex = 110
        Me.TbosRing10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing10.valrevexDpArrayIndex = 9
        Me.TbosRing10.valrevexDpMax = CType(255, Short)
        Me.TbosRing10.valrevexDpMin = CType(0, Short)
        Me.TbosRing10.valrevexDpName = "TbosRing"
        Me.TbosRing10.valrevexGrpIndex = 2
        '
        'TbosRing9
        '
        Me.TbosRing9.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing9.ForeColor = System.Drawing.Color.Black
        Me.TbosRing9.Location = New System.Drawing.Point(272, 47)
        Me.TbosRing9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing9.Name = "TbosRing9"
        Me.TbosRing9.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing9.TabIndex = 108
        Me.TbosRing9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing9.valrevexDpArrayIndex = 8
        Me.TbosRing9.valrevexDpMax = CType(255, Short)
        Me.TbosRing9.valrevexDpMin = CType(0, Short)
        Me.TbosRing9.valrevexDpName = "TbosRing"
        Me.TbosRing9.valrevexGrpIndex = 2
        '
        'TbosNode9
        '
        Me.TbosNode9.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode9.ForeColor = System.Drawing.Color.Black
        Me.TbosNode9.Location = New System.Drawing.Point(328, 47)
        Me.TbosNode9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode9.Name = "TbosNode9"
        Me.TbosNode9.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode9.TabIndex = 109
        Me.TbosNode9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode9.valrevexDpArrayIndex = 8
        Me.TbosNode9.valrevexDpMax = CType(255, Short)
        Me.TbosNode9.valrevexDpMin = CType(0, Short)
        Me.TbosNode9.valrevexDpName = "TbosNode"
        Me.TbosNode9.valrevexGrpIndex = 2
        '
        'lblTbosNode2
        '
        Me.lblTbosNode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNode2.Location = New System.Drawing.Point(331, 25)
        Me.lblTbosNode2.Name = "lblTbosNode2"
        Me.lblTbosNode2.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosNode2.TabIndex = 126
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
        Me.lblTbosRing2.TabIndex = 125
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
        Me.lblElement09.TabIndex = 127
        Me.lblElement09.Text = "09"
        Me.lblElement09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement02
        '
        Me.lblElement02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement02.Location = New System.Drawing.Point(36, 70)
        Me.lblElement02.Name = "lblElement02"
        Me.lblElement02.Size = New System.Drawing.Size(35, 21)
        Me.lblElement02.TabIndex = 107
        Me.lblElement02.Text = "02"
        Me.lblElement02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement03
        '
        Me.lblElement03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement03.Location = New System.Drawing.Point(36, 93)
        Me.lblElement03.Name = "lblElement03"
        Me.lblElement03.Size = New System.Drawing.Size(35, 21)
        Me.lblElement03.TabIndex = 106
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
        Me.TbosRing5.TabIndex = 50
        Me.TbosRing5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing5.valrevexDpArrayIndex = 4
        Me.TbosRing5.valrevexDpMax = CType(255, Short)
        Me.TbosRing5.valrevexDpMin = CType(0, Short)
        Me.TbosRing5.valrevexDpName = "TbosRing"
        Me.TbosRing5.valrevexGrpIndex = 2
        '
        'lblElement08
        '
        Me.lblElement08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement08.Location = New System.Drawing.Point(36, 208)
        Me.lblElement08.Name = "lblElement08"
        Me.lblElement08.Size = New System.Drawing.Size(35, 21)
        Me.lblElement08.TabIndex = 101
        Me.lblElement08.Text = "08"
        Me.lblElement08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement01
        '
        Me.lblElement01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement01.Location = New System.Drawing.Point(36, 47)
        Me.lblElement01.Name = "lblElement01"
        Me.lblElement01.Size = New System.Drawing.Size(35, 21)
        Me.lblElement01.TabIndex = 92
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
        Me.TbosRing2.TabIndex = 44
        Me.TbosRing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing2.valrevexDpArrayIndex = 1
        Me.TbosRing2.valrevexDpMax = CType(255, Short)
        Me.TbosRing2.valrevexDpMin = CType(0, Short)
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
        Me.TbosRing6.TabIndex = 52
        Me.TbosRing6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing6.valrevexDpArrayIndex = 5
        Me.TbosRing6.valrevexDpMax = CType(255, Short)
        Me.TbosRing6.valrevexDpMin = CType(0, Short)
        Me.TbosRing6.valrevexDpName = "TbosRing"
        Me.TbosRing6.valrevexGrpIndex = 2
        '
        'lblElement04
        '
        Me.lblElement04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement04.Location = New System.Drawing.Point(36, 116)
        Me.lblElement04.Name = "lblElement04"
        Me.lblElement04.Size = New System.Drawing.Size(35, 21)
        Me.lblElement04.TabIndex = 105
        Me.lblElement04.Text = "04"
        Me.lblElement04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement05
        '
        Me.lblElement05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement05.Location = New System.Drawing.Point(36, 139)
        Me.lblElement05.Name = "lblElement05"
        Me.lblElement05.Size = New System.Drawing.Size(35, 21)
        Me.lblElement05.TabIndex = 104
        Me.lblElement05.Text = "05"
        Me.lblElement05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement2
        '
        Me.lblElement2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement2.Location = New System.Drawing.Point(216, 25)
        Me.lblElement2.Name = "lblElement2"
        Me.lblElement2.Size = New System.Drawing.Size(55, 21)
        Me.lblElement2.TabIndex = 136
        Me.lblElement2.Text = "Element"
        Me.lblElement2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement06
        '
        Me.lblElement06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement06.Location = New System.Drawing.Point(36, 162)
        Me.lblElement06.Name = "lblElement06"
        Me.lblElement06.Size = New System.Drawing.Size(35, 21)
        Me.lblElement06.TabIndex = 103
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
        Me.TbosNode2.TabIndex = 45
        Me.TbosNode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode2.valrevexDpArrayIndex = 1
        Me.TbosNode2.valrevexDpMax = CType(255, Short)
        Me.TbosNode2.valrevexDpMin = CType(0, Short)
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
        Me.TbosNode8.TabIndex = 57
        Me.TbosNode8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode8.valrevexDpArrayIndex = 7
        Me.TbosNode8.valrevexDpMax = CType(255, Short)
        Me.TbosNode8.valrevexDpMin = CType(0, Short)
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
        Me.TbosRing4.TabIndex = 48
        Me.TbosRing4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing4.valrevexDpArrayIndex = 3
        Me.TbosRing4.valrevexDpMax = CType(255, Short)
        Me.TbosRing4.valrevexDpMin = CType(0, Short)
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
        Me.TbosNode5.TabIndex = 51
        Me.TbosNode5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode5.valrevexDpArrayIndex = 4
        Me.TbosNode5.valrevexDpMax = CType(255, Short)
        Me.TbosNode5.valrevexDpMin = CType(0, Short)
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
        Me.TbosNode1.TabIndex = 43
        Me.TbosNode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode1.valrevexDpMax = CType(255, Short)
        Me.TbosNode1.valrevexDpMin = CType(0, Short)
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
        Me.TbosNode4.TabIndex = 49
        Me.TbosNode4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode4.valrevexDpArrayIndex = 3
        Me.TbosNode4.valrevexDpMax = CType(255, Short)
        Me.TbosNode4.valrevexDpMin = CType(0, Short)
        Me.TbosNode4.valrevexDpName = "TbosNode"
        Me.TbosNode4.valrevexGrpIndex = 2
        '
        'lblTbosNode1
        '
        Me.lblTbosNode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNode1.Location = New System.Drawing.Point(137, 25)
        Me.lblTbosNode1.Name = "lblTbosNode1"
        Me.lblTbosNode1.Size = New System.Drawing.Size(55, 21)
        Me.lblTbosNode1.TabIndex = 94
        Me.lblTbosNode1.Text = "Node"
        Me.lblTbosNode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
