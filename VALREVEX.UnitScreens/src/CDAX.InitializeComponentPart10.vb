Imports ValrevexControls


Partial Public Class CDAX
    Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()


        'SfpVendorNameQ
        '
        Me.SfpVendorNameQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendorNameQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendorNameQ.ForeColor = System.Drawing.Color.Black
        Me.SfpVendorNameQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SfpVendorNameQ.Location = New System.Drawing.Point(128, 258)
        Me.SfpVendorNameQ.Name = "SfpVendorNameQ"
        Me.SfpVendorNameQ.Size = New System.Drawing.Size(144, 20)
        Me.SfpVendorNameQ.TabIndex = 76
        Me.SfpVendorNameQ.Text = "-"
        Me.SfpVendorNameQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpVendorNameQ.valrevexDisableBackColor = False
        Me.SfpVendorNameQ.valrevexDisableText = True
        Me.SfpVendorNameQ.valrevexDpName = "SfpVendorNameQ"
        Me.SfpVendorNameQ.valrevexGrpIndex = 15
        Me.SfpVendorNameQ.Visible = False
        '
        'lblSfpVendorNameQ
        '
        Me.lblSfpVendorNameQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpVendorNameQ.Location = New System.Drawing.Point(8, 258)
        Me.lblSfpVendorNameQ.Name = "lblSfpVendorNameQ"
        Me.lblSfpVendorNameQ.Size = New System.Drawing.Size(120, 20)
        Me.lblSfpVendorNameQ.TabIndex = 75
        Me.lblSfpVendorNameQ.Text = "Vendor Name"
        Me.lblSfpVendorNameQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpVendorNameQ.valrevexDpName = "SfpVendorNameQ"
        Me.lblSfpVendorNameQ.valrevexGrpIndex = 15
        Me.lblSfpVendorNameQ.Visible = False
        '
        'lblSfpVendorRevisionQ
        '
        Me.lblSfpVendorRevisionQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpVendorRevisionQ.Location = New System.Drawing.Point(83, 280)
        Me.lblSfpVendorRevisionQ.Name = "lblSfpVendorRevisionQ"
        Me.lblSfpVendorRevisionQ.Size = New System.Drawing.Size(45, 20)
        Me.lblSfpVendorRevisionQ.TabIndex = 136
        Me.lblSfpVendorRevisionQ.Text = "/Rev"
        Me.lblSfpVendorRevisionQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpVendorRevisionQ.valrevexDpName = "SfpVendorPartQ"
        Me.lblSfpVendorRevisionQ.valrevexGrpIndex = 15
        Me.lblSfpVendorRevisionQ.Visible = False
        '
        'lblSfpVendorPartNumQ
        '
        Me.lblSfpVendorPartNumQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpVendorPartNumQ.Location = New System.Drawing.Point(8, 280)
        Me.lblSfpVendorPartNumQ.Name = "lblSfpVendorPartNumQ"
        Me.lblSfpVendorPartNumQ.Size = New System.Drawing.Size(88, 20)
        Me.lblSfpVendorPartNumQ.TabIndex = 77
        Me.lblSfpVendorPartNumQ.Text = "Vendor Part#"
        Me.lblSfpVendorPartNumQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpVendorPartNumQ.valrevexDpName = "SfpVendorPartQ"
        Me.lblSfpVendorPartNumQ.valrevexGrpIndex = 15
        Me.lblSfpVendorPartNumQ.Visible = False
        '
        'lblSfpOpticLevelFailQ
        '
        Me.lblSfpOpticLevelFailQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticLevelFailQ.Location = New System.Drawing.Point(32, 104)
        Me.lblSfpOpticLevelFailQ.Name = "lblSfpOpticLevelFailQ"
        Me.lblSfpOpticLevelFailQ.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpOpticLevelFailQ.TabIndex = 126
        Me.lblSfpOpticLevelFailQ.Text = "Fail @"
        Me.lblSfpOpticLevelFailQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticLevelFailQ.valrevexDpName = "OpticLevelFailAtQ"
        Me.lblSfpOpticLevelFailQ.valrevexGrpIndex = 15
        Me.lblSfpOpticLevelFailQ.Visible = False
        '
        'lblSfpOpticLevelAlertQ
        '
        Me.lblSfpOpticLevelAlertQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOpticLevelAlertQ.Location = New System.Drawing.Point(32, 82)
        Me.lblSfpOpticLevelAlertQ.Name = "lblSfpOpticLevelAlertQ"
        Me.lblSfpOpticLevelAlertQ.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpOpticLevelAlertQ.TabIndex = 124
        Me.lblSfpOpticLevelAlertQ.Text = "Alert @"
        Me.lblSfpOpticLevelAlertQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpOpticLevelAlertQ.valrevexDpName = "OpticLevelAlertAtQ"
        Me.lblSfpOpticLevelAlertQ.valrevexGrpIndex = 15
        Me.lblSfpOpticLevelAlertQ.Visible = False
        '
        'lblSfpCodeQ
        '
        Me.lblSfpCodeQ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpCodeQ.Location = New System.Drawing.Point(8, 236)
        Me.lblSfpCodeQ.Name = "lblSfpCodeQ"
        Me.lblSfpCodeQ.Size = New System.Drawing.Size(48, 20)
        Me.lblSfpCodeQ.TabIndex = 134
        Me.lblSfpCodeQ.Text = "Code /"
        Me.lblSfpCodeQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpCodeQ.valrevexDpName = "SfpCodeQ"
        Me.lblSfpCodeQ.valrevexGrpIndex = 15
        Me.lblSfpCodeQ.Visible = False
        '
        'lblSfpFiberQ
        '
        Me.lblSfpFiberQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpFiberQ.Location = New System.Drawing.Point(8, 192)
        Me.lblSfpFiberQ.Name = "lblSfpFiberQ"
        Me.lblSfpFiberQ.Size = New System.Drawing.Size(40, 20)
        Me.lblSfpFiberQ.TabIndex = 81
        Me.lblSfpFiberQ.Text = "Fibre /"
        Me.lblSfpFiberQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpFiberQ.valrevexDpName = "SfpFiberQ"
        Me.lblSfpFiberQ.valrevexGrpIndex = 15
        Me.lblSfpFiberQ.Visible = False
        '
        'lblSfpDistanceQ
        '
        Me.lblSfpDistanceQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpDistanceQ.Location = New System.Drawing.Point(8, 214)
        Me.lblSfpDistanceQ.Name = "lblSfpDistanceQ"
        Me.lblSfpDistanceQ.Size = New System.Drawing.Size(64, 20)
        Me.lblSfpDistanceQ.TabIndex = 83
        Me.lblSfpDistanceQ.Text = "Distance /"
        Me.lblSfpDistanceQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpDistanceQ.valrevexDpName = "SfpDistanceQ"
        Me.lblSfpDistanceQ.valrevexGrpIndex = 15
        Me.lblSfpDistanceQ.Visible = False
        '
        'lblSfpLoopbackQ
        '
        Me.lblSfpLoopbackQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpLoopbackQ.Location = New System.Drawing.Point(8, 312)
        Me.lblSfpLoopbackQ.Name = "lblSfpLoopbackQ"
        Me.lblSfpLoopbackQ.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpLoopbackQ.TabIndex = 607
        Me.lblSfpLoopbackQ.Text = "Loopback"
        Me.lblSfpLoopbackQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpLoopbackQ.valrevexDpName = "SfpLoopback"
        Me.lblSfpLoopbackQ.valrevexGrpIndex = 15
        Me.lblSfpLoopbackQ.Visible = False
        '
        'lblSfpForceAISQ
        '
        Me.lblSfpForceAISQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpForceAISQ.Location = New System.Drawing.Point(8, 336)
        Me.lblSfpForceAISQ.Name = "lblSfpForceAISQ"
        Me.lblSfpForceAISQ.Size = New System.Drawing.Size(128, 21)
        Me.lblSfpForceAISQ.TabIndex = 606
        Me.lblSfpForceAISQ.Text = "Force AIS"
        Me.lblSfpForceAISQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpForceAISQ.valrevexDpName = "SfpForceAis"
        Me.lblSfpForceAISQ.valrevexGrpIndex = 15
        Me.lblSfpForceAISQ.Visible = False
        '
        'lblSfpBERNearQ
        '
        Me.lblSfpBERNearQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpBERNearQ.Location = New System.Drawing.Point(8, 360)
        Me.lblSfpBERNearQ.Name = "lblSfpBERNearQ"
        Me.lblSfpBERNearQ.Size = New System.Drawing.Size(72, 20)
        Me.lblSfpBERNearQ.TabIndex = 597
        Me.lblSfpBERNearQ.Text = "Local BER /"
        Me.lblSfpBERNearQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpBERNearQ.valrevexDpName = "BERNearQ"
        Me.lblSfpBERNearQ.valrevexGrpIndex = 15
        Me.lblSfpBERNearQ.Visible = False
        '
        'lblSfpBERFarQ
        '
        Me.lblSfpBERFarQ.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpBERFarQ.Location = New System.Drawing.Point(8, 384)
        Me.lblSfpBERFarQ.Name = "lblSfpBERFarQ"
        Me.lblSfpBERFarQ.Size = New System.Drawing.Size(64, 20)
        Me.lblSfpBERFarQ.TabIndex = 599
        Me.lblSfpBERFarQ.Text = "Far BER /"
        Me.lblSfpBERFarQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpBERFarQ.valrevexDpName = "BERFarQ"
        Me.lblSfpBERFarQ.valrevexGrpIndex = 15
        Me.lblSfpBERFarQ.Visible = False
        '
        'TabTieInfo
        '
        Me.TabTieInfo.Controls.Add(Me.lblNoTie)
        Me.TabTieInfo.Controls.Add(Me.grbTie)
        Me.TabTieInfo.Location = New System.Drawing.Point(4, 23)
        Me.TabTieInfo.Name = "TabTieInfo"
        Me.TabTieInfo.Size = New System.Drawing.Size(596, 488)
        Me.TabTieInfo.TabIndex = 8
        Me.TabTieInfo.Text = "Tie Info"
        '
        'lblNoTie
        '
        Me.lblNoTie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoTie.Location = New System.Drawing.Point(184, 192)
        Me.lblNoTie.Name = "lblNoTie"
        Me.lblNoTie.Size = New System.Drawing.Size(230, AlertsGroupIndex)
        Me.lblNoTie.TabIndex = 105
        Me.lblNoTie.Text = "There are no Tie connectons"
        Me.lblNoTie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoTie.Visible = False
        '
        'grbTie
        '
        Me.grbTie.Controls.Add(Me.FarJifPortP)
        Me.grbTie.Controls.Add(Me.FarJifPortQ)
        Me.grbTie.Controls.Add(Me.FarJifPortR)
        Me.grbTie.Controls.Add(Me.lblFarJifPort)
        Me.grbTie.Controls.Add(Me.FarJifPortS)
        Me.grbTie.Controls.Add(Me.FarVtP)
        Me.grbTie.Controls.Add(Me.FarVtQ)
        Me.grbTie.Controls.Add(Me.FarVtR)
        Me.grbTie.Controls.Add(Me.lblFarVT)
        Me.grbTie.Controls.Add(Me.FarVtS)
        Me.grbTie.Controls.Add(Me.FarSpeP)
        Me.grbTie.Controls.Add(Me.FarSpeQ)
        Me.grbTie.Controls.Add(Me.FarSpeR)
        Me.grbTie.Controls.Add(Me.lblFarSpe)
        Me.grbTie.Controls.Add(Me.FarSpeS)
        Me.grbTie.Controls.Add(Me.TieCableP)
        Me.grbTie.Controls.Add(Me.TieCableQ)
        Me.grbTie.Controls.Add(Me.TieCableR)
        Me.grbTie.Controls.Add(Me.TieCableS)
        Me.grbTie.Controls.Add(Me.lblTieCable)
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
        Me.grbTie.Location = New System.Drawing.Point(56, 8)
        Me.grbTie.Name = "grbTie"
        Me.grbTie.Size = New System.Drawing.Size(486, 184)
        Me.grbTie.TabIndex = 104
        Me.grbTie.TabStop = False
        Me.grbTie.Text = "Tie Info"
        '
        'FarJifPortP
        '
        Me.FarJifPortP.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortP.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJifPortP.Location = New System.Drawing.Point(386, 114)
        Me.FarJifPortP.Name = "FarJifPortP"
        Me.FarJifPortP.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortP.TabIndex = 142
        Me.FarJifPortP.Text = "-"
        Me.FarJifPortP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortP.valrevexDisableBackColor = False
        Me.FarJifPortP.valrevexDisableText = False
        Me.FarJifPortP.valrevexDpArrayIndex = 3
        Me.FarJifPortP.valrevexDpName = "TieJifPort"
        Me.FarJifPortP.valrevexGrpIndex = 5
        '
        'FarJifPortQ
        '
        Me.FarJifPortQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortQ.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJifPortQ.Location = New System.Drawing.Point(289, 114)
        Me.FarJifPortQ.Name = "FarJifPortQ"
        Me.FarJifPortQ.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortQ.TabIndex = 141
        Me.FarJifPortQ.Text = "-"
        Me.FarJifPortQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortQ.valrevexDisableBackColor = False
        Me.FarJifPortQ.valrevexDisableText = False
        Me.FarJifPortQ.valrevexDpArrayIndex = 2
        Me.FarJifPortQ.valrevexDpName = "TieJifPort"
        Me.FarJifPortQ.valrevexGrpIndex = 5
        '
        'FarJifPortR
        '
        Me.FarJifPortR.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortR.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJifPortR.Location = New System.Drawing.Point(192, 114)
        Me.FarJifPortR.Name = "FarJifPortR"
        Me.FarJifPortR.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortR.TabIndex = 140
        Me.FarJifPortR.Text = "-"
        Me.FarJifPortR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortR.valrevexDisableBackColor = False
        Me.FarJifPortR.valrevexDisableText = False
        Me.FarJifPortR.valrevexDpArrayIndex = 1
        Me.FarJifPortR.valrevexDpName = "TieJifPort"
        Me.FarJifPortR.valrevexGrpIndex = 5
        '
        'lblFarJifPort
        '
        Me.lblFarJifPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarJifPort.Location = New System.Drawing.Point(6, 114)
        Me.lblFarJifPort.Name = "lblFarJifPort"
        Me.lblFarJifPort.Size = New System.Drawing.Size(88, 20)
        Me.lblFarJifPort.TabIndex = 138
        Me.lblFarJifPort.Text = "Far JIFport"
        Me.lblFarJifPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarJifPort.valrevexDpName = "TieJifPort"
        Me.lblFarJifPort.valrevexGrpIndex = 5
        '
        'FarJifPortS
        '
        Me.FarJifPortS.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortS.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJifPortS.Location = New System.Drawing.Point(95, 114)
        Me.FarJifPortS.Name = "FarJifPortS"
        Me.FarJifPortS.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortS.TabIndex = 139
        Me.FarJifPortS.Text = "-"
        Me.FarJifPortS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortS.valrevexDisableBackColor = False
        Me.FarJifPortS.valrevexDisableText = False
        Me.FarJifPortS.valrevexDpName = "TieJifPort"
        Me.FarJifPortS.valrevexGrpIndex = 5
        '
        'FarVtP
        '
        Me.FarVtP.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtP.ForeColor = System.Drawing.Color.Black
        Me.FarVtP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtP.Location = New System.Drawing.Point(386, 156)
        Me.FarVtP.Name = "FarVtP"
        Me.FarVtP.Size = New System.Drawing.Size(94, 20)
        Me.FarVtP.TabIndex = 132
        Me.FarVtP.Text = "-"
        Me.FarVtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtP.valrevexDisableBackColor = False
        Me.FarVtP.valrevexDisableText = False
        Me.FarVtP.valrevexDpArrayIndex = 3
        Me.FarVtP.valrevexDpName = "TieVt"
        Me.FarVtP.valrevexGrpIndex = 5
        '
        'FarVtQ
        '
        Me.FarVtQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtQ.ForeColor = System.Drawing.Color.Black
        Me.FarVtQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtQ.Location = New System.Drawing.Point(289, 156)
        Me.FarVtQ.Name = "FarVtQ"
        Me.FarVtQ.Size = New System.Drawing.Size(94, 20)
        Me.FarVtQ.TabIndex = 131
        Me.FarVtQ.Text = "-"
        Me.FarVtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtQ.valrevexDisableBackColor = False
        Me.FarVtQ.valrevexDisableText = False
        Me.FarVtQ.valrevexDpArrayIndex = 2
        Me.FarVtQ.valrevexDpName = "TieVt"
        Me.FarVtQ.valrevexGrpIndex = 5
        '
        'FarVtR
        '
        Me.FarVtR.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtR.ForeColor = System.Drawing.Color.Black
        Me.FarVtR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtR.Location = New System.Drawing.Point(192, 156)
        Me.FarVtR.Name = "FarVtR"
        Me.FarVtR.Size = New System.Drawing.Size(94, 20)
        Me.FarVtR.TabIndex = 130
        Me.FarVtR.Text = "-"
        Me.FarVtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtR.valrevexDisableBackColor = False
        Me.FarVtR.valrevexDisableText = False
        Me.FarVtR.valrevexDpArrayIndex = 1
        Me.FarVtR.valrevexDpName = "TieVt"
        Me.FarVtR.valrevexGrpIndex = 5
        '
        'lblFarVT
        '
        Me.lblFarVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVT.Location = New System.Drawing.Point(6, 156)
        Me.lblFarVT.Name = "lblFarVT"
        Me.lblFarVT.Size = New System.Drawing.Size(88, 20)
        Me.lblFarVT.TabIndex = 128
        Me.lblFarVT.Text = "Far VT#"
        Me.lblFarVT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVT.valrevexDpName = "TieVt"
        Me.lblFarVT.valrevexGrpIndex = 5
        '
        'FarVtS
        '
        Me.FarVtS.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtS.ForeColor = System.Drawing.Color.Black
        Me.FarVtS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarVtS.Location = New System.Drawing.Point(95, 156)
        Me.FarVtS.Name = "FarVtS"
        Me.FarVtS.Size = New System.Drawing.Size(94, 20)
        Me.FarVtS.TabIndex = 129
        Me.FarVtS.Text = "-"
        Me.FarVtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtS.valrevexDisableBackColor = False
        Me.FarVtS.valrevexDisableText = False
        Me.FarVtS.valrevexDpName = "TieVt"
        Me.FarVtS.valrevexGrpIndex = 5
        '
        'FarSpeP
        '
        Me.FarSpeP.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeP.ForeColor = System.Drawing.Color.Black
        Me.FarSpeP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpeP.Location = New System.Drawing.Point(386, 93)
        Me.FarSpeP.Name = "FarSpeP"
        Me.FarSpeP.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeP.TabIndex = 127
        Me.FarSpeP.Text = "-"
        Me.FarSpeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeP.valrevexDisableBackColor = False
        Me.FarSpeP.valrevexDisableText = False
        Me.FarSpeP.valrevexDpArrayIndex = 3
        Me.FarSpeP.valrevexDpName = "TieSpe"
        Me.FarSpeP.valrevexGrpIndex = 5
        '
        'FarSpeQ
        '
        Me.FarSpeQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeQ.ForeColor = System.Drawing.Color.Black
        Me.FarSpeQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpeQ.Location = New System.Drawing.Point(289, 93)
        Me.FarSpeQ.Name = "FarSpeQ"
        Me.FarSpeQ.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeQ.TabIndex = 126
        Me.FarSpeQ.Text = "-"
        Me.FarSpeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeQ.valrevexDisableBackColor = False
        Me.FarSpeQ.valrevexDisableText = False
        Me.FarSpeQ.valrevexDpArrayIndex = 2
        Me.FarSpeQ.valrevexDpName = "TieSpe"
        Me.FarSpeQ.valrevexGrpIndex = 5
        '
        'FarSpeR
        '
        Me.FarSpeR.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeR.ForeColor = System.Drawing.Color.Black
        Me.FarSpeR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpeR.Location = New System.Drawing.Point(192, 93)
        Me.FarSpeR.Name = "FarSpeR"
        Me.FarSpeR.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeR.TabIndex = 125
        Me.FarSpeR.Text = "-"
        Me.FarSpeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeR.valrevexDisableBackColor = False
        Me.FarSpeR.valrevexDisableText = False
        Me.FarSpeR.valrevexDpArrayIndex = 1
        Me.FarSpeR.valrevexDpName = "TieSpe"
        Me.FarSpeR.valrevexGrpIndex = 5
        '
        'lblFarSpe
        '
        Me.lblFarSpe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarSpe.Location = New System.Drawing.Point(6, 93)
        Me.lblFarSpe.Name = "lblFarSpe"
        Me.lblFarSpe.Size = New System.Drawing.Size(88, 20)
        Me.lblFarSpe.TabIndex = 123
        Me.lblFarSpe.Text = "Far SPE/CBW"
        Me.lblFarSpe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarSpe.valrevexDpName = "TieSpe"
        Me.lblFarSpe.valrevexGrpIndex = 5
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
        Me.FarSpeS.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeS.TabIndex = 124
        Me.FarSpeS.Text = "-"
        Me.FarSpeS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeS.valrevexDisableBackColor = False
        Me.FarSpeS.valrevexDisableText = False
        Me.FarSpeS.valrevexDpName = "TieSpe"
        Me.FarSpeS.valrevexGrpIndex = 5
        '
        'TieCableP
        '
        Me.TieCableP.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableP.ForeColor = System.Drawing.Color.Black
        Me.TieCableP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableP.Location = New System.Drawing.Point(386, Me.NumOfRowsE1)
        Me.TieCableP.Name = "TieCableP"
        Me.TieCableP.Size = New System.Drawing.Size(94, 20)
        Me.TieCableP.TabIndex = 112
        Me.TieCableP.Text = "-"
        Me.TieCableP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableP.valrevexDisableBackColor = False
        Me.TieCableP.valrevexDisableText = False
        Me.TieCableP.valrevexDpArrayIndex = 3
        Me.TieCableP.valrevexDpName = "TieCable"
        Me.TieCableP.valrevexGrpIndex = 5
        '
        'TieCableQ
        '
        Me.TieCableQ.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableQ.ForeColor = System.Drawing.Color.Black
        Me.TieCableQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableQ.Location = New System.Drawing.Point(289, Me.NumOfRowsE1)
        Me.TieCableQ.Name = "TieCableQ"
        Me.TieCableQ.Size = New System.Drawing.Size(94, 20)
        Me.TieCableQ.TabIndex = 111
        Me.TieCableQ.Text = "-"
        Me.TieCableQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableQ.valrevexDisableBackColor = False
        Me.TieCableQ.valrevexDisableText = False
        Me.TieCableQ.valrevexDpArrayIndex = 2
        Me.TieCableQ.valrevexDpName = "TieCable"
        Me.TieCableQ.valrevexGrpIndex = 5
        '
        'TieCableR
        '
        Me.TieCableR.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableR.ForeColor = System.Drawing.Color.Black
        Me.TieCableR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableR.Location = New System.Drawing.Point(192, Me.NumOfRowsE1)
        Me.TieCableR.Name = "TieCableR"
        Me.TieCableR.Size = New System.Drawing.Size(94, 20)
        Me.TieCableR.TabIndex = 110
        Me.TieCableR.Text = "-"
        Me.TieCableR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableR.valrevexDisableBackColor = False
        Me.TieCableR.valrevexDisableText = False
        Me.TieCableR.valrevexDpArrayIndex = 1
        Me.TieCableR.valrevexDpName = "TieCable"
        Me.TieCableR.valrevexGrpIndex = 5
        '
        'TieCableS
        '
        Me.TieCableS.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableS.ForeColor = System.Drawing.Color.Black
        Me.TieCableS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieCableS.Location = New System.Drawing.Point(95, Me.NumOfRowsE1)
        Me.TieCableS.Name = "TieCableS"
        Me.TieCableS.Size = New System.Drawing.Size(94, 20)
        Me.TieCableS.TabIndex = 109
        Me.TieCableS.Text = "-"
        Me.TieCableS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableS.valrevexDisableBackColor = False
        Me.TieCableS.valrevexDisableText = False
        Me.TieCableS.valrevexDpName = "TieCable"
        Me.TieCableS.valrevexGrpIndex = 5
        '
        'lblTieCable
        '
        Me.lblTieCable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieCable.Location = New System.Drawing.Point(6, Me.NumOfRowsE1)
        Me.lblTieCable.Name = "lblTieCable"
        Me.lblTieCable.Size = New System.Drawing.Size(88, 20)
        Me.lblTieCable.TabIndex = 108
        Me.lblTieCable.Text = "Cable Status"
        Me.lblTieCable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTieCable.valrevexDpName = "TieCable"
        Me.lblTieCable.valrevexGrpIndex = 5
        '
        'FarJvtP
        '
        Me.FarJvtP.BackColor = System.Drawing.SystemColors.Control
        Me.FarJvtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJvtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJvtP.ForeColor = System.Drawing.Color.Black
        Me.FarJvtP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJvtP.Location = New System.Drawing.Point(386, 135)
        Me.FarJvtP.Name = "FarJvtP"
        Me.FarJvtP.Size = New System.Drawing.Size(94, 20)
        Me.FarJvtP.TabIndex = 137
        Me.FarJvtP.Text = "-"
        Me.FarJvtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtP.valrevexDisableBackColor = False
        Me.FarJvtP.valrevexDisableText = False
        Me.FarJvtP.valrevexDpArrayIndex = 3
        Me.FarJvtP.valrevexDpName = "TieJvt"
        Me.FarJvtP.valrevexGrpIndex = 5
        '
        'FarJvtQ
        '
        Me.FarJvtQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarJvtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJvtQ.ForeColor = System.Drawing.Color.Black
        Me.FarJvtQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJvtQ.Location = New System.Drawing.Point(289, 135)
        Me.FarJvtQ.Name = "FarJvtQ"
        Me.FarJvtQ.Size = New System.Drawing.Size(94, 20)
        Me.FarJvtQ.TabIndex = 136
        Me.FarJvtQ.Text = "-"
        Me.FarJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtQ.valrevexDisableBackColor = False
        Me.FarJvtQ.valrevexDisableText = False
        Me.FarJvtQ.valrevexDpArrayIndex = 2
        Me.FarJvtQ.valrevexDpName = "TieJvt"
        Me.FarJvtQ.valrevexGrpIndex = 5
        '
        'FarJvtR
        '
        Me.FarJvtR.BackColor = System.Drawing.SystemColors.Control
        Me.FarJvtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJvtR.ForeColor = System.Drawing.Color.Black
        Me.FarJvtR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarJvtR.Location = New System.Drawing.Point(192, 135)
        Me.FarJvtR.Name = "FarJvtR"
        Me.FarJvtR.Size = New System.Drawing.Size(94, 20)
        Me.FarJvtR.TabIndex = 135
        Me.FarJvtR.Text = "-"
        Me.FarJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtR.valrevexDisableBackColor = False
        Me.FarJvtR.valrevexDisableText = False
        Me.FarJvtR.valrevexDpArrayIndex = 1
        Me.FarJvtR.valrevexDpName = "TieJvt"
        Me.FarJvtR.valrevexGrpIndex = 5
        '
        'lblFarJvt
        '
        Me.lblFarJvt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarJvt.Location = New System.Drawing.Point(6, 135)
        Me.lblFarJvt.Name = "lblFarJvt"
        Me.lblFarJvt.Size = New System.Drawing.Size(88, 20)
        Me.lblFarJvt.TabIndex = 133
        Me.lblFarJvt.Text = "Far Port"
        Me.lblFarJvt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarJvt.valrevexDpName = "TieJvt"
        Me.lblFarJvt.valrevexGrpIndex = 5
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
        Me.FarJvtS.Size = New System.Drawing.Size(94, 20)
        Me.FarJvtS.TabIndex = 134
        Me.FarJvtS.Text = "-"
        Me.FarJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJvtS.valrevexDisableBackColor = False
        Me.FarJvtS.valrevexDisableText = False
        Me.FarJvtS.valrevexDpName = "TieJvt"
        Me.FarJvtS.valrevexGrpIndex = 5
        '
        'TieNodeP
        '
        Me.TieNodeP.BackColor = System.Drawing.SystemColors.Control
        Me.TieNodeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieNodeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieNodeP.ForeColor = System.Drawing.Color.Black
        Me.TieNodeP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieNodeP.Location = New System.Drawing.Point(386, 72)
        Me.TieNodeP.Name = "TieNodeP"
        Me.TieNodeP.Size = New System.Drawing.Size(94, 20)
        Me.TieNodeP.TabIndex = 122
        Me.TieNodeP.Text = "-"
        Me.TieNodeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeP.valrevexDisableBackColor = False
        Me.TieNodeP.valrevexDisableText = False
        Me.TieNodeP.valrevexDpArrayIndex = 3
        Me.TieNodeP.valrevexDpName = "TieNode"
        Me.TieNodeP.valrevexGrpIndex = 5
        '
        'TieNodeQ
        '
        Me.TieNodeQ.BackColor = System.Drawing.SystemColors.Control
        Me.TieNodeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieNodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieNodeQ.ForeColor = System.Drawing.Color.Black
        Me.TieNodeQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieNodeQ.Location = New System.Drawing.Point(289, 72)
        Me.TieNodeQ.Name = "TieNodeQ"
        Me.TieNodeQ.Size = New System.Drawing.Size(94, 20)
        Me.TieNodeQ.TabIndex = 121
        Me.TieNodeQ.Text = "-"
        Me.TieNodeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeQ.valrevexDisableBackColor = False
        Me.TieNodeQ.valrevexDisableText = False
        Me.TieNodeQ.valrevexDpArrayIndex = 2
        Me.TieNodeQ.valrevexDpName = "TieNode"
        Me.TieNodeQ.valrevexGrpIndex = 5
        '
        'TieNodeR
        '
        Me.TieNodeR.BackColor = System.Drawing.SystemColors.Control
        Me.TieNodeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieNodeR.ForeColor = System.Drawing.Color.Black
        Me.TieNodeR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieNodeR.Location = New System.Drawing.Point(192, 72)
        Me.TieNodeR.Name = "TieNodeR"
        Me.TieNodeR.Size = New System.Drawing.Size(94, 20)
        Me.TieNodeR.TabIndex = 120
        Me.TieNodeR.Text = "-"
        Me.TieNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeR.valrevexDisableBackColor = False
        Me.TieNodeR.valrevexDisableText = False
        Me.TieNodeR.valrevexDpArrayIndex = 1
        Me.TieNodeR.valrevexDpName = "TieNode"
        Me.TieNodeR.valrevexGrpIndex = 5
        '
        'lblFarNode
        '
        Me.lblFarNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarNode.Location = New System.Drawing.Point(6, 72)
        Me.lblFarNode.Name = "lblFarNode"
        Me.lblFarNode.Size = New System.Drawing.Size(88, 20)
        Me.lblFarNode.TabIndex = 118
        Me.lblFarNode.Text = "Far Node#"
        Me.lblFarNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarNode.valrevexDpName = "TieNode"
        Me.lblFarNode.valrevexGrpIndex = 5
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
        Me.TieNodeS.Size = New System.Drawing.Size(94, 20)
        Me.TieNodeS.TabIndex = 119
        Me.TieNodeS.Text = "-"
        Me.TieNodeS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieNodeS.valrevexDisableBackColor = False
        Me.TieNodeS.valrevexDisableText = False
        Me.TieNodeS.valrevexDpName = "TieNode"
        Me.TieNodeS.valrevexGrpIndex = 5
        '
        'TieRingP
        '
        Me.TieRingP.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieRingP.ForeColor = System.Drawing.Color.Black
        Me.TieRingP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieRingP.Location = New System.Drawing.Point(386, 51)
        Me.TieRingP.Name = "TieRingP"
        Me.TieRingP.Size = New System.Drawing.Size(94, 20)
        Me.TieRingP.TabIndex = 117
        Me.TieRingP.Text = "-"
        Me.TieRingP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingP.valrevexDisableBackColor = False
        Me.TieRingP.valrevexDisableText = False
        Me.TieRingP.valrevexDpArrayIndex = 3
        Me.TieRingP.valrevexDpName = "TieRing"
        Me.TieRingP.valrevexGrpIndex = 5
        '
        'TieRingQ
        '
        Me.TieRingQ.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieRingQ.ForeColor = System.Drawing.Color.Black
        Me.TieRingQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TieRingQ.Location = New System.Drawing.Point(289, 51)
        Me.TieRingQ.Name = "TieRingQ"
        Me.TieRingQ.Size = New System.Drawing.Size(94, 20)
        Me.TieRingQ.TabIndex = 116
        Me.TieRingQ.Text = "-"
        Me.TieRingQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingQ.valrevexDisableBackColor = False
        Me.TieRingQ.valrevexDisableText = False
        Me.TieRingQ.valrevexDpArrayIndex = 2
        Me.TieRingQ.valrevexDpName = "TieRing"
        Me.TieRingQ.valrevexGrpIndex = 5
        '
        'TieRingR
        '
        Me.TieRingR.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
