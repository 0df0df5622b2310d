Partial Class CDAXv3
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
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
        Me.FarJvtR.FormatToType = valrevexLabel.FormatType.None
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
        Me.FarJvtS.FormatToType = valrevexLabel.FormatType.None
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
        Me.TieNodeP.FormatToType = valrevexLabel.FormatType.None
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
        Me.TieNodeQ.FormatToType = valrevexLabel.FormatType.None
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
        Me.TieNodeR.FormatToType = valrevexLabel.FormatType.None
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
        Me.TieNodeS.FormatToType = valrevexLabel.FormatType.None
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
        Me.TieRingP.FormatToType = valrevexLabel.FormatType.None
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
        Me.TieRingQ.FormatToType = valrevexLabel.FormatType.None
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
        Me.TieRingR.ForeColor = System.Drawing.Color.Black
        Me.TieRingR.FormatToType = valrevexLabel.FormatType.None
        Me.TieRingR.Location = New System.Drawing.Point(192, 51)
        Me.TieRingR.Name = "TieRingR"
        Me.TieRingR.Size = New System.Drawing.Size(94, 20)
        Me.TieRingR.TabIndex = 115
        Me.TieRingR.Text = "-"
        Me.TieRingR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingR.valrevexDisableBackColor = False
        Me.TieRingR.valrevexDisableText = False
        Me.TieRingR.valrevexDpArrayIndex = 1
        Me.TieRingR.valrevexDpName = "TieRing"
        Me.TieRingR.valrevexGrpIndex = 5
        '
        'lblFarRing
        '
        Me.lblFarRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarRing.Location = New System.Drawing.Point(6, 51)
        Me.lblFarRing.Name = "lblFarRing"
        Me.lblFarRing.Size = New System.Drawing.Size(88, 20)
        Me.lblFarRing.TabIndex = 113
        Me.lblFarRing.Text = "Far Ring#"
        Me.lblFarRing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarRing.valrevexDpName = "TieRing"
        Me.lblFarRing.valrevexGrpIndex = 5
        '
        'TieRingS
        '
        Me.TieRingS.BackColor = System.Drawing.SystemColors.Control
        Me.TieRingS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieRingS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieRingS.ForeColor = System.Drawing.Color.Black
        Me.TieRingS.FormatToType = valrevexLabel.FormatType.None
        Me.TieRingS.Location = New System.Drawing.Point(95, 51)
        Me.TieRingS.Name = "TieRingS"
        Me.TieRingS.Size = New System.Drawing.Size(94, 20)
        Me.TieRingS.TabIndex = 114
        Me.TieRingS.Text = "-"
        Me.TieRingS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieRingS.valrevexDisableBackColor = False
        Me.TieRingS.valrevexDisableText = False
        Me.TieRingS.valrevexDpName = "TieRing"
        Me.TieRingS.valrevexGrpIndex = 5
        '
        'lblTieP
        '
        Me.lblTieP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieP.Location = New System.Drawing.Point(386, 16)
        Me.lblTieP.Name = "lblTieP"
        Me.lblTieP.Size = New System.Drawing.Size(94, AlertsGroupIndex)
        Me.lblTieP.TabIndex = 107
        Me.lblTieP.Text = "Port P"
        Me.lblTieP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTieQ
        '
        Me.lblTieQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieQ.Location = New System.Drawing.Point(289, 16)
        Me.lblTieQ.Name = "lblTieQ"
        Me.lblTieQ.Size = New System.Drawing.Size(94, AlertsGroupIndex)
        Me.lblTieQ.TabIndex = 106
        Me.lblTieQ.Text = "Port Q"
        Me.lblTieQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTieR
        '
        Me.lblTieR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieR.Location = New System.Drawing.Point(192, 16)
        Me.lblTieR.Name = "lblTieR"
        Me.lblTieR.Size = New System.Drawing.Size(94, AlertsGroupIndex)
        Me.lblTieR.TabIndex = 105
        Me.lblTieR.Text = "Port R"
        Me.lblTieR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTieS
        '
        Me.lblTieS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieS.Location = New System.Drawing.Point(95, 16)
        Me.lblTieS.Name = "lblTieS"
        Me.lblTieS.Size = New System.Drawing.Size(94, AlertsGroupIndex)
        Me.lblTieS.TabIndex = 104
        Me.lblTieS.Text = "Port S"
        Me.lblTieS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabFormC
        '
        Me.TabFormC.Controls.Add(Me.lblFormCNotEnabled)
        Me.TabFormC.Controls.Add(Me.lblFormCNotAvail)
        Me.TabFormC.Controls.Add(Me.FormCRelay)
        Me.TabFormC.Location = New System.Drawing.Point(4, 23)
        Me.TabFormC.Name = "TabFormC"
        Me.TabFormC.Size = New System.Drawing.Size(596, 521)
        Me.TabFormC.TabIndex = 10
        Me.TabFormC.Text = "Form C Relays"
        '
        'lblFormCNotEnabled
        '
        Me.lblFormCNotEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFormCNotEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormCNotEnabled.Location = New System.Drawing.Point(213, 119)
        Me.lblFormCNotEnabled.Name = "lblFormCNotEnabled"
        Me.lblFormCNotEnabled.Size = New System.Drawing.Size(182, NumOfRowsT1)
        Me.lblFormCNotEnabled.TabIndex = 603
        Me.lblFormCNotEnabled.Text = "Not Enabled"
        Me.lblFormCNotEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFormCNotEnabled.Visible = False
        '
        'lblFormCNotAvail
        '
        Me.lblFormCNotAvail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFormCNotAvail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormCNotAvail.Location = New System.Drawing.Point(213, 143)
        Me.lblFormCNotAvail.Name = "lblFormCNotAvail"
        Me.lblFormCNotAvail.Size = New System.Drawing.Size(182, 102)
        Me.lblFormCNotAvail.TabIndex = 604
        Me.lblFormCNotAvail.Text = "Form C functionality is not available when the unit is used with 86486-91/61 padd" & _
            "leboard or when paddleboard is missing."
        Me.lblFormCNotAvail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFormCNotAvail.Visible = False
        '
        'FormCRelay
        '
        Me.FormCRelay.AutoSize = True
        Me.FormCRelay.BackColor = System.Drawing.SystemColors.Control
        Me.FormCRelay.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormCRelay.ForeColor = System.Drawing.Color.Black
        Me.FormCRelay.IsSdh = False
        Me.FormCRelay.Location = New System.Drawing.Point(32, 16)
        Me.FormCRelay.Name = "FormCRelay"
        Me.FormCRelay.Size = New System.Drawing.Size(545, 446)
        Me.FormCRelay.TabIndex = 602
        Me.FormCRelay.valrevexGrpIndex = 16
        Me.FormCRelay.Visible = False
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbSlotFrameData)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbSlotSelect)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(596, 521)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        Me.TabJvtData.Visible = False
        '
        'grbSlotFrameData
        '
        Me.grbSlotFrameData.Controls.Add(Me.jvtDataTable)
        Me.grbSlotFrameData.Controls.Add(Me.lblNoAssigned)
        Me.grbSlotFrameData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSlotFrameData.Location = New System.Drawing.Point(48, 88)
        Me.grbSlotFrameData.Name = "grbSlotFrameData"
        Me.grbSlotFrameData.Size = New System.Drawing.Size(488, 272)
        Me.grbSlotFrameData.TabIndex = 78
        Me.grbSlotFrameData.TabStop = False
        Me.grbSlotFrameData.Text = "VT Superframe"
        '
        'jvtDataTable
        '
        Me.jvtDataTable.Location = New System.Drawing.Point(61, 32)
        Me.jvtDataTable.Name = "jvtDataTable"
        Me.jvtDataTable.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTable.TabIndex = 1
        Me.jvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTable.valrevexDpName = "JvtDataTable"
        Me.jvtDataTable.valrevexDpV5Location = ""
        Me.jvtDataTable.valrevexJifMode = valrevexJvtData.JifModes.JIF
        Me.jvtDataTable.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTable.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTable.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTable.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(144, 130)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, AlertsGroupIndex)
        Me.lblNoAssigned.TabIndex = 478
        Me.lblNoAssigned.Text = "There are no VT slots assigned"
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
        Me.pnlLegend.Location = New System.Drawing.Point(48, 376)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(488, 22)
        Me.pnlLegend.TabIndex = 77
        '
        'lblCh1
        '
        Me.lblCh1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCh1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblCh1.Location = New System.Drawing.Point(424, 2)
        Me.lblCh1.Name = "lblCh1"
        Me.lblCh1.Size = New System.Drawing.Size(48, 16)
        Me.lblCh1.TabIndex = 273
        Me.lblCh1.Text = "Ch. 1"
        Me.lblCh1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPsfr
        '
        Me.lblPsfr.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPsfr.ForeColor = System.Drawing.Color.Magenta
        Me.lblPsfr.Location = New System.Drawing.Point(376, 2)
        Me.lblPsfr.Name = "lblPsfr"
        Me.lblPsfr.Size = New System.Drawing.Size(56, 16)
        Me.lblPsfr.TabIndex = 272
        Me.lblPsfr.Text = "PSFR"
        Me.lblPsfr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(200, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(164, 16)
        Me.lblV5.TabIndex = 271
        Me.lblV5.Text = "V5 = Start of VT Payload"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(64, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(136, 16)
        Me.lblV2.TabIndex = 270
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(4, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(60, 16)
        Me.lblV1.TabIndex = 269
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbSlotSelect
        '
        Me.grbSlotSelect.Controls.Add(Me.JvtSlot7)
        Me.grbSlotSelect.Controls.Add(Me.JvtSlot6)
        Me.grbSlotSelect.Controls.Add(Me.JvtSlot2)
        Me.grbSlotSelect.Controls.Add(Me.JvtSlot5)
        Me.grbSlotSelect.Controls.Add(Me.JvtSlot4)
        Me.grbSlotSelect.Controls.Add(Me.JvtSlot3)
        Me.grbSlotSelect.Controls.Add(Me.JvtSlot1)
        Me.grbSlotSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSlotSelect.Location = New System.Drawing.Point(48, 8)
        Me.grbSlotSelect.Name = "grbSlotSelect"
        Me.grbSlotSelect.Size = New System.Drawing.Size(488, 72)
        Me.grbSlotSelect.TabIndex = 75
        Me.grbSlotSelect.TabStop = False
        Me.grbSlotSelect.Text = "VT"
        '
        'JvtSlot7
        '
        Me.JvtSlot7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot7.Location = New System.Drawing.Point(383, 16)
        Me.JvtSlot7.Name = "JvtSlot7"
        Me.JvtSlot7.Size = New System.Drawing.Size(100, 22)
        Me.JvtSlot7.TabIndex = 6
        Me.JvtSlot7.Text = "Slot 7  (VT#)"
        '
        'JvtSlot6
        '
        Me.JvtSlot6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot6.Location = New System.Drawing.Point(258, 40)
        Me.JvtSlot6.Name = "JvtSlot6"
        Me.JvtSlot6.Size = New System.Drawing.Size(100, 22)
        Me.JvtSlot6.TabIndex = 5
        Me.JvtSlot6.Text = "Slot 6  (VT#)"
        '
        'JvtSlot2
        '
        Me.JvtSlot2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot2.Location = New System.Drawing.Point(8, 40)
        Me.JvtSlot2.Name = "JvtSlot2"
        Me.JvtSlot2.Size = New System.Drawing.Size(100, 22)
        Me.JvtSlot2.TabIndex = 4
        Me.JvtSlot2.Text = "Slot 2  (VT#)"
        '
        'JvtSlot5
        '
        Me.JvtSlot5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot5.Location = New System.Drawing.Point(258, 16)
        Me.JvtSlot5.Name = "JvtSlot5"
        Me.JvtSlot5.Size = New System.Drawing.Size(100, 22)
        Me.JvtSlot5.TabIndex = 3
        Me.JvtSlot5.Text = "Slot 5  (VT#)"
        '
        'JvtSlot4
        '
        Me.JvtSlot4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot4.Location = New System.Drawing.Point(133, 40)
        Me.JvtSlot4.Name = "JvtSlot4"
        Me.JvtSlot4.Size = New System.Drawing.Size(100, 22)
        Me.JvtSlot4.TabIndex = 2
        Me.JvtSlot4.Text = "Slot 4  (VT#)"
        '
        'JvtSlot3
        '
        Me.JvtSlot3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot3.Location = New System.Drawing.Point(133, 16)
        Me.JvtSlot3.Name = "JvtSlot3"
        Me.JvtSlot3.Size = New System.Drawing.Size(100, 22)
        Me.JvtSlot3.TabIndex = 1
        Me.JvtSlot3.Text = "Slot 3  (VT#)"
        '
        'JvtSlot1
        '
        Me.JvtSlot1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtSlot1.Location = New System.Drawing.Point(8, 16)
        Me.JvtSlot1.Name = "JvtSlot1"
        Me.JvtSlot1.Size = New System.Drawing.Size(100, 22)
        Me.JvtSlot1.TabIndex = 0
        Me.JvtSlot1.TabStop = True
        Me.JvtSlot1.Text = "Slot 1 (VT#)"
        '
        'CDAXv3
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "CDAXv3"
        Me.Size = New System.Drawing.Size(605, 634)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.grbTiming.ResumeLayout(False)
        Me.grbDropPortInfo.ResumeLayout(False)
        Me.grbSlotInfo.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Node, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cluster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbUnit.ResumeLayout(False)
        Me.grbMode.ResumeLayout(False)
        Me.TabCrossConnect.ResumeLayout(False)
        Me.grbCrossConnect.ResumeLayout(False)
        Me.TabChannels.ResumeLayout(False)
        Me.grbChans.ResumeLayout(False)
        Me.grbPortSelection.ResumeLayout(False)
        Me.TabT1.ResumeLayout(False)
        Me.grbT1Setup.ResumeLayout(False)
        Me.grbT1Test.ResumeLayout(False)
        Me.grbT1Monitor.ResumeLayout(False)
        Me.TabSfp.ResumeLayout(False)
        Me.grbSfpPortP.ResumeLayout(False)
        Me.grbSfpPortQ.ResumeLayout(False)
        Me.TabTieInfo.ResumeLayout(False)
        Me.grbTie.ResumeLayout(False)
        Me.TabFormC.ResumeLayout(False)
        Me.TabFormC.PerformLayout()
        Me.TabJvtData.ResumeLayout(False)
        Me.grbSlotFrameData.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbSlotSelect.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
