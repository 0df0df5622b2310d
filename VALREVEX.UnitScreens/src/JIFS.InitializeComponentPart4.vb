Imports System.ComponentModel
Imports ValrevexControls

Partial Public Class JIFS
    Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.grbTie.Controls.Add(Me.FarJvtP)
        Me.grbTie.Controls.Add(Me.FarJvtQ)
        Me.grbTie.Controls.Add(Me.FarJvtR)
        Me.grbTie.Controls.Add(Me.lblFarJvt)
        Me.grbTie.Controls.Add(Me.FarJvtS)
        Me.grbTie.Controls.Add(Me.TieNodeP)
        Me.grbTie.Controls.Add(Me.TieNodeQ)
        Me.grbTie.Controls.Add(Me.TieNodeR)
        Me.grbTie.Controls.Add(Me.lblFarNode)
        Me.grbTie.Controls.Add(Me.TieNodeS)
        Me.grbTie.Controls.Add(Me.TieRingP)
        Me.grbTie.Controls.Add(Me.TieRingQ)
        Me.grbTie.Controls.Add(Me.TieRingR)
        Me.grbTie.Controls.Add(Me.lblFarRing)
        Me.grbTie.Controls.Add(Me.TieRingS)
        Me.grbTie.Controls.Add(Me.lblTieP)
        Me.grbTie.Controls.Add(Me.lblTieQ)
        Me.grbTie.Controls.Add(Me.lblTieR)
        Me.grbTie.Controls.Add(Me.lblTieS)
        Me.grbTie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTie.Location = New System.Drawing.Point(3, 12)
        Me.grbTie.Name = "grbTie"
        Me.grbTie.Size = New System.Drawing.Size(511, 163)
        Me.grbTie.TabIndex = 6
        Me.grbTie.TabStop = False
        Me.grbTie.Text = "Tie Info"
        '
        'FarVtP
        '
        Me.FarVtP.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtP.ForeColor = System.Drawing.Color.Black
        Me.FarVtP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtP.Location = New System.Drawing.Point(398, 114)
        Me.FarVtP.Name = "FarVtP"
        Me.FarVtP.Size = New System.Drawing.Size(98, 21)
        Me.FarVtP.TabIndex = 132
        Me.FarVtP.Text = "-"
        Me.FarVtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtP.valrevexDisableBackColor = False
        Me.FarVtP.valrevexDisableText = False
        Me.FarVtP.valrevexDpArrayIndex = 3
        Me.FarVtP.valrevexDpName = "TieVt"
        Me.FarVtP.valrevexGrpIndex = 4
        '
        'FarVtQ
        '
        Me.FarVtQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtQ.ForeColor = System.Drawing.Color.Black
        Me.FarVtQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtQ.Location = New System.Drawing.Point(297, 114)
        Me.FarVtQ.Name = "FarVtQ"
        Me.FarVtQ.Size = New System.Drawing.Size(98, 21)
        Me.FarVtQ.TabIndex = 131
        Me.FarVtQ.Text = "-"
        Me.FarVtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtQ.valrevexDisableBackColor = False
        Me.FarVtQ.valrevexDisableText = False
        Me.FarVtQ.valrevexDpArrayIndex = 2
        Me.FarVtQ.valrevexDpName = "TieVt"
        Me.FarVtQ.valrevexGrpIndex = 4
        '
        'FarVtR
        '
        Me.FarVtR.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtR.ForeColor = System.Drawing.Color.Black
        Me.FarVtR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtR.Location = New System.Drawing.Point(196, 114)
        Me.FarVtR.Name = "FarVtR"
        Me.FarVtR.Size = New System.Drawing.Size(98, 21)
        Me.FarVtR.TabIndex = 130
        Me.FarVtR.Text = "-"
        Me.FarVtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtR.valrevexDisableBackColor = False
        Me.FarVtR.valrevexDisableText = False
        Me.FarVtR.valrevexDpArrayIndex = 1
        Me.FarVtR.valrevexDpName = "TieVt"
        Me.FarVtR.valrevexGrpIndex = 4
        '
        'lblFarVT
        '
        Me.lblFarVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVT.Location = New System.Drawing.Point(6, 114)
        Me.lblFarVT.Name = "lblFarVT"
        Me.lblFarVT.Size = New System.Drawing.Size(88, 21)
        Me.lblFarVT.TabIndex = 128
        Me.lblFarVT.Text = "Far VT#"
        Me.lblFarVT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVT.valrevexDpName = "TieVt"
        Me.lblFarVT.valrevexGrpIndex = 4
        '
        'FarVtS
        '
        Me.FarVtS.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtS.ForeColor = System.Drawing.Color.Black
        Me.FarVtS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtS.Location = New System.Drawing.Point(95, 114)
        Me.FarVtS.Name = "FarVtS"
        Me.FarVtS.Size = New System.Drawing.Size(98, 21)
        Me.FarVtS.TabIndex = 129
        Me.FarVtS.Text = "-"
        Me.FarVtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtS.valrevexDisableBackColor = False
        Me.FarVtS.valrevexDisableText = False
        Me.FarVtS.valrevexDpName = "TieVt"
        Me.FarVtS.valrevexGrpIndex = 4
        '
        'FarSpeP
        '
        Me.FarSpeP.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeP.ForeColor = System.Drawing.Color.Black
        Me.FarSpeP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpeP.Location = New System.Drawing.Point(398, 93)
        Me.FarSpeP.Name = "FarSpeP"
        Me.FarSpeP.Size = New System.Drawing.Size(98, 21)
        Me.FarSpeP.TabIndex = 127
        Me.FarSpeP.Text = "-"
        Me.FarSpeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeP.valrevexDisableBackColor = False
        Me.FarSpeP.valrevexDisableText = False
        Me.FarSpeP.valrevexDpArrayIndex = 3
        Me.FarSpeP.valrevexDpName = "TieSpe"
        Me.FarSpeP.valrevexGrpIndex = 4
        '
        'FarSpeQ
        '
        Me.FarSpeQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeQ.ForeColor = System.Drawing.Color.Black
        Me.FarSpeQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpeQ.Location = New System.Drawing.Point(297, 93)
        Me.FarSpeQ.Name = "FarSpeQ"
        Me.FarSpeQ.Size = New System.Drawing.Size(98, 21)
        Me.FarSpeQ.TabIndex = 126
        Me.FarSpeQ.Text = "-"
        Me.FarSpeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeQ.valrevexDisableBackColor = False
        Me.FarSpeQ.valrevexDisableText = False
        Me.FarSpeQ.valrevexDpArrayIndex = 2
        Me.FarSpeQ.valrevexDpName = "TieSpe"
        Me.FarSpeQ.valrevexGrpIndex = 4
        '
        'FarSpeR
        '
        Me.FarSpeR.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeR.ForeColor = System.Drawing.Color.Black
        Me.FarSpeR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpeR.Location = New System.Drawing.Point(196, 93)
        Me.FarSpeR.Name = "FarSpeR"
        Me.FarSpeR.Size = New System.Drawing.Size(98, 21)
        Me.FarSpeR.TabIndex = 125
        Me.FarSpeR.Text = "-"
        Me.FarSpeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeR.valrevexDisableBackColor = False
        Me.FarSpeR.valrevexDisableText = False
        Me.FarSpeR.valrevexDpArrayIndex = 1
        Me.FarSpeR.valrevexDpName = "TieSpe"
        Me.FarSpeR.valrevexGrpIndex = 4
        '
        'lblFarSpe
        '
        Me.lblFarSpe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarSpe.Location = New System.Drawing.Point(6, 93)
        Me.lblFarSpe.Name = "lblFarSpe"
        Me.lblFarSpe.Size = New System.Drawing.Size(88, 21)
        Me.lblFarSpe.TabIndex = 123
        Me.lblFarSpe.Text = "Far SPE/CBW"
        Me.lblFarSpe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarSpe.valrevexDpName = "TieSpe"
        Me.lblFarSpe.valrevexGrpIndex = 4
        '
        'FarSpeS
        '
        Me.FarSpeS.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeS.ForeColor = System.Drawing.Color.Black
        Me.FarSpeS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpeS.Location = New System.Drawing.Point(95, 93)
        Me.FarSpeS.Name = "FarSpeS"
        Me.FarSpeS.Size = New System.Drawing.Size(98, 21)
        Me.FarSpeS.TabIndex = 124
        Me.FarSpeS.Text = "-"
        Me.FarSpeS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeS.valrevexDisableBackColor = False
        Me.FarSpeS.valrevexDisableText = False
        Me.FarSpeS.valrevexDpName = "TieSpe"
        Me.FarSpeS.valrevexGrpIndex = 4
        '
        'TieCableP
        '
        Me.TieCableP.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableP.ForeColor = System.Drawing.Color.Black
        Me.TieCableP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableP.Location = New System.Drawing.Point(398, 30)
        Me.TieCableP.Name = "TieCableP"
        Me.TieCableP.Size = New System.Drawing.Size(98, 21)
        Me.TieCableP.TabIndex = 112
        Me.TieCableP.Text = "-"
        Me.TieCableP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableP.valrevexDisableBackColor = False
        Me.TieCableP.valrevexDisableText = False
        Me.TieCableP.valrevexDpArrayIndex = 3
        Me.TieCableP.valrevexDpName = "TieCable"
        Me.TieCableP.valrevexGrpIndex = 4
        '
        'TieCableQ
        '
        Me.TieCableQ.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableQ.ForeColor = System.Drawing.Color.Black
        Me.TieCableQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableQ.Location = New System.Drawing.Point(297, 30)
        Me.TieCableQ.Name = "TieCableQ"
        Me.TieCableQ.Size = New System.Drawing.Size(98, 21)
        Me.TieCableQ.TabIndex = 111
        Me.TieCableQ.Text = "-"
        Me.TieCableQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableQ.valrevexDisableBackColor = False
        Me.TieCableQ.valrevexDisableText = False
        Me.TieCableQ.valrevexDpArrayIndex = 2
        Me.TieCableQ.valrevexDpName = "TieCable"
        Me.TieCableQ.valrevexGrpIndex = 4
        '
        'TieCableR
        '
        Me.TieCableR.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableR.ForeColor = System.Drawing.Color.Black
        Me.TieCableR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableR.Location = New System.Drawing.Point(196, 30)
        Me.TieCableR.Name = "TieCableR"
        Me.TieCableR.Size = New System.Drawing.Size(98, 21)
        Me.TieCableR.TabIndex = 110
        Me.TieCableR.Text = "-"
        Me.TieCableR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableR.valrevexDisableBackColor = False
        Me.TieCableR.valrevexDisableText = False
        Me.TieCableR.valrevexDpArrayIndex = 1
        Me.TieCableR.valrevexDpName = "TieCable"
        Me.TieCableR.valrevexGrpIndex = 4
        '
        'TieCableS
        '
        Me.TieCableS.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableS.ForeColor = System.Drawing.Color.Black
        Me.TieCableS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableS.Location = New System.Drawing.Point(95, 30)
        Me.TieCableS.Name = "TieCableS"
        Me.TieCableS.Size = New System.Drawing.Size(98, 21)
        Me.TieCableS.TabIndex = 109
        Me.TieCableS.Text = "-"
        Me.TieCableS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableS.valrevexDisableBackColor = False
        Me.TieCableS.valrevexDisableText = False
        Me.TieCableS.valrevexDpName = "TieCable"
        Me.TieCableS.valrevexGrpIndex = 4
        '
        'lblTieCable
        '
        Me.lblTieCable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieCable.Location = New System.Drawing.Point(6, 30)
        Me.lblTieCable.Name = "lblTieCable"
        Me.lblTieCable.Size = New System.Drawing.Size(88, 21)
        Me.lblTieCable.TabIndex = 108
        Me.lblTieCable.Text = "Cable Status"
        Me.lblTieCable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTieCable.valrevexDpName = "TieCable"
        Me.lblTieCable.valrevexGrpIndex = 4
        '
        'FarJvtP
        '
        Me.FarJvtP.BackColor = System.Drawing.SystemColors.Control
        Me.FarJvtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJvtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJvtP.ForeColor = System.Drawing.Color.Black
        Me.FarJvtP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJvtP.Location = New System.Drawing.Point(398, 135)
        Me.FarJvtP.Name = "FarJvtP"
        Me.FarJvtP.Size = New System.Drawing.Size(98, 21)
        Me.FarJvtP.TabIndex = 137
        Me.FarJvtP.Text = "-"
        Me.FarJvtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtP.valrevexDisableBackColor = False
        Me.FarJvtP.valrevexDisableText = False
        Me.FarJvtP.valrevexDpArrayIndex = 3
        Me.FarJvtP.valrevexDpName = "TieJvt"
        Me.FarJvtP.valrevexGrpIndex = 4
        '
        'FarJvtQ
        '
        Me.FarJvtQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarJvtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJvtQ.ForeColor = System.Drawing.Color.Black
        Me.FarJvtQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJvtQ.Location = New System.Drawing.Point(297, 135)
        Me.FarJvtQ.Name = "FarJvtQ"
        Me.FarJvtQ.Size = New System.Drawing.Size(98, 21)
        Me.FarJvtQ.TabIndex = 136
        Me.FarJvtQ.Text = "-"
        Me.FarJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtQ.valrevexDisableBackColor = False
        Me.FarJvtQ.valrevexDisableText = False
        Me.FarJvtQ.valrevexDpArrayIndex = 2
        Me.FarJvtQ.valrevexDpName = "TieJvt"
        Me.FarJvtQ.valrevexGrpIndex = 4
        '
        'FarJvtR
        '
        Me.FarJvtR.BackColor = System.Drawing.SystemColors.Control
        Me.FarJvtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJvtR.ForeColor = System.Drawing.Color.Black
        Me.FarJvtR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJvtR.Location = New System.Drawing.Point(196, 135)
        Me.FarJvtR.Name = "FarJvtR"
        Me.FarJvtR.Size = New System.Drawing.Size(98, 21)
        Me.FarJvtR.TabIndex = 135
        Me.FarJvtR.Text = "-"
        Me.FarJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtR.valrevexDisableBackColor = False
        Me.FarJvtR.valrevexDisableText = False
        Me.FarJvtR.valrevexDpArrayIndex = 1
        Me.FarJvtR.valrevexDpName = "TieJvt"
        Me.FarJvtR.valrevexGrpIndex = 4
        '
        'lblFarJvt
        '
        Me.lblFarJvt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarJvt.Location = New System.Drawing.Point(6, 135)
        Me.lblFarJvt.Name = "lblFarJvt"
        Me.lblFarJvt.Size = New System.Drawing.Size(88, 21)
        Me.lblFarJvt.TabIndex = 133
        Me.lblFarJvt.Text = "Far JVT Port"
        Me.lblFarJvt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarJvt.valrevexDpName = "TieJvt"
        Me.lblFarJvt.valrevexGrpIndex = 4
        '
        'FarJvtS
        '
        Me.FarJvtS.BackColor = System.Drawing.SystemColors.Control
        Me.FarJvtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJvtS.ForeColor = System.Drawing.Color.Black
        Me.FarJvtS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJvtS.Location = New System.Drawing.Point(95, 135)
        Me.FarJvtS.Name = "FarJvtS"
        Me.FarJvtS.Size = New System.Drawing.Size(98, 21)
        Me.FarJvtS.TabIndex = 134
        Me.FarJvtS.Text = "-"
        Me.FarJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtS.valrevexDisableBackColor = False
        Me.FarJvtS.valrevexDisableText = False
        Me.FarJvtS.valrevexDpName = "TieJvt"
        Me.FarJvtS.valrevexGrpIndex = 4
        '
        'TieNodeP
        '
        Me.TieNodeP.BackColor = System.Drawing.SystemColors.Control
        Me.TieNodeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieNodeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieNodeP.ForeColor = System.Drawing.Color.Black
        Me.TieNodeP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieNodeP.Location = New System.Drawing.Point(398, 72)
        Me.TieNodeP.Name = "TieNodeP"
        Me.TieNodeP.Size = New System.Drawing.Size(98, 21)
        Me.TieNodeP.TabIndex = 122
        Me.TieNodeP.Text = "-"
        Me.TieNodeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeP.valrevexDisableBackColor = False
        Me.TieNodeP.valrevexDisableText = False
        Me.TieNodeP.valrevexDpArrayIndex = 3
        Me.TieNodeP.valrevexDpName = "TieNode"
        Me.TieNodeP.valrevexGrpIndex = 4
        '
        'TieNodeQ
        '
        Me.TieNodeQ.BackColor = System.Drawing.SystemColors.Control
        Me.TieNodeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieNodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieNodeQ.ForeColor = System.Drawing.Color.Black
        Me.TieNodeQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieNodeQ.Location = New System.Drawing.Point(297, 72)
        Me.TieNodeQ.Name = "TieNodeQ"
        Me.TieNodeQ.Size = New System.Drawing.Size(98, 21)
        Me.TieNodeQ.TabIndex = 121
        Me.TieNodeQ.Text = "-"
        Me.TieNodeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeQ.valrevexDisableBackColor = False
        Me.TieNodeQ.valrevexDisableText = False
        Me.TieNodeQ.valrevexDpArrayIndex = 2
        Me.TieNodeQ.valrevexDpName = "TieNode"
        Me.TieNodeQ.valrevexGrpIndex = 4
        '
        'TieNodeR
        '
        Me.TieNodeR.BackColor = System.Drawing.SystemColors.Control
        Me.TieNodeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieNodeR.ForeColor = System.Drawing.Color.Black
        Me.TieNodeR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieNodeR.Location = New System.Drawing.Point(196, 72)
        Me.TieNodeR.Name = "TieNodeR"
        Me.TieNodeR.Size = New System.Drawing.Size(98, 21)
        Me.TieNodeR.TabIndex = 120
        Me.TieNodeR.Text = "-"
        Me.TieNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeR.valrevexDisableBackColor = False
        Me.TieNodeR.valrevexDisableText = False
        Me.TieNodeR.valrevexDpArrayIndex = 1
        Me.TieNodeR.valrevexDpName = "TieNode"
        Me.TieNodeR.valrevexGrpIndex = 4
        '
        'lblFarNode
        '
        Me.lblFarNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarNode.Location = New System.Drawing.Point(6, 72)
        Me.lblFarNode.Name = "lblFarNode"
        Me.lblFarNode.Size = New System.Drawing.Size(88, 21)
        Me.lblFarNode.TabIndex = 118
        Me.lblFarNode.Text = "Far Node#"
        Me.lblFarNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarNode.valrevexDpName = "TieNode"
        Me.lblFarNode.valrevexGrpIndex = 4
        '
        'TieNodeS
        '
        Me.TieNodeS.BackColor = System.Drawing.SystemColors.Control
        Me.TieNodeS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieNodeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieNodeS.ForeColor = System.Drawing.Color.Black
        Me.TieNodeS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieNodeS.Location = New System.Drawing.Point(95, 72)
        Me.TieNodeS.Name = "TieNodeS"
        Me.TieNodeS.Size = New System.Drawing.Size(98, 21)
        Me.TieNodeS.TabIndex = 119
        Me.TieNodeS.Text = "-"
        Me.TieNodeS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeS.valrevexDisableBackColor = False
        Me.TieNodeS.valrevexDisableText = False
        Me.TieNodeS.valrevexDpName = "TieNode"
        Me.TieNodeS.valrevexGrpIndex = 4
        '
        'TieRingP
        '
        Me.TieRingP.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieRingP.ForeColor = System.Drawing.Color.Black
        Me.TieRingP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieRingP.Location = New System.Drawing.Point(398, 51)
        Me.TieRingP.Name = "TieRingP"
        Me.TieRingP.Size = New System.Drawing.Size(98, 21)
        Me.TieRingP.TabIndex = 117
        Me.TieRingP.Text = "-"
        Me.TieRingP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingP.valrevexDisableBackColor = False
        Me.TieRingP.valrevexDisableText = False
        Me.TieRingP.valrevexDpArrayIndex = 3
        Me.TieRingP.valrevexDpName = "TieRing"
        Me.TieRingP.valrevexGrpIndex = 4
        '
        'TieRingQ
        '
        Me.TieRingQ.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieRingQ.ForeColor = System.Drawing.Color.Black
        Me.TieRingQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieRingQ.Location = New System.Drawing.Point(297, 51)
        Me.TieRingQ.Name = "TieRingQ"
        Me.TieRingQ.Size = New System.Drawing.Size(98, 21)
        Me.TieRingQ.TabIndex = 116
        Me.TieRingQ.Text = "-"
        Me.TieRingQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingQ.valrevexDisableBackColor = False
        Me.TieRingQ.valrevexDisableText = False
        Me.TieRingQ.valrevexDpArrayIndex = 2
        Me.TieRingQ.valrevexDpName = "TieRing"
        Me.TieRingQ.valrevexGrpIndex = 4
        '
        'TieRingR
        '
        Me.TieRingR.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieRingR.ForeColor = System.Drawing.Color.Black
        Me.TieRingR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieRingR.Location = New System.Drawing.Point(196, 51)
        Me.TieRingR.Name = "TieRingR"
        Me.TieRingR.Size = New System.Drawing.Size(98, 21)
        Me.TieRingR.TabIndex = 115
        Me.TieRingR.Text = "-"
        Me.TieRingR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingR.valrevexDisableBackColor = False
        Me.TieRingR.valrevexDisableText = False
        Me.TieRingR.valrevexDpArrayIndex = 1
        Me.TieRingR.valrevexDpName = "TieRing"
        Me.TieRingR.valrevexGrpIndex = 4
        '
        'lblFarRing
        '
        Me.lblFarRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarRing.Location = New System.Drawing.Point(6, 51)
        Me.lblFarRing.Name = "lblFarRing"
        Me.lblFarRing.Size = New System.Drawing.Size(88, 21)
        Me.lblFarRing.TabIndex = 113
        Me.lblFarRing.Text = "Far Ring#"
        Me.lblFarRing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarRing.valrevexDpName = "TieRing"
        Me.lblFarRing.valrevexGrpIndex = 4
        '
        'TieRingS
        '
        Me.TieRingS.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieRingS.ForeColor = System.Drawing.Color.Black
        Me.TieRingS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieRingS.Location = New System.Drawing.Point(95, 51)
        Me.TieRingS.Name = "TieRingS"
        Me.TieRingS.Size = New System.Drawing.Size(98, 21)
        Me.TieRingS.TabIndex = 114
        Me.TieRingS.Text = "-"
        Me.TieRingS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingS.valrevexDisableBackColor = False
        Me.TieRingS.valrevexDisableText = False
        Me.TieRingS.valrevexDpName = "TieRing"
        Me.TieRingS.valrevexGrpIndex = 4
        '
        'lblTieP
        '
        Me.lblTieP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieP.Location = New System.Drawing.Point(398, 16)
        Me.lblTieP.Name = "lblTieP"
        Me.lblTieP.Size = New System.Drawing.Size(98, 13)
        Me.lblTieP.TabIndex = 107
        Me.lblTieP.Text = "JVT-P"
        Me.lblTieP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTieQ
        '
        Me.lblTieQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieQ.Location = New System.Drawing.Point(297, 16)
        Me.lblTieQ.Name = "lblTieQ"
        Me.lblTieQ.Size = New System.Drawing.Size(98, 13)
        Me.lblTieQ.TabIndex = 106
        Me.lblTieQ.Text = "JVT-Q"
        Me.lblTieQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTieR
        '
        Me.lblTieR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieR.Location = New System.Drawing.Point(196, 16)
        Me.lblTieR.Name = "lblTieR"
        Me.lblTieR.Size = New System.Drawing.Size(98, 13)
        Me.lblTieR.TabIndex = 105
        Me.lblTieR.Text = "JVT-R"
        Me.lblTieR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTieS
        '
        Me.lblTieS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieS.Location = New System.Drawing.Point(95, 16)
        Me.lblTieS.Name = "lblTieS"
        Me.lblTieS.Size = New System.Drawing.Size(98, 13)
        Me.lblTieS.TabIndex = 104
        Me.lblTieS.Text = "JVT-S"
        Me.lblTieS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(517, 453)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        Me.TabJvtData.Visible = False
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.jvtDataTable)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbJvtData.Location = New System.Drawing.Point(58, 79)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(390, 232)
        Me.grbJvtData.TabIndex = 8
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtDataTable
        '
        Me.jvtDataTable.Location = New System.Drawing.Point(8, 12)
        Me.jvtDataTable.Name = "jvtDataTable"
        Me.jvtDataTable.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTable.TabIndex = 142
        Me.jvtDataTable.TabStop = False
        Me.jvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTable.valrevexDpName = "JvtDataTable"
        Me.jvtDataTable.valrevexDpV5Location = "JvtV5Loc"
        Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.JIFSHARE
        Me.jvtDataTable.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTable.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTable.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTable.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(95, 110)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned.TabIndex = 477
        Me.lblNoAssigned.Text = "There are no ports assigned"
        Me.lblNoAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAssigned.Visible = False
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblCh1)
        Me.pnlLegend.Controls.Add(Me.lblPsfr)
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(58, 316)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(390, 22)
        Me.pnlLegend.TabIndex = 143
        '
        'lblCh1
        '
        Me.lblCh1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblCh1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblCh1.Location = New System.Drawing.Point(346, 2)
        Me.lblCh1.Name = "lblCh1"
        Me.lblCh1.Size = New System.Drawing.Size(36, 16)
        Me.lblCh1.TabIndex = 148
        Me.lblCh1.Text = "Ch. 1"
        Me.lblCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPsfr
        '
        Me.lblPsfr.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPsfr.ForeColor = System.Drawing.Color.Magenta
        Me.lblPsfr.Location = New System.Drawing.Point(308, 2)
        Me.lblPsfr.Name = "lblPsfr"
        Me.lblPsfr.Size = New System.Drawing.Size(34, 16)
        Me.lblPsfr.TabIndex = 147
        Me.lblPsfr.Text = "PSFR"
        Me.lblPsfr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(180, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 146
        Me.lblV5.Text = "V5 = Start of VT-SPE"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(62, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(114, 16)
        Me.lblV2.TabIndex = 145
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(4, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(54, 16)
        Me.lblV1.TabIndex = 144
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtSel
        '
        Me.grbJvtSel.Controls.Add(Me.JvtP)
        Me.grbJvtSel.Controls.Add(Me.JvtQ)
        Me.grbJvtSel.Controls.Add(Me.JvtR)
        Me.grbJvtSel.Controls.Add(Me.JvtS)
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbJvtSel.Location = New System.Drawing.Point(58, 30)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 44)
        Me.grbJvtSel.TabIndex = 7
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "VT"
        '
        'JvtP
        '
        Me.JvtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtP.Location = New System.Drawing.Point(300, 14)
        Me.JvtP.Name = "JvtP"
        Me.JvtP.Size = New System.Drawing.Size(62, 22)
        Me.JvtP.TabIndex = 141
        Me.JvtP.TabStop = True
        Me.JvtP.Text = "JVT-P"
        '
        'JvtQ
        '
        Me.JvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtQ.Location = New System.Drawing.Point(210, 14)
        Me.JvtQ.Name = "JvtQ"
        Me.JvtQ.Size = New System.Drawing.Size(62, 22)
        Me.JvtQ.TabIndex = 140
        Me.JvtQ.TabStop = True
        Me.JvtQ.Text = "JVT-Q"
        '
        'JvtR
        '
        Me.JvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtR.Location = New System.Drawing.Point(120, 14)
        Me.JvtR.Name = "JvtR"
        Me.JvtR.Size = New System.Drawing.Size(62, 22)
        Me.JvtR.TabIndex = 139
        Me.JvtR.TabStop = True
        Me.JvtR.Text = "JVT-R"
        '
        'JvtS
        '
        Me.JvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtS.Location = New System.Drawing.Point(30, 14)
        Me.JvtS.Name = "JvtS"
        Me.JvtS.Size = New System.Drawing.Size(62, 22)
        Me.JvtS.TabIndex = 138
        Me.JvtS.TabStop = True
        Me.JvtS.Text = "JVT-S"
        '
        'JIFS
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "JIFS"
        Me.Size = New System.Drawing.Size(526, 565)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbMode.ResumeLayout(False)
        Me.grbUnit.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMain.ResumeLayout(False)
        Me.TabChannels.ResumeLayout(False)
        Me.grbChans.ResumeLayout(False)
        Me.grbJvtSel1.ResumeLayout(False)
        Me.TabTieData.ResumeLayout(False)
        Me.grbTie.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


#End Region


End Class
