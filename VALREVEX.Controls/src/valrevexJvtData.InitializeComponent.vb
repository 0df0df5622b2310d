Partial Public Class valrevexJvtData
    Inherits UserControl
    Implements DatapointCustomControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pnlJvtData = New System.Windows.Forms.Panel
        Me.B3F4R9 = New System.Windows.Forms.Label
        Me.B3F4R8 = New System.Windows.Forms.Label
        Me.B3F4R7 = New System.Windows.Forms.Label
        Me.B3F4R6 = New System.Windows.Forms.Label
        Me.B3F4R5 = New System.Windows.Forms.Label
        Me.B3F4R4 = New System.Windows.Forms.Label
        Me.B3F4R3 = New System.Windows.Forms.Label
        Me.B3F4R2 = New System.Windows.Forms.Label
        Me.B3F4R1 = New System.Windows.Forms.Label
        Me.B3F3R9 = New System.Windows.Forms.Label
        Me.B3F3R8 = New System.Windows.Forms.Label
        Me.B3F3R7 = New System.Windows.Forms.Label
        Me.B3F3R6 = New System.Windows.Forms.Label
        Me.B3F3R5 = New System.Windows.Forms.Label
        Me.B3F3R4 = New System.Windows.Forms.Label
        Me.B3F3R3 = New System.Windows.Forms.Label
        Me.B3F3R2 = New System.Windows.Forms.Label
        Me.B3F3R1 = New System.Windows.Forms.Label
        Me.B3F2R9 = New System.Windows.Forms.Label
        Me.B3F2R8 = New System.Windows.Forms.Label
        Me.B3F2R7 = New System.Windows.Forms.Label
        Me.B3F2R6 = New System.Windows.Forms.Label
        Me.B3F2R5 = New System.Windows.Forms.Label
        Me.B3F2R4 = New System.Windows.Forms.Label
        Me.B3F2R3 = New System.Windows.Forms.Label
        Me.B3F2R2 = New System.Windows.Forms.Label
        Me.B3F2R1 = New System.Windows.Forms.Label
        Me.B3F1R9 = New System.Windows.Forms.Label
        Me.B3F1R8 = New System.Windows.Forms.Label
        Me.B3F1R7 = New System.Windows.Forms.Label
        Me.B3F1R6 = New System.Windows.Forms.Label
        Me.B3F1R5 = New System.Windows.Forms.Label
        Me.B3F1R4 = New System.Windows.Forms.Label
        Me.B3F1R3 = New System.Windows.Forms.Label
        Me.B3F1R2 = New System.Windows.Forms.Label
        Me.B3F1R1 = New System.Windows.Forms.Label
        Me.B2F4R9 = New System.Windows.Forms.Label
        Me.B2F4R8 = New System.Windows.Forms.Label
        Me.B2F4R7 = New System.Windows.Forms.Label
        Me.B2F4R6 = New System.Windows.Forms.Label
        Me.B2F4R5 = New System.Windows.Forms.Label
        Me.B2F4R4 = New System.Windows.Forms.Label
        Me.B2F4R3 = New System.Windows.Forms.Label
        Me.B2F4R2 = New System.Windows.Forms.Label
        Me.B2F4R1 = New System.Windows.Forms.Label
        Me.B2F3R9 = New System.Windows.Forms.Label
        Me.B2F3R8 = New System.Windows.Forms.Label
        Me.B2F3R7 = New System.Windows.Forms.Label
        Me.B2F3R6 = New System.Windows.Forms.Label
        Me.B2F3R5 = New System.Windows.Forms.Label
        Me.B2F3R4 = New System.Windows.Forms.Label
        Me.B2F3R3 = New System.Windows.Forms.Label
        Me.B2F3R2 = New System.Windows.Forms.Label
        Me.B2F3R1 = New System.Windows.Forms.Label
        Me.B2F2R9 = New System.Windows.Forms.Label
        Me.B2F2R8 = New System.Windows.Forms.Label
        Me.B2F2R7 = New System.Windows.Forms.Label
        Me.B2F2R6 = New System.Windows.Forms.Label
        Me.B2F2R5 = New System.Windows.Forms.Label
        Me.B2F2R4 = New System.Windows.Forms.Label
        Me.B2F2R3 = New System.Windows.Forms.Label
        Me.B2F2R2 = New System.Windows.Forms.Label
        Me.lblF3 = New System.Windows.Forms.Label
        Me.lblF2 = New System.Windows.Forms.Label
        Me.lblF1 = New System.Windows.Forms.Label
        Me.lblR9 = New System.Windows.Forms.Label
        Me.lblR8 = New System.Windows.Forms.Label
        Me.lblR7 = New System.Windows.Forms.Label
        Me.lblR6 = New System.Windows.Forms.Label
        Me.lblR5 = New System.Windows.Forms.Label
        Me.lblR4 = New System.Windows.Forms.Label
        Me.lblR3 = New System.Windows.Forms.Label
        Me.lblR2 = New System.Windows.Forms.Label
        Me.lblR1 = New System.Windows.Forms.Label
        Me.lblFrame = New System.Windows.Forms.Label
        Me.lblBlk3 = New System.Windows.Forms.Label
        Me.lblBlk2 = New System.Windows.Forms.Label
        Me.lblBlk1 = New System.Windows.Forms.Label
        Me.B2F1R9 = New System.Windows.Forms.Label
        Me.B1F4R9 = New System.Windows.Forms.Label
        Me.B1F3R9 = New System.Windows.Forms.Label
        Me.B1F2R9 = New System.Windows.Forms.Label
        Me.B1F1R9 = New System.Windows.Forms.Label
        Me.B2F1R8 = New System.Windows.Forms.Label
        Me.B1F4R8 = New System.Windows.Forms.Label
        Me.B1F3R8 = New System.Windows.Forms.Label
        Me.B1F2R8 = New System.Windows.Forms.Label
        Me.B1F1R8 = New System.Windows.Forms.Label
        Me.B2F1R7 = New System.Windows.Forms.Label
        Me.B1F4R7 = New System.Windows.Forms.Label
        Me.B1F3R7 = New System.Windows.Forms.Label
        Me.B1F2R7 = New System.Windows.Forms.Label
        Me.B1F1R7 = New System.Windows.Forms.Label
        Me.B2F1R6 = New System.Windows.Forms.Label
        Me.B1F4R6 = New System.Windows.Forms.Label
        Me.B1F3R6 = New System.Windows.Forms.Label
        Me.B1F2R6 = New System.Windows.Forms.Label
        Me.B1F1R6 = New System.Windows.Forms.Label
        Me.B2F1R5 = New System.Windows.Forms.Label
        Me.B1F4R5 = New System.Windows.Forms.Label
        Me.B1F3R5 = New System.Windows.Forms.Label
        Me.B1F2R5 = New System.Windows.Forms.Label
        Me.B1F1R5 = New System.Windows.Forms.Label
        Me.B2F1R4 = New System.Windows.Forms.Label
        Me.B1F4R4 = New System.Windows.Forms.Label
        Me.B1F3R4 = New System.Windows.Forms.Label
        Me.B1F2R4 = New System.Windows.Forms.Label
        Me.B1F1R4 = New System.Windows.Forms.Label
        Me.B2F1R3 = New System.Windows.Forms.Label
        Me.B1F4R3 = New System.Windows.Forms.Label
        Me.B1F3R3 = New System.Windows.Forms.Label
        Me.B1F2R3 = New System.Windows.Forms.Label
        Me.B1F1R3 = New System.Windows.Forms.Label
        Me.B2F1R2 = New System.Windows.Forms.Label
        Me.B1F4R2 = New System.Windows.Forms.Label
        Me.B1F3R2 = New System.Windows.Forms.Label
        Me.B1F2R2 = New System.Windows.Forms.Label
        Me.B1F1R2 = New System.Windows.Forms.Label
        Me.B2F1R1 = New System.Windows.Forms.Label
        Me.B1F4R1 = New System.Windows.Forms.Label
        Me.B1F3R1 = New System.Windows.Forms.Label
        Me.B1F2R1 = New System.Windows.Forms.Label
        Me.B1F1R1 = New System.Windows.Forms.Label
        Me.B2F2R1 = New System.Windows.Forms.Label
        Me.pnlJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlJvtData
        '
        Me.pnlJvtData.Controls.AddRange(New System.Windows.Forms.Control() {Me.B3F4R9, Me.B3F4R8, Me.B3F4R7, Me.B3F4R6, Me.B3F4R5, Me.B3F4R4, Me.B3F4R3, Me.B3F4R2, Me.B3F4R1, Me.B3F3R9, Me.B3F3R8, Me.B3F3R7, Me.B3F3R6, Me.B3F3R5, Me.B3F3R4, Me.B3F3R3, Me.B3F3R2, Me.B3F3R1, Me.B3F2R9, Me.B3F2R8, Me.B3F2R7, Me.B3F2R6, Me.B3F2R5, Me.B3F2R4, Me.B3F2R3, Me.B3F2R2, Me.B3F2R1, Me.B3F1R9, Me.B3F1R8, Me.B3F1R7, Me.B3F1R6, Me.B3F1R5, Me.B3F1R4, Me.B3F1R3, Me.B3F1R2, Me.B3F1R1, Me.B2F4R9, Me.B2F4R8, Me.B2F4R7, Me.B2F4R6, Me.B2F4R5, Me.B2F4R4, Me.B2F4R3, Me.B2F4R2, Me.B2F4R1, Me.B2F3R9, Me.B2F3R8, Me.B2F3R7, Me.B2F3R6, Me.B2F3R5, Me.B2F3R4, Me.B2F3R3, Me.B2F3R2, Me.B2F3R1, Me.B2F2R9, Me.B2F2R8, Me.B2F2R7, Me.B2F2R6, Me.B2F2R5, Me.B2F2R4, Me.B2F2R3, Me.B2F2R2, Me.lblF3, Me.lblF2, Me.lblF1, Me.lblR9, Me.lblR8, Me.lblR7, Me.lblR6, Me.lblR5, Me.lblR4, Me.lblR3, Me.lblR2, Me.lblR1, Me.lblFrame, Me.lblBlk3, Me.lblBlk2, Me.lblBlk1, Me.B2F1R9, Me.B1F4R9, Me.B1F3R9, Me.B1F2R9, Me.B1F1R9, Me.B2F1R8, Me.B1F4R8, Me.B1F3R8, Me.B1F2R8, Me.B1F1R8, Me.B2F1R7, Me.B1F4R7, Me.B1F3R7, Me.B1F2R7, Me.B1F1R7, Me.B2F1R6, Me.B1F4R6, Me.B1F3R6, Me.B1F2R6, Me.B1F1R6, Me.B2F1R5, Me.B1F4R5, Me.B1F3R5, Me.B1F2R5, Me.B1F1R5, Me.B2F1R4, Me.B1F4R4, Me.B1F3R4, Me.B1F2R4, Me.B1F1R4, Me.B2F1R3, Me.B1F4R3, Me.B1F3R3, Me.B1F2R3, Me.B1F1R3, Me.B2F1R2, Me.B1F4R2, Me.B1F3R2, Me.B1F2R2, Me.B1F1R2, Me.B2F1R1, Me.B1F4R1, Me.B1F3R1, Me.B1F2R1, Me.B1F1R1, Me.B2F2R1})
        Me.pnlJvtData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJvtData.Name = "pnlJvtData"
        Me.pnlJvtData.Size = New System.Drawing.Size(372, 212)
        Me.pnlJvtData.TabIndex = 0
        '
        'B3F4R9
        '
        Me.B3F4R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R9.Location = New System.Drawing.Point(339, 188)
        Me.B3F4R9.Name = "B3F4R9"
        Me.B3F4R9.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R9.TabIndex = 108
        Me.B3F4R9.Tag = "35"
        Me.B3F4R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R8
        '
        Me.B3F4R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R8.Location = New System.Drawing.Point(339, 171)
        Me.B3F4R8.Name = "B3F4R8"
        Me.B3F4R8.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R8.TabIndex = 96
        Me.B3F4R8.Tag = "29"
        Me.B3F4R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R7
        '
        Me.B3F4R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R7.Location = New System.Drawing.Point(339, 154)
        Me.B3F4R7.Name = "B3F4R7"
        Me.B3F4R7.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R7.TabIndex = 84
        Me.B3F4R7.Tag = "23"
        Me.B3F4R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R6
        '
        Me.B3F4R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R6.Location = New System.Drawing.Point(339, 137)
        Me.B3F4R6.Name = "B3F4R6"
        Me.B3F4R6.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R6.TabIndex = 72
        Me.B3F4R6.Tag = "17"
        Me.B3F4R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R5
        '
        Me.B3F4R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R5.Location = New System.Drawing.Point(339, 120)
        Me.B3F4R5.Name = "B3F4R5"
        Me.B3F4R5.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R5.TabIndex = 60
        Me.B3F4R5.Tag = "35"
        Me.B3F4R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R4
        '
        Me.B3F4R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R4.Location = New System.Drawing.Point(339, 103)
        Me.B3F4R4.Name = "B3F4R4"
        Me.B3F4R4.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R4.TabIndex = 48
        Me.B3F4R4.Tag = "29"
        Me.B3F4R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R3
        '
        Me.B3F4R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R3.Location = New System.Drawing.Point(339, 86)
        Me.B3F4R3.Name = "B3F4R3"
        Me.B3F4R3.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R3.TabIndex = 36
        Me.B3F4R3.Tag = "23"
        Me.B3F4R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R2
        '
        Me.B3F4R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R2.Location = New System.Drawing.Point(339, 69)
        Me.B3F4R2.Name = "B3F4R2"
        Me.B3F4R2.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R2.TabIndex = 24
        Me.B3F4R2.Tag = "17"
        Me.B3F4R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F4R1
        '
        Me.B3F4R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F4R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F4R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F4R1.Location = New System.Drawing.Point(339, 52)
        Me.B3F4R1.Name = "B3F4R1"
        Me.B3F4R1.Size = New System.Drawing.Size(24, 18)
        Me.B3F4R1.TabIndex = 12
        Me.B3F4R1.Tag = "11"
        Me.B3F4R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R9
        '
        Me.B3F3R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R9.Location = New System.Drawing.Point(316, 188)
        Me.B3F3R9.Name = "B3F3R9"
        Me.B3F3R9.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R9.TabIndex = 107
        Me.B3F3R9.Tag = "35"
        Me.B3F3R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R8
        '
        Me.B3F3R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R8.Location = New System.Drawing.Point(316, 171)
        Me.B3F3R8.Name = "B3F3R8"
        Me.B3F3R8.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R8.TabIndex = 95
        Me.B3F3R8.Tag = "29"
        Me.B3F3R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R7
        '
        Me.B3F3R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R7.Location = New System.Drawing.Point(316, 154)
        Me.B3F3R7.Name = "B3F3R7"
        Me.B3F3R7.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R7.TabIndex = 83
        Me.B3F3R7.Tag = "23"
        Me.B3F3R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R6
        '
        Me.B3F3R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R6.Location = New System.Drawing.Point(316, 137)
        Me.B3F3R6.Name = "B3F3R6"
        Me.B3F3R6.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R6.TabIndex = 71
        Me.B3F3R6.Tag = "17"
        Me.B3F3R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R5
        '
        Me.B3F3R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R5.Location = New System.Drawing.Point(316, 120)
        Me.B3F3R5.Name = "B3F3R5"
        Me.B3F3R5.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R5.TabIndex = 59
        Me.B3F3R5.Tag = "35"
        Me.B3F3R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R4
        '
        Me.B3F3R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R4.Location = New System.Drawing.Point(316, 103)
        Me.B3F3R4.Name = "B3F3R4"
        Me.B3F3R4.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R4.TabIndex = 47
        Me.B3F3R4.Tag = "29"
        Me.B3F3R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R3
        '
        Me.B3F3R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R3.Location = New System.Drawing.Point(316, 86)
        Me.B3F3R3.Name = "B3F3R3"
        Me.B3F3R3.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R3.TabIndex = 35
        Me.B3F3R3.Tag = "23"
        Me.B3F3R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R2
        '
        Me.B3F3R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R2.Location = New System.Drawing.Point(316, 69)
        Me.B3F3R2.Name = "B3F3R2"
        Me.B3F3R2.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R2.TabIndex = 23
        Me.B3F3R2.Tag = "17"
        Me.B3F3R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F3R1
        '
        Me.B3F3R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F3R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F3R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F3R1.Location = New System.Drawing.Point(316, 52)
        Me.B3F3R1.Name = "B3F3R1"
        Me.B3F3R1.Size = New System.Drawing.Size(24, 18)
        Me.B3F3R1.TabIndex = 11
        Me.B3F3R1.Tag = "11"
        Me.B3F3R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R9
        '
        Me.B3F2R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R9.Location = New System.Drawing.Point(293, 188)
        Me.B3F2R9.Name = "B3F2R9"
        Me.B3F2R9.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R9.TabIndex = 106
        Me.B3F2R9.Tag = "35"
        Me.B3F2R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R8
        '
        Me.B3F2R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R8.Location = New System.Drawing.Point(293, 171)
        Me.B3F2R8.Name = "B3F2R8"
        Me.B3F2R8.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R8.TabIndex = 94
        Me.B3F2R8.Tag = "29"
        Me.B3F2R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R7
        '
        Me.B3F2R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R7.Location = New System.Drawing.Point(293, 154)
        Me.B3F2R7.Name = "B3F2R7"
        Me.B3F2R7.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R7.TabIndex = 82
        Me.B3F2R7.Tag = "23"
        Me.B3F2R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R6
        '
        Me.B3F2R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R6.Location = New System.Drawing.Point(293, 137)
        Me.B3F2R6.Name = "B3F2R6"
        Me.B3F2R6.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R6.TabIndex = 70
        Me.B3F2R6.Tag = "17"
        Me.B3F2R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R5
        '
        Me.B3F2R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R5.Location = New System.Drawing.Point(293, 120)
        Me.B3F2R5.Name = "B3F2R5"
        Me.B3F2R5.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R5.TabIndex = 58
        Me.B3F2R5.Tag = "35"
        Me.B3F2R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R4
        '
        Me.B3F2R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R4.Location = New System.Drawing.Point(293, 103)
        Me.B3F2R4.Name = "B3F2R4"
        Me.B3F2R4.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R4.TabIndex = 46
        Me.B3F2R4.Tag = "29"
        Me.B3F2R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R3
        '
        Me.B3F2R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R3.Location = New System.Drawing.Point(293, 86)
        Me.B3F2R3.Name = "B3F2R3"
        Me.B3F2R3.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R3.TabIndex = 34
        Me.B3F2R3.Tag = "23"
        Me.B3F2R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R2
        '
        Me.B3F2R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R2.Location = New System.Drawing.Point(293, 69)
        Me.B3F2R2.Name = "B3F2R2"
        Me.B3F2R2.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R2.TabIndex = 22
        Me.B3F2R2.Tag = "17"
        Me.B3F2R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F2R1
        '
        Me.B3F2R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F2R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F2R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F2R1.Location = New System.Drawing.Point(293, 52)
        Me.B3F2R1.Name = "B3F2R1"
        Me.B3F2R1.Size = New System.Drawing.Size(24, 18)
        Me.B3F2R1.TabIndex = 10
        Me.B3F2R1.Tag = "11"
        Me.B3F2R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R9
        '
        Me.B3F1R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R9.Location = New System.Drawing.Point(270, 188)
        Me.B3F1R9.Name = "B3F1R9"
        Me.B3F1R9.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R9.TabIndex = 105
        Me.B3F1R9.Tag = "35"
        Me.B3F1R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R8
        '
        Me.B3F1R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R8.Location = New System.Drawing.Point(270, 171)
        Me.B3F1R8.Name = "B3F1R8"
        Me.B3F1R8.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R8.TabIndex = 93
        Me.B3F1R8.Tag = "29"
        Me.B3F1R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R7
        '
        Me.B3F1R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R7.Location = New System.Drawing.Point(270, 154)
        Me.B3F1R7.Name = "B3F1R7"
        Me.B3F1R7.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R7.TabIndex = 81
        Me.B3F1R7.Tag = "23"
        Me.B3F1R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R6
        '
        Me.B3F1R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R6.Location = New System.Drawing.Point(270, 137)
        Me.B3F1R6.Name = "B3F1R6"
        Me.B3F1R6.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R6.TabIndex = 69
        Me.B3F1R6.Tag = "17"
        Me.B3F1R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R5
        '
        Me.B3F1R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R5.Location = New System.Drawing.Point(270, 120)
        Me.B3F1R5.Name = "B3F1R5"
        Me.B3F1R5.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R5.TabIndex = 57
        Me.B3F1R5.Tag = "35"
        Me.B3F1R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R4
        '
        Me.B3F1R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R4.Location = New System.Drawing.Point(270, 103)
        Me.B3F1R4.Name = "B3F1R4"
        Me.B3F1R4.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R4.TabIndex = 45
        Me.B3F1R4.Tag = "29"
        Me.B3F1R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R3
        '
        Me.B3F1R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R3.Location = New System.Drawing.Point(270, 86)
        Me.B3F1R3.Name = "B3F1R3"
        Me.B3F1R3.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R3.TabIndex = 33
        Me.B3F1R3.Tag = "23"
        Me.B3F1R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R2
        '
        Me.B3F1R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R2.Location = New System.Drawing.Point(270, 69)
        Me.B3F1R2.Name = "B3F1R2"
        Me.B3F1R2.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R2.TabIndex = 21
        Me.B3F1R2.Tag = "17"
        Me.B3F1R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3F1R1
        '
        Me.B3F1R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B3F1R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3F1R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3F1R1.Location = New System.Drawing.Point(270, 52)
        Me.B3F1R1.Name = "B3F1R1"
        Me.B3F1R1.Size = New System.Drawing.Size(24, 18)
        Me.B3F1R1.TabIndex = 9
        Me.B3F1R1.Tag = "11"
        Me.B3F1R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R9
        '
        Me.B2F4R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R9.Location = New System.Drawing.Point(239, 188)
        Me.B2F4R9.Name = "B2F4R9"
        Me.B2F4R9.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R9.TabIndex = 104
        Me.B2F4R9.Tag = "35"
        Me.B2F4R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R8
        '
        Me.B2F4R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R8.Location = New System.Drawing.Point(239, 171)
        Me.B2F4R8.Name = "B2F4R8"
        Me.B2F4R8.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R8.TabIndex = 92
        Me.B2F4R8.Tag = "29"
        Me.B2F4R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R7
        '
        Me.B2F4R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R7.Location = New System.Drawing.Point(239, 154)
        Me.B2F4R7.Name = "B2F4R7"
        Me.B2F4R7.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R7.TabIndex = 80
        Me.B2F4R7.Tag = "23"
        Me.B2F4R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R6
        '
        Me.B2F4R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R6.Location = New System.Drawing.Point(239, 137)
        Me.B2F4R6.Name = "B2F4R6"
        Me.B2F4R6.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R6.TabIndex = 68
        Me.B2F4R6.Tag = "17"
        Me.B2F4R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R5
        '
        Me.B2F4R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R5.Location = New System.Drawing.Point(239, 120)
        Me.B2F4R5.Name = "B2F4R5"
        Me.B2F4R5.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R5.TabIndex = 56
        Me.B2F4R5.Tag = "35"
        Me.B2F4R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R4
        '
        Me.B2F4R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R4.Location = New System.Drawing.Point(239, 103)
        Me.B2F4R4.Name = "B2F4R4"
        Me.B2F4R4.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R4.TabIndex = 44
        Me.B2F4R4.Tag = "29"
        Me.B2F4R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R3
        '
        Me.B2F4R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R3.Location = New System.Drawing.Point(239, 86)
        Me.B2F4R3.Name = "B2F4R3"
        Me.B2F4R3.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R3.TabIndex = 32
        Me.B2F4R3.Tag = "23"
        Me.B2F4R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R2
        '
        Me.B2F4R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R2.Location = New System.Drawing.Point(239, 69)
        Me.B2F4R2.Name = "B2F4R2"
        Me.B2F4R2.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R2.TabIndex = 20
        Me.B2F4R2.Tag = "17"
        Me.B2F4R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F4R1
        '
        Me.B2F4R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F4R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F4R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F4R1.Location = New System.Drawing.Point(239, 52)
        Me.B2F4R1.Name = "B2F4R1"
        Me.B2F4R1.Size = New System.Drawing.Size(24, 18)
        Me.B2F4R1.TabIndex = 8
        Me.B2F4R1.Tag = "11"
        Me.B2F4R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R9
        '
        Me.B2F3R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R9.Location = New System.Drawing.Point(216, 188)
        Me.B2F3R9.Name = "B2F3R9"
        Me.B2F3R9.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R9.TabIndex = 103
        Me.B2F3R9.Tag = "35"
        Me.B2F3R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R8
        '
        Me.B2F3R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R8.Location = New System.Drawing.Point(216, 171)
        Me.B2F3R8.Name = "B2F3R8"
        Me.B2F3R8.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R8.TabIndex = 91
        Me.B2F3R8.Tag = "29"
        Me.B2F3R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R7
        '
        Me.B2F3R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R7.Location = New System.Drawing.Point(216, 154)
        Me.B2F3R7.Name = "B2F3R7"
        Me.B2F3R7.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R7.TabIndex = 79
        Me.B2F3R7.Tag = "23"
        Me.B2F3R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R6
        '
        Me.B2F3R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R6.Location = New System.Drawing.Point(216, 137)
        Me.B2F3R6.Name = "B2F3R6"
        Me.B2F3R6.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R6.TabIndex = 67
        Me.B2F3R6.Tag = "17"
        Me.B2F3R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R5
        '
        Me.B2F3R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R5.Location = New System.Drawing.Point(216, 120)
        Me.B2F3R5.Name = "B2F3R5"
        Me.B2F3R5.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R5.TabIndex = 55
        Me.B2F3R5.Tag = "35"
        Me.B2F3R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R4
        '
        Me.B2F3R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R4.Location = New System.Drawing.Point(216, 103)
        Me.B2F3R4.Name = "B2F3R4"
        Me.B2F3R4.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R4.TabIndex = 43
        Me.B2F3R4.Tag = "29"
        Me.B2F3R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R3
        '
        Me.B2F3R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R3.Location = New System.Drawing.Point(216, 86)
        Me.B2F3R3.Name = "B2F3R3"
        Me.B2F3R3.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R3.TabIndex = 31
        Me.B2F3R3.Tag = "23"
        Me.B2F3R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R2
        '
        Me.B2F3R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R2.Location = New System.Drawing.Point(216, 69)
        Me.B2F3R2.Name = "B2F3R2"
        Me.B2F3R2.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R2.TabIndex = 19
        Me.B2F3R2.Tag = "17"
        Me.B2F3R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F3R1
        '
        Me.B2F3R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F3R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F3R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F3R1.Location = New System.Drawing.Point(216, 52)
        Me.B2F3R1.Name = "B2F3R1"
        Me.B2F3R1.Size = New System.Drawing.Size(24, 18)
        Me.B2F3R1.TabIndex = 7
        Me.B2F3R1.Tag = "11"
        Me.B2F3R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R9
        '
        Me.B2F2R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R9.Location = New System.Drawing.Point(193, 188)
        Me.B2F2R9.Name = "B2F2R9"
        Me.B2F2R9.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R9.TabIndex = 102
        Me.B2F2R9.Tag = "35"
        Me.B2F2R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R8
        '
        Me.B2F2R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R8.Location = New System.Drawing.Point(193, 171)
        Me.B2F2R8.Name = "B2F2R8"
        Me.B2F2R8.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R8.TabIndex = 90
        Me.B2F2R8.Tag = "29"
        Me.B2F2R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R7
        '
        Me.B2F2R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R7.Location = New System.Drawing.Point(193, 154)
        Me.B2F2R7.Name = "B2F2R7"
        Me.B2F2R7.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R7.TabIndex = 78
        Me.B2F2R7.Tag = "23"
        Me.B2F2R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R6
        '
        Me.B2F2R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R6.Location = New System.Drawing.Point(193, 137)
        Me.B2F2R6.Name = "B2F2R6"
        Me.B2F2R6.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R6.TabIndex = 66
        Me.B2F2R6.Tag = "17"
        Me.B2F2R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R5
        '
        Me.B2F2R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R5.Location = New System.Drawing.Point(193, 120)
        Me.B2F2R5.Name = "B2F2R5"
        Me.B2F2R5.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R5.TabIndex = 54
        Me.B2F2R5.Tag = "35"
        Me.B2F2R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R4
        '
        Me.B2F2R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R4.Location = New System.Drawing.Point(193, 103)
        Me.B2F2R4.Name = "B2F2R4"
        Me.B2F2R4.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R4.TabIndex = 42
        Me.B2F2R4.Tag = "23"
        Me.B2F2R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R3
        '
        Me.B2F2R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R3.Location = New System.Drawing.Point(193, 86)
        Me.B2F2R3.Name = "B2F2R3"
        Me.B2F2R3.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R3.TabIndex = 30
        Me.B2F2R3.Tag = "17"
        Me.B2F2R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R2
        '
        Me.B2F2R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R2.Location = New System.Drawing.Point(193, 69)
        Me.B2F2R2.Name = "B2F2R2"
        Me.B2F2R2.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R2.TabIndex = 18
        Me.B2F2R2.Tag = "11"
        Me.B2F2R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF3
        '
        Me.lblF3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblF3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblF3.Location = New System.Drawing.Point(270, 32)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(96, 16)
        Me.lblF3.TabIndex = 114
        Me.lblF3.Text = "  1      2     3      4"
        Me.lblF3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblF2
        '
        Me.lblF2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblF2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblF2.Location = New System.Drawing.Point(170, 32)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(96, 16)
        Me.lblF2.TabIndex = 113
        Me.lblF2.Text = "  1      2     3      4"
        Me.lblF2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblF1
        '
        Me.lblF1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblF1.Location = New System.Drawing.Point(70, 32)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(96, 16)
        Me.lblF1.TabIndex = 112
        Me.lblF1.Text = "  1      2     3      4"
        Me.lblF1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR9
        '
        Me.lblR9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR9.Location = New System.Drawing.Point(8, 188)
        Me.lblR9.Name = "lblR9"
        Me.lblR9.Size = New System.Drawing.Size(44, 18)
        Me.lblR9.TabIndex = 124
        Me.lblR9.Text = "Row 9"
        Me.lblR9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR8
        '
        Me.lblR8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR8.Location = New System.Drawing.Point(8, 171)
        Me.lblR8.Name = "lblR8"
        Me.lblR8.Size = New System.Drawing.Size(44, 18)
        Me.lblR8.TabIndex = 123
        Me.lblR8.Text = "Row 8"
        Me.lblR8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR7
        '
        Me.lblR7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR7.Location = New System.Drawing.Point(8, 154)
        Me.lblR7.Name = "lblR7"
        Me.lblR7.Size = New System.Drawing.Size(44, 18)
        Me.lblR7.TabIndex = 122
        Me.lblR7.Text = "Row 7"
        Me.lblR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR6
        '
        Me.lblR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR6.Location = New System.Drawing.Point(8, 137)
        Me.lblR6.Name = "lblR6"
        Me.lblR6.Size = New System.Drawing.Size(44, 18)
        Me.lblR6.TabIndex = 121
        Me.lblR6.Text = "Row 6"
        Me.lblR6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR5
        '
        Me.lblR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR5.Location = New System.Drawing.Point(8, 120)
        Me.lblR5.Name = "lblR5"
        Me.lblR5.Size = New System.Drawing.Size(44, 18)
        Me.lblR5.TabIndex = 120
        Me.lblR5.Text = "Row 5"
        Me.lblR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR4
        '
        Me.lblR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR4.Location = New System.Drawing.Point(8, 103)
        Me.lblR4.Name = "lblR4"
        Me.lblR4.Size = New System.Drawing.Size(44, 18)
        Me.lblR4.TabIndex = 119
        Me.lblR4.Text = "Row 4"
        Me.lblR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR3
        '
        Me.lblR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR3.Location = New System.Drawing.Point(8, 86)
        Me.lblR3.Name = "lblR3"
        Me.lblR3.Size = New System.Drawing.Size(44, 18)
        Me.lblR3.TabIndex = 118
        Me.lblR3.Text = "Row 3"
        Me.lblR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR2
        '
        Me.lblR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR2.Location = New System.Drawing.Point(8, 69)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(44, 18)
        Me.lblR2.TabIndex = 117
        Me.lblR2.Text = "Row 2"
        Me.lblR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR1
        '
        Me.lblR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblR1.Location = New System.Drawing.Point(8, 52)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.Size = New System.Drawing.Size(44, 18)
        Me.lblR1.TabIndex = 116
        Me.lblR1.Text = "Row 1"
        Me.lblR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFrame
        '
        Me.lblFrame.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrame.Location = New System.Drawing.Point(8, 32)
        Me.lblFrame.Name = "lblFrame"
        Me.lblFrame.Size = New System.Drawing.Size(58, 16)
        Me.lblFrame.TabIndex = 115
        Me.lblFrame.Text = "Frame ->"
        Me.lblFrame.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBlk3
        '
        Me.lblBlk3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBlk3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBlk3.Location = New System.Drawing.Point(270, 12)
        Me.lblBlk3.Name = "lblBlk3"
        Me.lblBlk3.Size = New System.Drawing.Size(92, 16)
        Me.lblBlk3.TabIndex = 111
        Me.lblBlk3.Text = "Block #3"
        Me.lblBlk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBlk2
        '
        Me.lblBlk2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBlk2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBlk2.Location = New System.Drawing.Point(170, 12)
        Me.lblBlk2.Name = "lblBlk2"
        Me.lblBlk2.Size = New System.Drawing.Size(92, 16)
        Me.lblBlk2.TabIndex = 110
        Me.lblBlk2.Text = "Block #2"
        Me.lblBlk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBlk1
        '
        Me.lblBlk1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBlk1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBlk1.Location = New System.Drawing.Point(70, 12)
        Me.lblBlk1.Name = "lblBlk1"
        Me.lblBlk1.Size = New System.Drawing.Size(92, 16)
        Me.lblBlk1.TabIndex = 109
        Me.lblBlk1.Text = "Block #1"
        Me.lblBlk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R9
        '
        Me.B2F1R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R9.Location = New System.Drawing.Point(170, 188)
        Me.B2F1R9.Name = "B2F1R9"
        Me.B2F1R9.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R9.TabIndex = 101
        Me.B2F1R9.Tag = "35"
        Me.B2F1R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R9
        '
        Me.B1F4R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R9.Location = New System.Drawing.Point(139, 188)
        Me.B1F4R9.Name = "B1F4R9"
        Me.B1F4R9.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R9.TabIndex = 100
        Me.B1F4R9.Tag = "34"
        Me.B1F4R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R9
        '
        Me.B1F3R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R9.Location = New System.Drawing.Point(116, 188)
        Me.B1F3R9.Name = "B1F3R9"
        Me.B1F3R9.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R9.TabIndex = 99
        Me.B1F3R9.Tag = "33"
        Me.B1F3R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R9
        '
        Me.B1F2R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R9.Location = New System.Drawing.Point(93, 188)
        Me.B1F2R9.Name = "B1F2R9"
        Me.B1F2R9.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R9.TabIndex = 98
        Me.B1F2R9.Tag = "32"
        Me.B1F2R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R9
        '
        Me.B1F1R9.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R9.Location = New System.Drawing.Point(70, 188)
        Me.B1F1R9.Name = "B1F1R9"
        Me.B1F1R9.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R9.TabIndex = 97
        Me.B1F1R9.Tag = "31"
        Me.B1F1R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R8
        '
        Me.B2F1R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R8.Location = New System.Drawing.Point(170, 171)
        Me.B2F1R8.Name = "B2F1R8"
        Me.B2F1R8.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R8.TabIndex = 89
        Me.B2F1R8.Tag = "29"
        Me.B2F1R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R8
        '
        Me.B1F4R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R8.Location = New System.Drawing.Point(139, 171)
        Me.B1F4R8.Name = "B1F4R8"
        Me.B1F4R8.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R8.TabIndex = 88
        Me.B1F4R8.Tag = "28"
        Me.B1F4R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R8
        '
        Me.B1F3R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R8.Location = New System.Drawing.Point(116, 171)
        Me.B1F3R8.Name = "B1F3R8"
        Me.B1F3R8.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R8.TabIndex = 87
        Me.B1F3R8.Tag = "27"
        Me.B1F3R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R8
        '
        Me.B1F2R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R8.Location = New System.Drawing.Point(93, 171)
        Me.B1F2R8.Name = "B1F2R8"
        Me.B1F2R8.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R8.TabIndex = 86
        Me.B1F2R8.Tag = "26"
        Me.B1F2R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R8
        '
        Me.B1F1R8.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R8.Location = New System.Drawing.Point(70, 171)
        Me.B1F1R8.Name = "B1F1R8"
        Me.B1F1R8.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R8.TabIndex = 85
        Me.B1F1R8.Tag = "25"
        Me.B1F1R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R7
        '
        Me.B2F1R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R7.Location = New System.Drawing.Point(170, 154)
        Me.B2F1R7.Name = "B2F1R7"
        Me.B2F1R7.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R7.TabIndex = 77
        Me.B2F1R7.Tag = "23"
        Me.B2F1R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R7
        '
        Me.B1F4R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R7.Location = New System.Drawing.Point(139, 154)
        Me.B1F4R7.Name = "B1F4R7"
        Me.B1F4R7.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R7.TabIndex = 76
        Me.B1F4R7.Tag = "22"
        Me.B1F4R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R7
        '
        Me.B1F3R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R7.Location = New System.Drawing.Point(116, 154)
        Me.B1F3R7.Name = "B1F3R7"
        Me.B1F3R7.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R7.TabIndex = 75
        Me.B1F3R7.Tag = "21"
        Me.B1F3R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R7
        '
        Me.B1F2R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R7.Location = New System.Drawing.Point(93, 154)
        Me.B1F2R7.Name = "B1F2R7"
        Me.B1F2R7.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R7.TabIndex = 74
        Me.B1F2R7.Tag = "20"
        Me.B1F2R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R7
        '
        Me.B1F1R7.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R7.Location = New System.Drawing.Point(70, 154)
        Me.B1F1R7.Name = "B1F1R7"
        Me.B1F1R7.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R7.TabIndex = 73
        Me.B1F1R7.Tag = "19"
        Me.B1F1R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R6
        '
        Me.B2F1R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R6.Location = New System.Drawing.Point(170, 137)
        Me.B2F1R6.Name = "B2F1R6"
        Me.B2F1R6.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R6.TabIndex = 65
        Me.B2F1R6.Tag = "17"
        Me.B2F1R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R6
        '
        Me.B1F4R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R6.Location = New System.Drawing.Point(139, 137)
        Me.B1F4R6.Name = "B1F4R6"
        Me.B1F4R6.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R6.TabIndex = 64
        Me.B1F4R6.Tag = "16"
        Me.B1F4R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R6
        '
        Me.B1F3R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R6.Location = New System.Drawing.Point(116, 137)
        Me.B1F3R6.Name = "B1F3R6"
        Me.B1F3R6.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R6.TabIndex = 63
        Me.B1F3R6.Tag = "15"
        Me.B1F3R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R6
        '
        Me.B1F2R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R6.Location = New System.Drawing.Point(93, 137)
        Me.B1F2R6.Name = "B1F2R6"
        Me.B1F2R6.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R6.TabIndex = 62
        Me.B1F2R6.Tag = "14"
        Me.B1F2R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R6
        '
        Me.B1F1R6.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R6.Location = New System.Drawing.Point(70, 137)
        Me.B1F1R6.Name = "B1F1R6"
        Me.B1F1R6.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R6.TabIndex = 61
        Me.B1F1R6.Tag = "13"
        Me.B1F1R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R5
        '
        Me.B2F1R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R5.Location = New System.Drawing.Point(170, 120)
        Me.B2F1R5.Name = "B2F1R5"
        Me.B2F1R5.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R5.TabIndex = 53
        Me.B2F1R5.Tag = "35"
        Me.B2F1R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R5
        '
        Me.B1F4R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R5.Location = New System.Drawing.Point(139, 120)
        Me.B1F4R5.Name = "B1F4R5"
        Me.B1F4R5.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R5.TabIndex = 52
        Me.B1F4R5.Tag = "34"
        Me.B1F4R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R5
        '
        Me.B1F3R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R5.Location = New System.Drawing.Point(116, 120)
        Me.B1F3R5.Name = "B1F3R5"
        Me.B1F3R5.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R5.TabIndex = 51
        Me.B1F3R5.Tag = "33"
        Me.B1F3R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R5
        '
        Me.B1F2R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R5.Location = New System.Drawing.Point(93, 120)
        Me.B1F2R5.Name = "B1F2R5"
        Me.B1F2R5.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R5.TabIndex = 50
        Me.B1F2R5.Tag = "32"
        Me.B1F2R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R5
        '
        Me.B1F1R5.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R5.Location = New System.Drawing.Point(70, 120)
        Me.B1F1R5.Name = "B1F1R5"
        Me.B1F1R5.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R5.TabIndex = 49
        Me.B1F1R5.Tag = "31"
        Me.B1F1R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R4
        '
        Me.B2F1R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R4.Location = New System.Drawing.Point(170, 103)
        Me.B2F1R4.Name = "B2F1R4"
        Me.B2F1R4.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R4.TabIndex = 41
        Me.B2F1R4.Tag = "29"
        Me.B2F1R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R4
        '
        Me.B1F4R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R4.Location = New System.Drawing.Point(139, 103)
        Me.B1F4R4.Name = "B1F4R4"
        Me.B1F4R4.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R4.TabIndex = 40
        Me.B1F4R4.Tag = "28"
        Me.B1F4R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R4
        '
        Me.B1F3R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R4.Location = New System.Drawing.Point(116, 103)
        Me.B1F3R4.Name = "B1F3R4"
        Me.B1F3R4.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R4.TabIndex = 39
        Me.B1F3R4.Tag = "27"
        Me.B1F3R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R4
        '
        Me.B1F2R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R4.Location = New System.Drawing.Point(93, 103)
        Me.B1F2R4.Name = "B1F2R4"
        Me.B1F2R4.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R4.TabIndex = 38
        Me.B1F2R4.Tag = "26"
        Me.B1F2R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R4
        '
        Me.B1F1R4.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R4.Location = New System.Drawing.Point(70, 103)
        Me.B1F1R4.Name = "B1F1R4"
        Me.B1F1R4.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R4.TabIndex = 37
        Me.B1F1R4.Tag = "25"
        Me.B1F1R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R3
        '
        Me.B2F1R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R3.Location = New System.Drawing.Point(170, 86)
        Me.B2F1R3.Name = "B2F1R3"
        Me.B2F1R3.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R3.TabIndex = 29
        Me.B2F1R3.Tag = "23"
        Me.B2F1R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R3
        '
        Me.B1F4R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R3.Location = New System.Drawing.Point(139, 86)
        Me.B1F4R3.Name = "B1F4R3"
        Me.B1F4R3.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R3.TabIndex = 28
        Me.B1F4R3.Tag = "22"
        Me.B1F4R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R3
        '
        Me.B1F3R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R3.Location = New System.Drawing.Point(116, 86)
        Me.B1F3R3.Name = "B1F3R3"
        Me.B1F3R3.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R3.TabIndex = 27
        Me.B1F3R3.Tag = "21"
        Me.B1F3R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R3
        '
        Me.B1F2R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R3.Location = New System.Drawing.Point(93, 86)
        Me.B1F2R3.Name = "B1F2R3"
        Me.B1F2R3.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R3.TabIndex = 26
        Me.B1F2R3.Tag = "20"
        Me.B1F2R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R3
        '
        Me.B1F1R3.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R3.Location = New System.Drawing.Point(70, 86)
        Me.B1F1R3.Name = "B1F1R3"
        Me.B1F1R3.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R3.TabIndex = 25
        Me.B1F1R3.Tag = "19"
        Me.B1F1R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R2
        '
        Me.B2F1R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R2.Location = New System.Drawing.Point(170, 69)
        Me.B2F1R2.Name = "B2F1R2"
        Me.B2F1R2.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R2.TabIndex = 17
        Me.B2F1R2.Tag = "17"
        Me.B2F1R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R2
        '
        Me.B1F4R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R2.Location = New System.Drawing.Point(139, 69)
        Me.B1F4R2.Name = "B1F4R2"
        Me.B1F4R2.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R2.TabIndex = 16
        Me.B1F4R2.Tag = "16"
        Me.B1F4R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R2
        '
        Me.B1F3R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R2.Location = New System.Drawing.Point(116, 69)
        Me.B1F3R2.Name = "B1F3R2"
        Me.B1F3R2.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R2.TabIndex = 15
        Me.B1F3R2.Tag = "15"
        Me.B1F3R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R2
        '
        Me.B1F2R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R2.Location = New System.Drawing.Point(93, 69)
        Me.B1F2R2.Name = "B1F2R2"
        Me.B1F2R2.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R2.TabIndex = 14
        Me.B1F2R2.Tag = "14"
        Me.B1F2R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R2
        '
        Me.B1F1R2.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R2.Location = New System.Drawing.Point(70, 69)
        Me.B1F1R2.Name = "B1F1R2"
        Me.B1F1R2.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R2.TabIndex = 13
        Me.B1F1R2.Tag = "13"
        Me.B1F1R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F1R1
        '
        Me.B2F1R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F1R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F1R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F1R1.Location = New System.Drawing.Point(170, 52)
        Me.B2F1R1.Name = "B2F1R1"
        Me.B2F1R1.Size = New System.Drawing.Size(24, 18)
        Me.B2F1R1.TabIndex = 5
        Me.B2F1R1.Tag = "11"
        Me.B2F1R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F4R1
        '
        Me.B1F4R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F4R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F4R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F4R1.Location = New System.Drawing.Point(139, 52)
        Me.B1F4R1.Name = "B1F4R1"
        Me.B1F4R1.Size = New System.Drawing.Size(24, 18)
        Me.B1F4R1.TabIndex = 4
        Me.B1F4R1.Tag = "10"
        Me.B1F4R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F3R1
        '
        Me.B1F3R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F3R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F3R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F3R1.Location = New System.Drawing.Point(116, 52)
        Me.B1F3R1.Name = "B1F3R1"
        Me.B1F3R1.Size = New System.Drawing.Size(24, 18)
        Me.B1F3R1.TabIndex = 3
        Me.B1F3R1.Tag = "9"
        Me.B1F3R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F2R1
        '
        Me.B1F2R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F2R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F2R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F2R1.Location = New System.Drawing.Point(93, 52)
        Me.B1F2R1.Name = "B1F2R1"
        Me.B1F2R1.Size = New System.Drawing.Size(24, 18)
        Me.B1F2R1.TabIndex = 2
        Me.B1F2R1.Tag = "8"
        Me.B1F2R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1F1R1
        '
        Me.B1F1R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B1F1R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1F1R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1F1R1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B1F1R1.Location = New System.Drawing.Point(70, 52)
        Me.B1F1R1.Name = "B1F1R1"
        Me.B1F1R1.Size = New System.Drawing.Size(24, 18)
        Me.B1F1R1.TabIndex = 1
        Me.B1F1R1.Tag = "7"
        Me.B1F1R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2F2R1
        '
        Me.B2F2R1.BackColor = System.Drawing.Color.Gainsboro
        Me.B2F2R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2F2R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B2F2R1.Location = New System.Drawing.Point(193, 52)
        Me.B2F2R1.Name = "B2F2R1"
        Me.B2F2R1.Size = New System.Drawing.Size(24, 18)
        Me.B2F2R1.TabIndex = 6
        Me.B2F2R1.Tag = "4"
        Me.B2F2R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexJvtData
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.pnlJvtData})
        Me.Name = "valrevexJvtData"
        Me.Size = New System.Drawing.Size(372, 212)
        Me.pnlJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
