Partial Class Stm16
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the window designer
    'It can be modified using the window designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        grpPathErrors.Controls.Add(Me.CvP5)
        grpPathErrors.Controls.Add(Me.BerP5)
        grpPathErrors.Controls.Add(Me.SesP4)
        grpPathErrors.Controls.Add(Me.EsP4)
        grpPathErrors.Controls.Add(Me.CvPfe4)
        grpPathErrors.Controls.Add(Me.BerPfe4)
        grpPathErrors.Controls.Add(Me.CvP4)
        grpPathErrors.Controls.Add(Me.BerP4)
        grpPathErrors.Controls.Add(Me.SesP3)
        grpPathErrors.Controls.Add(Me.EsP3)
        grpPathErrors.Controls.Add(Me.CvPfe3)
        grpPathErrors.Controls.Add(Me.BerPfe3)
        grpPathErrors.Controls.Add(Me.CvP3)
        grpPathErrors.Controls.Add(Me.BerP3)
        grpPathErrors.Controls.Add(Me.SesP2)
        grpPathErrors.Controls.Add(Me.EsP2)
        grpPathErrors.Controls.Add(Me.CvPfe2)
        grpPathErrors.Controls.Add(Me.BerPfe2)
        grpPathErrors.Controls.Add(Me.CvP2)
        grpPathErrors.Controls.Add(Me.BerP2)
        grpPathErrors.Controls.Add(Me.SesP1)
        grpPathErrors.Controls.Add(Me.EsP1)
        grpPathErrors.Controls.Add(Me.CvPfe1)
        grpPathErrors.Controls.Add(Me.BerPfe1)
        grpPathErrors.Controls.Add(Me.CvP1)
        grpPathErrors.Controls.Add(Me.BerP1)
        grpPathErrors.Controls.Add(Me.BerL)
        grpPathErrors.Controls.Add(Me.Label14)
        grpPathErrors.Controls.Add(Me.Label15)
        grpPathErrors.Controls.Add(Me.EsL)
        grpPathErrors.Controls.Add(Me.Label20)
        grpPathErrors.Controls.Add(Me.BerS)
        grpPathErrors.Controls.Add(Me.Label19)
        grpPathErrors.Controls.Add(Me.EsS)
        grpPathErrors.Controls.Add(Me.CvL)
        grpPathErrors.Controls.Add(Me.CvPt)
        grpPathErrors.Controls.Add(Me.Label13)
        grpPathErrors.Controls.Add(Me.RSBerThreshold)
        grpPathErrors.Controls.Add(Me.lblRSBerThreshold)
        grpPathErrors.Controls.Add(Me.PmDataClear)
        grpPathErrors.Controls.Add(Me.Label17)
        grpPathErrors.Controls.Add(Me.Label104)
        grpPathErrors.Controls.Add(Me.Label107)
        grpPathErrors.Controls.Add(Me.Label108)
        grpPathErrors.Controls.Add(Me.CvS)
        grpPathErrors.Controls.Add(Me.lblVC12)
        grpPathErrors.Controls.Add(Me.lblVC11)
        grpPathErrors.Controls.Add(Me.lblVC10)
        grpPathErrors.Controls.Add(Me.lblVC9)
        grpPathErrors.Controls.Add(Me.lblVC8)
        grpPathErrors.Controls.Add(Me.lblVC7)
        grpPathErrors.Controls.Add(Me.lblVC6)
        grpPathErrors.Controls.Add(Me.lblVC5)
        grpPathErrors.Controls.Add(Me.lblVC4)
        grpPathErrors.Controls.Add(Me.lblVC3)
        grpPathErrors.Controls.Add(Me.lblVC2)
        grpPathErrors.Controls.Add(Me.lblVC1)
        grpPathErrors.Controls.Add(Me.lblPmDataClear)
        grpPathErrors.Controls.Add(Me.lblB3BerThreshold)
        grpPathErrors.Controls.Add(Me.SesL)
        grpPathErrors.Controls.Add(Me.SesS)
        grpPathErrors.Controls.Add(Me.Label97)
        grpPathErrors.Controls.Add(Me.Sts13)
        grpPathErrors.Controls.Add(Me.SesP13)
        grpPathErrors.Controls.Add(Me.EsP13)
        grpPathErrors.Controls.Add(Me.CvPfe13)
        grpPathErrors.Controls.Add(Me.BerPfe13)
        grpPathErrors.Controls.Add(Me.CvP13)
        grpPathErrors.Controls.Add(Me.BerP13)
        grpPathErrors.Controls.Add(Me.lblVC13)
        grpPathErrors.Controls.Add(Me.Sts14)
        grpPathErrors.Controls.Add(Me.SesP14)
        grpPathErrors.Controls.Add(Me.EsP14)
        grpPathErrors.Controls.Add(Me.CvPfe14)
        grpPathErrors.Controls.Add(Me.BerPfe14)
        grpPathErrors.Controls.Add(Me.CvP14)
        grpPathErrors.Controls.Add(Me.BerP14)
        grpPathErrors.Controls.Add(Me.Label2)
        grpPathErrors.Controls.Add(Me.Sts15)
        grpPathErrors.Controls.Add(Me.SesP15)
        grpPathErrors.Controls.Add(Me.EsP15)
        grpPathErrors.Controls.Add(Me.CvPfe15)
        grpPathErrors.Controls.Add(Me.BerPfe15)
        grpPathErrors.Controls.Add(Me.CvP15)
        grpPathErrors.Controls.Add(Me.BerP15)
        grpPathErrors.Controls.Add(Me.Label3)
        grpPathErrors.Controls.Add(Me.Sts16)
        grpPathErrors.Controls.Add(Me.SesP16)
        grpPathErrors.Controls.Add(Me.EsP16)
        grpPathErrors.Controls.Add(Me.CvPfe16)
        grpPathErrors.Controls.Add(Me.BerPfe16)
        grpPathErrors.Controls.Add(Me.CvP16)
        grpPathErrors.Controls.Add(Me.BerP16)
        grpPathErrors.Controls.Add(Me.Label4)
        grpPathErrors.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        grpPathErrors.Location = New System.Drawing.Point(13, 8)
        grpPathErrors.Name = "grpPathErrors"
        grpPathErrors.Size = New System.Drawing.Size(608, 501)
        grpPathErrors.TabIndex = 179
        grpPathErrors.TabStop = False
        '
        'BerPt
        '
        BerPt.BackColor = System.Drawing.SystemColors.Control
        BerPt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BerPt.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BerPt.ForeColor = System.Drawing.Color.Black
        BerPt.FormatToType = valrevexLabel.FormatType.None
        BerPt.Location = New System.Drawing.Point(177, 418)
        BerPt.Name = "BerPt"
        BerPt.Size = New System.Drawing.Size(70, 20)
        BerPt.TabIndex = 313
        BerPt.Text = "-"
        BerPt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        BerPt.valrevexDisableBackColor = True
        BerPt.valrevexDisableText = False
        BerPt.valrevexDpName = "BerPt"
        BerPt.valrevexGrpIndex = 4
        '
        'BypassThreshold
        '
        BypassThreshold.BackColor = System.Drawing.SystemColors.Window
        BypassThreshold.Cursor = System.Windows.Forms.Cursors.Arrow
        BypassThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        BypassThreshold.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BypassThreshold.ForeColor = System.Drawing.Color.Black
        BypassThreshold.FormatToType = valrevexComboBox.FormatType.None
        BypassThreshold.ItemHeight = 13
        BypassThreshold.Location = New System.Drawing.Point(152, 471)
        BypassThreshold.Name = "BypassThreshold"
        BypassThreshold.Size = New System.Drawing.Size(96, 21)
        BypassThreshold.TabIndex = 312
        BypassThreshold.valrevexDisableText = False
        BypassThreshold.valrevexDpAdditionalValue = Nothing
        BypassThreshold.valrevexDpMax = 0
        BypassThreshold.valrevexDpMin = 0
        BypassThreshold.valrevexDpName = "BypassThreshold"
        BypassThreshold.valrevexGrpIndex = 4
        '
        'lblBypassThreshold
        '
        lblBypassThreshold.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lblBypassThreshold.Location = New System.Drawing.Point(10, 471)
        lblBypassThreshold.Name = "lblBypassThreshold"
        lblBypassThreshold.Size = New System.Drawing.Size(160, 24)
        lblBypassThreshold.TabIndex = 311
        lblBypassThreshold.Text = "Bypass BER Threshold"
        lblBypassThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblBypassThreshold.valrevexDpName = "BypassThreshold"
        lblBypassThreshold.valrevexGrpIndex = 4
        '
        'StsBypass
        '
        StsBypass.BackColor = System.Drawing.SystemColors.Control
        StsBypass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        StsBypass.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        StsBypass.ForeColor = System.Drawing.Color.Black
        StsBypass.FormatToType = valrevexLabel.FormatType.None
        StsBypass.Location = New System.Drawing.Point(82, 418)
        StsBypass.Name = "StsBypass"
        StsBypass.Size = New System.Drawing.Size(96, 20)
        StsBypass.TabIndex = 302
        StsBypass.Text = "-"
        StsBypass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        StsBypass.valrevexDisableBackColor = False
        StsBypass.valrevexDisableText = False
        StsBypass.valrevexDpName = "BypassStatus"
        StsBypass.valrevexGrpIndex = 4
        '
        'Sts12
        '
        Sts12.BackColor = System.Drawing.SystemColors.Control
        Sts12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts12.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts12.ForeColor = System.Drawing.Color.Black
        Sts12.FormatToType = valrevexLabel.FormatType.None
        Sts12.Location = New System.Drawing.Point(82, 310)
        Sts12.Name = "Sts12"
        Sts12.Size = New System.Drawing.Size(96, 20)
        Sts12.TabIndex = 294
        Sts12.Text = "-"
        Sts12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts12.valrevexDisableBackColor = False
        Sts12.valrevexDisableText = False
        Sts12.valrevexDpArrayIndex = 11
        Sts12.valrevexDpName = "Vc4Status"
        Sts12.valrevexGrpIndex = 4
        '
        'Sts11
        '
        Sts11.BackColor = System.Drawing.SystemColors.Control
        Sts11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts11.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts11.ForeColor = System.Drawing.Color.Black
        Sts11.FormatToType = valrevexLabel.FormatType.None
        Sts11.Location = New System.Drawing.Point(82, 291)
        Sts11.Name = "Sts11"
        Sts11.Size = New System.Drawing.Size(96, 20)
        Sts11.TabIndex = 286
        Sts11.Text = "-"
        Sts11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts11.valrevexDisableBackColor = False
        Sts11.valrevexDisableText = False
        Sts11.valrevexDpArrayIndex = 10
        Sts11.valrevexDpName = "Vc4Status"
        Sts11.valrevexGrpIndex = 4
        '
        'Sts10
        '
        Sts10.BackColor = System.Drawing.SystemColors.Control
        Sts10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts10.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts10.ForeColor = System.Drawing.Color.Black
        Sts10.FormatToType = valrevexLabel.FormatType.None
        Sts10.Location = New System.Drawing.Point(82, 272)
        Sts10.Name = "Sts10"
        Sts10.Size = New System.Drawing.Size(96, 20)
        Sts10.TabIndex = 278
        Sts10.Text = "-"
        Sts10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts10.valrevexDisableBackColor = False
        Sts10.valrevexDisableText = False
        Sts10.valrevexDpArrayIndex = 9
        Sts10.valrevexDpName = "Vc4Status"
        Sts10.valrevexGrpIndex = 4
        '
        'Sts9
        '
        Sts9.BackColor = System.Drawing.SystemColors.Control
        Sts9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts9.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts9.ForeColor = System.Drawing.Color.Black
        Sts9.FormatToType = valrevexLabel.FormatType.None
        Sts9.Location = New System.Drawing.Point(82, 253)
        Sts9.Name = "Sts9"
        Sts9.Size = New System.Drawing.Size(96, 20)
        Sts9.TabIndex = 270
        Sts9.Text = "-"
        Sts9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts9.valrevexDisableBackColor = False
        Sts9.valrevexDisableText = False
        Sts9.valrevexDpArrayIndex = 8
        Sts9.valrevexDpName = "Vc4Status"
        Sts9.valrevexGrpIndex = 4
        '
        'Sts8
        '
        Sts8.BackColor = System.Drawing.SystemColors.Control
        Sts8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts8.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts8.ForeColor = System.Drawing.Color.Black
        Sts8.FormatToType = valrevexLabel.FormatType.None
        Sts8.Location = New System.Drawing.Point(82, 234)
        Sts8.Name = "Sts8"
        Sts8.Size = New System.Drawing.Size(96, 20)
        Sts8.TabIndex = 262
        Sts8.Text = "-"
        Sts8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts8.valrevexDisableBackColor = False
        Sts8.valrevexDisableText = False
        Sts8.valrevexDpArrayIndex = 7
        Sts8.valrevexDpName = "Vc4Status"
        Sts8.valrevexGrpIndex = 4
        '
        'Sts7
        '
        Sts7.BackColor = System.Drawing.SystemColors.Control
        Sts7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts7.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts7.ForeColor = System.Drawing.Color.Black
        Sts7.FormatToType = valrevexLabel.FormatType.None
        Sts7.Location = New System.Drawing.Point(82, 215)
        Sts7.Name = "Sts7"
        Sts7.Size = New System.Drawing.Size(96, 20)
        Sts7.TabIndex = 254
        Sts7.Text = "-"
        Sts7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts7.valrevexDisableBackColor = False
        Sts7.valrevexDisableText = False
        Sts7.valrevexDpArrayIndex = 6
        Sts7.valrevexDpName = "Vc4Status"
        Sts7.valrevexGrpIndex = 4
        '
        'Sts6
        '
        Sts6.BackColor = System.Drawing.SystemColors.Control
        Sts6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts6.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts6.ForeColor = System.Drawing.Color.Black
        Sts6.FormatToType = valrevexLabel.FormatType.None
        Sts6.Location = New System.Drawing.Point(82, 196)
        Sts6.Name = "Sts6"
        Sts6.Size = New System.Drawing.Size(96, 20)
        Sts6.TabIndex = 246
        Sts6.Text = "-"
        Sts6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts6.valrevexDisableBackColor = False
        Sts6.valrevexDisableText = False
        Sts6.valrevexDpArrayIndex = 5
        Sts6.valrevexDpName = "Vc4Status"
        Sts6.valrevexGrpIndex = 4
        '
        'Sts5
        '
        Sts5.BackColor = System.Drawing.SystemColors.Control
        Sts5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts5.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts5.ForeColor = System.Drawing.Color.Black
        Sts5.FormatToType = valrevexLabel.FormatType.None
        Sts5.Location = New System.Drawing.Point(82, 177)
        Sts5.Name = "Sts5"
        Sts5.Size = New System.Drawing.Size(96, 20)
        Sts5.TabIndex = 238
        Sts5.Text = "-"
        Sts5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts5.valrevexDisableBackColor = False
        Sts5.valrevexDisableText = False
        Sts5.valrevexDpArrayIndex = 4
        Sts5.valrevexDpName = "Vc4Status"
        Sts5.valrevexGrpIndex = 4
        '
        'Sts4
        '
        Sts4.BackColor = System.Drawing.SystemColors.Control
        Sts4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts4.ForeColor = System.Drawing.Color.Black
        Sts4.FormatToType = valrevexLabel.FormatType.None
        Sts4.Location = New System.Drawing.Point(82, 158)
        Sts4.Name = "Sts4"
        Sts4.Size = New System.Drawing.Size(96, 20)
        Sts4.TabIndex = 230
        Sts4.Text = "-"
        Sts4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts4.valrevexDisableBackColor = False
        Sts4.valrevexDisableText = False
        Sts4.valrevexDpArrayIndex = 3
        Sts4.valrevexDpName = "Vc4Status"
        Sts4.valrevexGrpIndex = 4
        '
        'Sts3
        '
        Sts3.BackColor = System.Drawing.SystemColors.Control
        Sts3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts3.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts3.ForeColor = System.Drawing.Color.Black
        Sts3.FormatToType = valrevexLabel.FormatType.None
        Sts3.Location = New System.Drawing.Point(82, 139)
        Sts3.Name = "Sts3"
        Sts3.Size = New System.Drawing.Size(96, 20)
        Sts3.TabIndex = 222
        Sts3.Text = "-"
        Sts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts3.valrevexDisableBackColor = False
        Sts3.valrevexDisableText = False
        Sts3.valrevexDpArrayIndex = 2
        Sts3.valrevexDpName = "Vc4Status"
        Sts3.valrevexGrpIndex = 4
        '
        'Sts2
        '
        Sts2.BackColor = System.Drawing.SystemColors.Control
        Sts2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts2.ForeColor = System.Drawing.Color.Black
        Sts2.FormatToType = valrevexLabel.FormatType.None
        Sts2.Location = New System.Drawing.Point(82, 120)
        Sts2.Name = "Sts2"
        Sts2.Size = New System.Drawing.Size(96, 20)
        Sts2.TabIndex = 214
        Sts2.Text = "-"
        Sts2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts2.valrevexDisableBackColor = False
        Sts2.valrevexDisableText = False
        Sts2.valrevexDpArrayIndex = 1
        Sts2.valrevexDpName = "Vc4Status"
        Sts2.valrevexGrpIndex = 4
        '
        'Sts1
        '
        Sts1.BackColor = System.Drawing.SystemColors.Control
        Sts1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sts1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Sts1.ForeColor = System.Drawing.Color.Black
        Sts1.FormatToType = valrevexLabel.FormatType.None
        Sts1.Location = New System.Drawing.Point(82, 101)
        Sts1.Name = "Sts1"
        Sts1.Size = New System.Drawing.Size(96, 20)
        Sts1.TabIndex = 206
        Sts1.Text = "-"
        Sts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Sts1.valrevexDisableBackColor = False
        Sts1.valrevexDisableText = False
        Sts1.valrevexDpName = "Vc4Status"
        Sts1.valrevexGrpIndex = 4
        '
        'StsLine
        '
        StsLine.BackColor = System.Drawing.SystemColors.Control
        StsLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        StsLine.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        StsLine.ForeColor = System.Drawing.Color.Black
        StsLine.FormatToType = valrevexLabel.FormatType.None
        StsLine.Location = New System.Drawing.Point(82, 69)
        StsLine.Name = "StsLine"
        StsLine.Size = New System.Drawing.Size(96, 20)
        StsLine.TabIndex = 198
        StsLine.Text = "-"
        StsLine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        StsLine.valrevexDisableBackColor = False
        StsLine.valrevexDisableText = False
        StsLine.valrevexDpName = "LineStatus"
        StsLine.valrevexGrpIndex = 4
        '
        'StsSection
        '
        StsSection.BackColor = System.Drawing.SystemColors.Control
        StsSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        StsSection.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        StsSection.ForeColor = System.Drawing.Color.Black
        StsSection.FormatToType = valrevexLabel.FormatType.None
        StsSection.Location = New System.Drawing.Point(82, 50)
        StsSection.Name = "StsSection"
        StsSection.Size = New System.Drawing.Size(96, 20)
        StsSection.TabIndex = 190
        StsSection.Text = "-"
        StsSection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        StsSection.valrevexDisableBackColor = False
        StsSection.valrevexDisableText = False
        StsSection.valrevexDpName = "SectionStatus"
        StsSection.valrevexGrpIndex = 4
        '
        'Label22
        '
        Label22.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(82, 34)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(96, 14)
        Label22.TabIndex = 182
        Label22.Text = "STATUS"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Label25.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(200, 15)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(96, 14)
        Label25.TabIndex = 180
        Label25.Text = "NEAR END"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CvLfe
        '
        CvLfe.BackColor = System.Drawing.SystemColors.Control
        CvLfe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CvLfe.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CvLfe.ForeColor = System.Drawing.Color.Black
        CvLfe.FormatToType = valrevexLabel.FormatType.None
        CvLfe.Location = New System.Drawing.Point(521, 69)
        CvLfe.Name = "CvLfe"
        CvLfe.Size = New System.Drawing.Size(76, 20)
        CvLfe.TabIndex = 204
        CvLfe.Text = "-"
        CvLfe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CvLfe.valrevexDisableBackColor = True
        CvLfe.valrevexDisableText = False
        CvLfe.valrevexDpName = "CvLfe"
        CvLfe.valrevexGrpIndex = 4
        '
        'BerLfe
        '
        BerLfe.BackColor = System.Drawing.SystemColors.Control
        BerLfe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BerLfe.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BerLfe.ForeColor = System.Drawing.Color.Black
        BerLfe.FormatToType = valrevexLabel.FormatType.None
        BerLfe.Location = New System.Drawing.Point(452, 69)
        BerLfe.Name = "BerLfe"
        BerLfe.Size = New System.Drawing.Size(70, 20)
        BerLfe.TabIndex = 203
        BerLfe.Text = "-"
        BerLfe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        BerLfe.valrevexDisableBackColor = True
        BerLfe.valrevexDisableText = False
        BerLfe.valrevexDpName = "BerLfe"
        BerLfe.valrevexGrpIndex = 4
        '
        'Label105
        '
        Label105.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label105.Location = New System.Drawing.Point(521, 34)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(76, 14)
        Label105.TabIndex = 188
        Label105.Text = "CV"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Label106.Font = New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label106.Location = New System.Drawing.Point(452, 34)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(70, 14)
        Label106.TabIndex = 187
        Label106.Text = "BER"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3BerThreshold
        '
        B3BerThreshold.BackColor = System.Drawing.SystemColors.Window
        B3BerThreshold.Cursor = System.Windows.Forms.Cursors.Arrow
        B3BerThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        B3BerThreshold.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        B3BerThreshold.ForeColor = System.Drawing.Color.Black
        B3BerThreshold.FormatToType = valrevexComboBox.FormatType.None
        B3BerThreshold.ItemHeight = 13
        B3BerThreshold.Location = New System.Drawing.Point(452, 447)
        B3BerThreshold.Name = "B3BerThreshold"
        B3BerThreshold.Size = New System.Drawing.Size(96, 21)
        B3BerThreshold.TabIndex = 310
        B3BerThreshold.valrevexDisableText = False
        B3BerThreshold.valrevexDpAdditionalValue = Nothing
        B3BerThreshold.valrevexDpMax = 0
        B3BerThreshold.valrevexDpMin = 0
        B3BerThreshold.valrevexDpName = "B3BerThreshold"
        B3BerThreshold.valrevexGrpIndex = 4
        '
        'SesP12
        '
        SesP12.BackColor = System.Drawing.SystemColors.Control
        SesP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        SesP12.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        SesP12.ForeColor = System.Drawing.Color.Black
        SesP12.FormatToType = valrevexLabel.FormatType.None
        SesP12.Location = New System.Drawing.Point(380, 310)
        SesP12.Name = "SesP12"
        SesP12.Size = New System.Drawing.Size(60, 20)
        SesP12.TabIndex = 298
        SesP12.Text = "-"
        SesP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SesP12.valrevexDisableBackColor = True
        SesP12.valrevexDisableText = False
        SesP12.valrevexDpArrayIndex = 11
        SesP12.valrevexDpName = "SesP"
        SesP12.valrevexGrpIndex = 4
        '
        'EsP12
        '
        EsP12.BackColor = System.Drawing.SystemColors.Control
        EsP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        EsP12.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        EsP12.ForeColor = System.Drawing.Color.Black
        EsP12.FormatToType = valrevexLabel.FormatType.None
        EsP12.Location = New System.Drawing.Point(321, 310)
        EsP12.Name = "EsP12"
        EsP12.Size = New System.Drawing.Size(60, 20)
        EsP12.TabIndex = 297
        EsP12.Text = "-"
        EsP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EsP12.valrevexDisableBackColor = True
        EsP12.valrevexDisableText = False
        EsP12.valrevexDpArrayIndex = 11
        EsP12.valrevexDpName = "EsP"
        EsP12.valrevexGrpIndex = 4
        '
        'CvPfe12
        '
        CvPfe12.BackColor = System.Drawing.SystemColors.Control
        CvPfe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CvPfe12.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CvPfe12.ForeColor = System.Drawing.Color.Black
        CvPfe12.FormatToType = valrevexLabel.FormatType.None
        CvPfe12.Location = New System.Drawing.Point(521, 310)
        CvPfe12.Name = "CvPfe12"
        CvPfe12.Size = New System.Drawing.Size(76, 20)
        CvPfe12.TabIndex = 300
        CvPfe12.Text = "-"
        CvPfe12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CvPfe12.valrevexDisableBackColor = True
        CvPfe12.valrevexDisableText = False
        CvPfe12.valrevexDpArrayIndex = 11
        CvPfe12.valrevexDpName = "CvPfe"
        CvPfe12.valrevexGrpIndex = 4
        '
        'BerPfe12
        '
        BerPfe12.BackColor = System.Drawing.SystemColors.Control
        BerPfe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BerPfe12.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BerPfe12.ForeColor = System.Drawing.Color.Black
        BerPfe12.FormatToType = valrevexLabel.FormatType.None
        BerPfe12.Location = New System.Drawing.Point(452, 310)
        BerPfe12.Name = "BerPfe12"
        BerPfe12.Size = New System.Drawing.Size(70, 20)
        BerPfe12.TabIndex = 299
        BerPfe12.Text = "-"
        BerPfe12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        BerPfe12.valrevexDisableBackColor = True
        BerPfe12.valrevexDisableText = False
        BerPfe12.valrevexDpArrayIndex = 11
        BerPfe12.valrevexDpName = "BerPfe"
        BerPfe12.valrevexGrpIndex = 4
        '
        'CvP12
        '
        CvP12.BackColor = System.Drawing.SystemColors.Control
        CvP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CvP12.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CvP12.ForeColor = System.Drawing.Color.Black
        CvP12.FormatToType = valrevexLabel.FormatType.None
        CvP12.Location = New System.Drawing.Point(246, 310)
        CvP12.Name = "CvP12"
        CvP12.Size = New System.Drawing.Size(76, 20)
        CvP12.TabIndex = 296
        CvP12.Text = "-"
        CvP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CvP12.valrevexDisableBackColor = True
        CvP12.valrevexDisableText = False
        CvP12.valrevexDpArrayIndex = 11
        CvP12.valrevexDpName = "CvP"
        CvP12.valrevexGrpIndex = 4
        '
        'BerP12
        '
        BerP12.BackColor = System.Drawing.SystemColors.Control
        BerP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BerP12.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BerP12.ForeColor = System.Drawing.Color.Black
        BerP12.FormatToType = valrevexLabel.FormatType.None
        BerP12.Location = New System.Drawing.Point(177, 310)
        BerP12.Name = "BerP12"
        BerP12.Size = New System.Drawing.Size(70, 20)
        BerP12.TabIndex = 295
        BerP12.Text = "-"
        BerP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        BerP12.valrevexDisableBackColor = True
        BerP12.valrevexDisableText = False
        BerP12.valrevexDpArrayIndex = 11
        BerP12.valrevexDpName = "BerP"
        BerP12.valrevexGrpIndex = 4
        '
        'SesP11
        '
        SesP11.BackColor = System.Drawing.SystemColors.Control
        SesP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        SesP11.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        SesP11.ForeColor = System.Drawing.Color.Black
        SesP11.FormatToType = valrevexLabel.FormatType.None
        SesP11.Location = New System.Drawing.Point(380, 291)
        SesP11.Name = "SesP11"
        SesP11.Size = New System.Drawing.Size(60, 20)
        SesP11.TabIndex = 290
        SesP11.Text = "-"
        SesP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SesP11.valrevexDisableBackColor = True
        SesP11.valrevexDisableText = False
        SesP11.valrevexDpArrayIndex = 10
        SesP11.valrevexDpName = "SesP"
        SesP11.valrevexGrpIndex = 4
        '
        'EsP11
        '
        EsP11.BackColor = System.Drawing.SystemColors.Control
        EsP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        EsP11.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        EsP11.ForeColor = System.Drawing.Color.Black
        EsP11.FormatToType = valrevexLabel.FormatType.None
        EsP11.Location = New System.Drawing.Point(321, 291)
        EsP11.Name = "EsP11"
        EsP11.Size = New System.Drawing.Size(60, 20)
        EsP11.TabIndex = 289
        EsP11.Text = "-"
        EsP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EsP11.valrevexDisableBackColor = True
        EsP11.valrevexDisableText = False
        EsP11.valrevexDpArrayIndex = 10
        EsP11.valrevexDpName = "EsP"
        EsP11.valrevexGrpIndex = 4
        '
        'CvPfe11
        '
        CvPfe11.BackColor = System.Drawing.SystemColors.Control
        CvPfe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CvPfe11.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CvPfe11.ForeColor = System.Drawing.Color.Black
        CvPfe11.FormatToType = valrevexLabel.FormatType.None
        CvPfe11.Location = New System.Drawing.Point(521, 291)
        CvPfe11.Name = "CvPfe11"
        CvPfe11.Size = New System.Drawing.Size(76, 20)
        CvPfe11.TabIndex = 292
        CvPfe11.Text = "-"
        CvPfe11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CvPfe11.valrevexDisableBackColor = True
        CvPfe11.valrevexDisableText = False
        CvPfe11.valrevexDpArrayIndex = 10
        CvPfe11.valrevexDpName = "CvPfe"
        CvPfe11.valrevexGrpIndex = 4
        '
        'BerPfe11
        '
        BerPfe11.BackColor = System.Drawing.SystemColors.Control
        BerPfe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BerPfe11.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BerPfe11.ForeColor = System.Drawing.Color.Black
        BerPfe11.FormatToType = valrevexLabel.FormatType.None
        BerPfe11.Location = New System.Drawing.Point(452, 291)
        BerPfe11.Name = "BerPfe11"
        BerPfe11.Size = New System.Drawing.Size(70, 20)
        BerPfe11.TabIndex = 291
        BerPfe11.Text = "-"
        BerPfe11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        BerPfe11.valrevexDisableBackColor = True
        BerPfe11.valrevexDisableText = False
        BerPfe11.valrevexDpArrayIndex = 10
        BerPfe11.valrevexDpName = "BerPfe"
        BerPfe11.valrevexGrpIndex = 4
        '
        'CvP11
        '
        CvP11.BackColor = System.Drawing.SystemColors.Control
        CvP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CvP11.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CvP11.ForeColor = System.Drawing.Color.Black
        CvP11.FormatToType = valrevexLabel.FormatType.None
        CvP11.Location = New System.Drawing.Point(246, 291)
        CvP11.Name = "CvP11"
        CvP11.Size = New System.Drawing.Size(76, 20)
        CvP11.TabIndex = 288
        CvP11.Text = "-"
        CvP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CvP11.valrevexDisableBackColor = True
        CvP11.valrevexDisableText = False
        CvP11.valrevexDpArrayIndex = 10
        CvP11.valrevexDpName = "CvP"
        CvP11.valrevexGrpIndex = 4
        '
        'BerP11
        '
        BerP11.BackColor = System.Drawing.SystemColors.Control
        BerP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BerP11.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BerP11.ForeColor = System.Drawing.Color.Black
        BerP11.FormatToType = valrevexLabel.FormatType.None
        BerP11.Location = New System.Drawing.Point(177, 291)
        BerP11.Name = "BerP11"
        BerP11.Size = New System.Drawing.Size(70, 20)
        BerP11.TabIndex = 287
        BerP11.Text = "-"
        BerP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        BerP11.valrevexDisableBackColor = True
        BerP11.valrevexDisableText = False
        BerP11.valrevexDpArrayIndex = 10
        BerP11.valrevexDpName = "BerP"
        BerP11.valrevexGrpIndex = 4
        '
        'SesP10
        '
        SesP10.BackColor = System.Drawing.SystemColors.Control
        SesP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        SesP10.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        SesP10.ForeColor = System.Drawing.Color.Black
        SesP10.FormatToType = valrevexLabel.FormatType.None
        SesP10.Location = New System.Drawing.Point(380, 272)
        SesP10.Name = "SesP10"
        SesP10.Size = New System.Drawing.Size(60, 20)
        SesP10.TabIndex = 282
        SesP10.Text = "-"
        SesP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SesP10.valrevexDisableBackColor = True
        SesP10.valrevexDisableText = False
        SesP10.valrevexDpArrayIndex = 9
        SesP10.valrevexDpName = "SesP"
        SesP10.valrevexGrpIndex = 4
        '
        'EsP10
        '
        EsP10.BackColor = System.Drawing.SystemColors.Control
        EsP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        EsP10.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        EsP10.ForeColor = System.Drawing.Color.Black
        EsP10.FormatToType = valrevexLabel.FormatType.None
        EsP10.Location = New System.Drawing.Point(321, 272)
        EsP10.Name = "EsP10"
        EsP10.Size = New System.Drawing.Size(60, 20)
        EsP10.TabIndex = 281
        EsP10.Text = "-"
        EsP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EsP10.valrevexDisableBackColor = True
        EsP10.valrevexDisableText = False
        EsP10.valrevexDpArrayIndex = 9
        EsP10.valrevexDpName = "EsP"
        EsP10.valrevexGrpIndex = 4
        '
        'CvPfe10
        '
        CvPfe10.BackColor = System.Drawing.SystemColors.Control
        CvPfe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CvPfe10.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CvPfe10.ForeColor = System.Drawing.Color.Black
        CvPfe10.FormatToType = valrevexLabel.FormatType.None
        CvPfe10.Location = New System.Drawing.Point(521, 272)
        CvPfe10.Name = "CvPfe10"
        CvPfe10.Size = New System.Drawing.Size(76, 20)
        CvPfe10.TabIndex = 284
        CvPfe10.Text = "-"
        CvPfe10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CvPfe10.valrevexDisableBackColor = True
        CvPfe10.valrevexDisableText = False
        CvPfe10.valrevexDpArrayIndex = 9
        CvPfe10.valrevexDpName = "CvPfe"
        CvPfe10.valrevexGrpIndex = 4
        '
        'BerPfe10
        '
        BerPfe10.BackColor = System.Drawing.SystemColors.Control
        BerPfe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BerPfe10.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BerPfe10.ForeColor = System.Drawing.Color.Black
        BerPfe10.FormatToType = valrevexLabel.FormatType.None
        BerPfe10.Location = New System.Drawing.Point(452, 272)
        BerPfe10.Name = "BerPfe10"
        BerPfe10.Size = New System.Drawing.Size(70, 20)
        BerPfe10.TabIndex = 283
        BerPfe10.Text = "-"
        BerPfe10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        BerPfe10.valrevexDisableBackColor = True
        BerPfe10.valrevexDisableText = False
        BerPfe10.valrevexDpArrayIndex = 9
        BerPfe10.valrevexDpName = "BerPfe"
        BerPfe10.valrevexGrpIndex = 4
        '
        'CvP10
        '
        CvP10.BackColor = System.Drawing.SystemColors.Control
        CvP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CvP10.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CvP10.ForeColor = System.Drawing.Color.Black
        CvP10.FormatToType = valrevexLabel.FormatType.None
        CvP10.Location = New System.Drawing.Point(246, 272)
        CvP10.Name = "CvP10"
        CvP10.Size = New System.Drawing.Size(76, 20)
        CvP10.TabIndex = 280
        CvP10.Text = "-"
        CvP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CvP10.valrevexDisableBackColor = True
        CvP10.valrevexDisableText = False
        CvP10.valrevexDpArrayIndex = 9
        CvP10.valrevexDpName = "CvP"
        CvP10.valrevexGrpIndex = 4
        '
        'BerP10
        '
        BerP10.BackColor = System.Drawing.SystemColors.Control
        BerP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

    End Sub

End Class
