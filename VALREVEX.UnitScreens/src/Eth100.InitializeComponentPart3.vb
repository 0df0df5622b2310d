Partial Public Class Eth100
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'Rber
        '

        Rber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Rber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Rber.ForeColor = System.Drawing.Color.Black
        Rber.FormatToType = valrevexLabel.FormatType.None
        Rber.Location = New System.Drawing.Point(77, 62)
        Rber.Name = "Rber"
        Rber.Size = New System.Drawing.Size(55, 18)
        Rber.TabIndex = 518
        Rber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Rber.valrevexDisableBackColor = False
        Rber.valrevexDisableText = False
        Rber.valrevexDpName = "B3BerRight"
        Rber.valrevexGrpIndex = 1
        Rber.Visible = False

        '
        'Rcnt
        '

        Rcnt.BackColor = System.Drawing.SystemColors.Control
        Rcnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Rcnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Rcnt.ForeColor = System.Drawing.Color.Black
        Rcnt.FormatToType = valrevexLabel.FormatType.None
        Rcnt.Location = New System.Drawing.Point(132, 62)
        Rcnt.Name = "Rcnt"
        Rcnt.Size = New System.Drawing.Size(39, 18)
        Rcnt.TabIndex = 519
        Rcnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Rcnt.valrevexDisableBackColor = False
        Rcnt.valrevexDisableText = False
        Rcnt.valrevexDpName = "B3CountRight"
        Rcnt.valrevexGrpIndex = 1
        '
        'StatusR
        '

        StatusR.BackColor = System.Drawing.SystemColors.Control
        StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusR.ForeColor = System.Drawing.Color.Black
        StatusR.FormatToType = valrevexLabel.FormatType.None
        StatusR.Location = New System.Drawing.Point(20, 62)
        StatusR.Name = "StatusR"
        StatusR.Size = New System.Drawing.Size(57, 18)
        StatusR.TabIndex = 517
        StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        StatusR.valrevexDisableBackColor = False
        StatusR.valrevexDisableText = False
        StatusR.valrevexDpName = "StatusRight"
        StatusR.valrevexGrpIndex = 1
        '
        'Label12
        '

        Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(77, 12)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(94, 16)
        Label12.TabIndex = 511
        Label12.Text = "--- Errors ---"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lnode
        '

        Lnode.BackColor = System.Drawing.SystemColors.Control
        Lnode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Lnode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lnode.ForeColor = System.Drawing.Color.Black
        Lnode.FormatToType = valrevexLabel.FormatType.None
        Lnode.Location = New System.Drawing.Point(412, 44)
        Lnode.Name = "Lnode"
        Lnode.Size = New System.Drawing.Size(26, 18)
        Lnode.TabIndex = 496
        Lnode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lnode.valrevexDisableBackColor = False
        Lnode.valrevexDisableText = False
        Lnode.valrevexDpName = "NodeLeft"
        Lnode.valrevexGrpIndex = 1
        '
        'Lring
        '

        Lring.BackColor = System.Drawing.SystemColors.Control
        Lring.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Lring.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lring.ForeColor = System.Drawing.Color.Black
        Lring.FormatToType = valrevexLabel.FormatType.None
        Lring.Location = New System.Drawing.Point(387, 44)
        Lring.Name = "Lring"
        Lring.Size = New System.Drawing.Size(25, 18)
        Lring.TabIndex = 495
        Lring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lring.valrevexDisableBackColor = False
        Lring.valrevexDisableText = False
        Lring.valrevexDpName = "RingLeft"
        Lring.valrevexGrpIndex = 1
        '
        'Lcnt
        '

        Lcnt.BackColor = System.Drawing.SystemColors.Control
        Lcnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Lcnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lcnt.ForeColor = System.Drawing.Color.Black
        Lcnt.FormatToType = valrevexLabel.FormatType.None
        Lcnt.Location = New System.Drawing.Point(132, 44)
        Lcnt.Name = "Lcnt"
        Lcnt.Size = New System.Drawing.Size(39, 18)
        Lcnt.TabIndex = 486
        Lcnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lcnt.valrevexDisableBackColor = False
        Lcnt.valrevexDisableText = False
        Lcnt.valrevexDpName = "B3CountLeft"
        Lcnt.valrevexGrpIndex = 1
        '
        'StatusL
        '

        StatusL.BackColor = System.Drawing.SystemColors.Control
        StatusL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatusL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusL.ForeColor = System.Drawing.Color.Black
        StatusL.FormatToType = valrevexLabel.FormatType.None
        StatusL.Location = New System.Drawing.Point(20, 44)
        StatusL.Name = "StatusL"
        StatusL.Size = New System.Drawing.Size(57, 18)
        StatusL.TabIndex = 481
        StatusL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        StatusL.valrevexDisableBackColor = False
        StatusL.valrevexDisableText = False
        StatusL.valrevexDpName = "StatusLeft"
        StatusL.valrevexGrpIndex = 1
        '
        'Rtype
        '

        Rtype.BackColor = System.Drawing.SystemColors.Control
        Rtype.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Rtype.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Rtype.ForeColor = System.Drawing.Color.Black
        Rtype.FormatToType = valrevexLabel.FormatType.None
        Rtype.Location = New System.Drawing.Point(438, 62)
        Rtype.Name = "Rtype"
        Rtype.Size = New System.Drawing.Size(45, 18)
        Rtype.TabIndex = 528
        Rtype.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Rtype.valrevexDisableBackColor = False
        Rtype.valrevexDisableText = False
        Rtype.valrevexDpName = "SpeSourceRight"
        Rtype.valrevexGrpIndex = 1
        '
        'Ltype
        '

        Ltype.BackColor = System.Drawing.SystemColors.Control
        Ltype.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Ltype.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Ltype.ForeColor = System.Drawing.Color.Black
        Ltype.FormatToType = valrevexLabel.FormatType.None
        Ltype.Location = New System.Drawing.Point(438, 44)
        Ltype.Name = "Ltype"
        Ltype.Size = New System.Drawing.Size(45, 18)
        Ltype.TabIndex = 497
        Ltype.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ltype.valrevexDisableBackColor = False
        Ltype.valrevexDisableText = False
        Ltype.valrevexDpName = "SpeSourceLeft"
        Ltype.valrevexGrpIndex = 1
        '
        'DropUseInPk
        '

        DropUseInPk.BackColor = System.Drawing.SystemColors.Control
        DropUseInPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropUseInPk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropUseInPk.ForeColor = System.Drawing.Color.Black
        DropUseInPk.FormatToType = valrevexLabel.FormatType.None
        DropUseInPk.Location = New System.Drawing.Point(225, 80)
        DropUseInPk.Name = "DropUseInPk"
        DropUseInPk.Size = New System.Drawing.Size(54, 18)
        DropUseInPk.TabIndex = 612
        DropUseInPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        DropUseInPk.valrevexDisableBackColor = False
        DropUseInPk.valrevexDisableText = False
        DropUseInPk.valrevexDpName = "RateInDropPk"
        DropUseInPk.valrevexGrpIndex = 1
        '
        'DropUseOutAv
        '

        DropUseOutAv.BackColor = System.Drawing.SystemColors.Control
        DropUseOutAv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropUseOutAv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropUseOutAv.ForeColor = System.Drawing.Color.Black
        DropUseOutAv.FormatToType = valrevexLabel.FormatType.None
        DropUseOutAv.Location = New System.Drawing.Point(279, 80)
        DropUseOutAv.Name = "DropUseOutAv"
        DropUseOutAv.Size = New System.Drawing.Size(54, 18)
        DropUseOutAv.TabIndex = 611
        DropUseOutAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        DropUseOutAv.valrevexDisableBackColor = False
        DropUseOutAv.valrevexDisableText = False
        DropUseOutAv.valrevexDpName = "RateOutDropAv"
        DropUseOutAv.valrevexGrpIndex = 1
        '
        'DropUseOutPk
        '

        DropUseOutPk.BackColor = System.Drawing.SystemColors.Control
        DropUseOutPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropUseOutPk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropUseOutPk.ForeColor = System.Drawing.Color.Black
        DropUseOutPk.FormatToType = valrevexLabel.FormatType.None
        DropUseOutPk.Location = New System.Drawing.Point(333, 80)
        DropUseOutPk.Name = "DropUseOutPk"
        DropUseOutPk.Size = New System.Drawing.Size(54, 18)
        DropUseOutPk.TabIndex = 613
        DropUseOutPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        DropUseOutPk.valrevexDisableBackColor = False
        DropUseOutPk.valrevexDisableText = False
        DropUseOutPk.valrevexDpName = "RateOutDropPk"
        DropUseOutPk.valrevexGrpIndex = 1
        '
        'DropUseOutPkPct
        '

        DropUseOutPkPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropUseOutPkPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropUseOutPkPct.Location = New System.Drawing.Point(333, 80)
        DropUseOutPkPct.Name = "DropUseOutPkPct"
        DropUseOutPkPct.Size = New System.Drawing.Size(54, 18)
        DropUseOutPkPct.TabIndex = 838
        DropUseOutPkPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'DropUseOutAvPct
        '
        DropUseOutAvPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropUseOutAvPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropUseOutAvPct.Location = New System.Drawing.Point(279, 80)
        DropUseOutAvPct.Name = "DropUseOutAvPct"
        DropUseOutAvPct.Size = New System.Drawing.Size(54, 18)
        DropUseOutAvPct.TabIndex = 835
        DropUseOutAvPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'DropUseInPkPct
        '
        DropUseInPkPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropUseInPkPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropUseInPkPct.Location = New System.Drawing.Point(225, 80)
        DropUseInPkPct.Name = "DropUseInPkPct"
        DropUseInPkPct.Size = New System.Drawing.Size(54, 18)
        DropUseInPkPct.TabIndex = 832
        DropUseInPkPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'DropUseInAvPct
        '
        DropUseInAvPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropUseInAvPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropUseInAvPct.Location = New System.Drawing.Point(171, 80)
        DropUseInAvPct.Name = "DropUseInAvPct"
        DropUseInAvPct.Size = New System.Drawing.Size(54, 18)
        DropUseInAvPct.TabIndex = 829
        DropUseInAvPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'LUseInPk
        '
        LUseInPk.BackColor = System.Drawing.SystemColors.Control
        LUseInPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseInPk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseInPk.ForeColor = System.Drawing.Color.Black
        LUseInPk.FormatToType = valrevexLabel.FormatType.None
        LUseInPk.Location = New System.Drawing.Point(225, 44)
        LUseInPk.Name = "LUseInPk"
        LUseInPk.Size = New System.Drawing.Size(54, 18)
        LUseInPk.TabIndex = 531
        LUseInPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LUseInPk.valrevexDisableBackColor = False
        LUseInPk.valrevexDisableText = False
        LUseInPk.valrevexDpName = "RateInLeftPk"
        LUseInPk.valrevexGrpIndex = 1
        '
        'LUseOutAv
        '
        LUseOutAv.BackColor = System.Drawing.SystemColors.Control
        LUseOutAv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseOutAv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseOutAv.ForeColor = System.Drawing.Color.Black
        LUseOutAv.FormatToType = valrevexLabel.FormatType.None
        LUseOutAv.Location = New System.Drawing.Point(279, 44)
        LUseOutAv.Name = "LUseOutAv"
        LUseOutAv.Size = New System.Drawing.Size(54, 18)
        LUseOutAv.TabIndex = 490
        LUseOutAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LUseOutAv.valrevexDisableBackColor = False
        LUseOutAv.valrevexDisableText = False
        LUseOutAv.valrevexDpName = "RateOutLeftAv"
        LUseOutAv.valrevexGrpIndex = 1
        '
        'LUseOutPk
        '
        LUseOutPk.BackColor = System.Drawing.SystemColors.Control
        LUseOutPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseOutPk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseOutPk.ForeColor = System.Drawing.Color.Black
        LUseOutPk.FormatToType = valrevexLabel.FormatType.None
        LUseOutPk.Location = New System.Drawing.Point(333, 44)
        LUseOutPk.Name = "LUseOutPk"
        LUseOutPk.Size = New System.Drawing.Size(54, 18)
        LUseOutPk.TabIndex = 538
        LUseOutPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LUseOutPk.valrevexDisableBackColor = False
        LUseOutPk.valrevexDisableText = False
        LUseOutPk.valrevexDpName = "RateOutLeftPk"
        LUseOutPk.valrevexGrpIndex = 1
        '
        'LUseOutPkPct
        '
        LUseOutPkPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseOutPkPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseOutPkPct.Location = New System.Drawing.Point(333, 44)
        LUseOutPkPct.Name = "LUseOutPkPct"
        LUseOutPkPct.Size = New System.Drawing.Size(54, 18)
        LUseOutPkPct.TabIndex = 836
        LUseOutPkPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'LUseOutAvPct
        '
        LUseOutAvPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseOutAvPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseOutAvPct.Location = New System.Drawing.Point(279, 44)
        LUseOutAvPct.Name = "LUseOutAvPct"
        LUseOutAvPct.Size = New System.Drawing.Size(54, 18)
        LUseOutAvPct.TabIndex = 833
        LUseOutAvPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'LUseInPkPct
        '
        LUseInPkPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseInPkPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseInPkPct.Location = New System.Drawing.Point(225, 44)
        LUseInPkPct.Name = "LUseInPkPct"
        LUseInPkPct.Size = New System.Drawing.Size(54, 18)
        LUseInPkPct.TabIndex = 830
        LUseInPkPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'RUseInPk
        '
        RUseInPk.BackColor = System.Drawing.SystemColors.Control
        RUseInPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseInPk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseInPk.ForeColor = System.Drawing.Color.Black
        RUseInPk.FormatToType = valrevexLabel.FormatType.None
        RUseInPk.Location = New System.Drawing.Point(225, 62)
        RUseInPk.Name = "RUseInPk"
        RUseInPk.Size = New System.Drawing.Size(54, 18)
        RUseInPk.TabIndex = 533
        RUseInPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RUseInPk.valrevexDisableBackColor = False
        RUseInPk.valrevexDisableText = False
        RUseInPk.valrevexDpName = "RateInRightPk"
        RUseInPk.valrevexGrpIndex = 1
        '
        'RUseInAv
        '
        RUseInAv.BackColor = System.Drawing.SystemColors.Control
        RUseInAv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseInAv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseInAv.ForeColor = System.Drawing.Color.Black
        RUseInAv.FormatToType = valrevexLabel.FormatType.None
        RUseInAv.Location = New System.Drawing.Point(171, 62)
        RUseInAv.Name = "RUseInAv"
        RUseInAv.Size = New System.Drawing.Size(54, 18)
        RUseInAv.TabIndex = 520
        RUseInAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RUseInAv.valrevexDisableBackColor = False
        RUseInAv.valrevexDisableText = False
        RUseInAv.valrevexDpName = "RateInRightAv"
        RUseInAv.valrevexGrpIndex = 1
        '
        'RUseOutAv
        '
        RUseOutAv.BackColor = System.Drawing.SystemColors.Control
        RUseOutAv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseOutAv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseOutAv.ForeColor = System.Drawing.Color.Black
        RUseOutAv.FormatToType = valrevexLabel.FormatType.None
        RUseOutAv.Location = New System.Drawing.Point(279, 62)
        RUseOutAv.Name = "RUseOutAv"
        RUseOutAv.Size = New System.Drawing.Size(54, 18)
        RUseOutAv.TabIndex = 521
        RUseOutAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RUseOutAv.valrevexDisableBackColor = False
        RUseOutAv.valrevexDisableText = False
        RUseOutAv.valrevexDpName = "RateOutRightAv"
        RUseOutAv.valrevexGrpIndex = 1
        '
        'RUseOutPk
        '
        RUseOutPk.BackColor = System.Drawing.SystemColors.Control
        RUseOutPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseOutPk.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseOutPk.ForeColor = System.Drawing.Color.Black
        RUseOutPk.FormatToType = valrevexLabel.FormatType.None
        RUseOutPk.Location = New System.Drawing.Point(333, 62)
        RUseOutPk.Name = "RUseOutPk"
        RUseOutPk.Size = New System.Drawing.Size(54, 18)
        RUseOutPk.TabIndex = 540
        RUseOutPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RUseOutPk.valrevexDisableBackColor = False
        RUseOutPk.valrevexDisableText = False
        RUseOutPk.valrevexDpName = "RateOutRightPk"
        RUseOutPk.valrevexGrpIndex = 1
        '
        'RUseOutPkPct
        '
        RUseOutPkPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseOutPkPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseOutPkPct.Location = New System.Drawing.Point(333, 62)
        RUseOutPkPct.Name = "RUseOutPkPct"
        RUseOutPkPct.Size = New System.Drawing.Size(54, 18)
        RUseOutPkPct.TabIndex = 837
        RUseOutPkPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'RUseOutAvPct
        '
        RUseOutAvPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseOutAvPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseOutAvPct.Location = New System.Drawing.Point(279, 62)
        RUseOutAvPct.Name = "RUseOutAvPct"
        RUseOutAvPct.Size = New System.Drawing.Size(54, 18)
        RUseOutAvPct.TabIndex = 834
        RUseOutAvPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'RUseInPkPct
        '
        RUseInPkPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseInPkPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseInPkPct.Location = New System.Drawing.Point(225, 62)
        RUseInPkPct.Name = "RUseInPkPct"
        RUseInPkPct.Size = New System.Drawing.Size(54, 18)
        RUseInPkPct.TabIndex = 831
        RUseInPkPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'RUseInAvPct
        '
        RUseInAvPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RUseInAvPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RUseInAvPct.Location = New System.Drawing.Point(171, 62)
        RUseInAvPct.Name = "RUseInAvPct"
        RUseInAvPct.Size = New System.Drawing.Size(54, 18)
        RUseInAvPct.TabIndex = 828
        RUseInAvPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'lblDrop
        '
        lblDrop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDrop.Location = New System.Drawing.Point(140, 82)
        lblDrop.Name = "lblDrop"
        lblDrop.Size = New System.Drawing.Size(34, 18)
        lblDrop.TabIndex = 614
        lblDrop.Text = "Drop"
        lblDrop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DropPortType
        '
        DropPortType.BackColor = System.Drawing.SystemColors.Control
        DropPortType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DropPortType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DropPortType.ForeColor = System.Drawing.Color.Black
        DropPortType.FormatToType = valrevexLabel.FormatType.None
        DropPortType.Location = New System.Drawing.Point(141, 86)
        DropPortType.Name = "DropPortType"
        DropPortType.Size = New System.Drawing.Size(12, 12)
        DropPortType.TabIndex = 839
        DropPortType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        DropPortType.valrevexDisableBackColor = False
        DropPortType.valrevexDisableText = False
        DropPortType.valrevexDpName = "Port0Type"
        DropPortType.valrevexGrpIndex = 1
        DropPortType.Visible = False
        '
        'LUseInAv
        '
        LUseInAv.BackColor = System.Drawing.SystemColors.Control
        LUseInAv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseInAv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseInAv.ForeColor = System.Drawing.Color.Black
        LUseInAv.FormatToType = valrevexLabel.FormatType.None
        LUseInAv.Location = New System.Drawing.Point(171, 44)
        LUseInAv.Name = "LUseInAv"
        LUseInAv.Size = New System.Drawing.Size(54, 18)
        LUseInAv.TabIndex = 489
        LUseInAv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LUseInAv.valrevexDisableBackColor = False
        LUseInAv.valrevexDisableText = False
        LUseInAv.valrevexDpName = "RateInLeftAv"
        LUseInAv.valrevexGrpIndex = 1
        '
        'LUseInAvPct
        '
        LUseInAvPct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LUseInAvPct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LUseInAvPct.Location = New System.Drawing.Point(171, 44)
        LUseInAvPct.Name = "LUseInAvPct"
        LUseInAvPct.Size = New System.Drawing.Size(54, 18)
        LUseInAvPct.TabIndex = 827
        LUseInAvPct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'BerL
        '
        BerL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        BerL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BerL.Location = New System.Drawing.Point(77, 44)
        BerL.Name = "BerL"
        BerL.Size = New System.Drawing.Size(55, 18)
        BerL.TabIndex = 860
        BerL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'Lber
        '
        Lber.BackColor = System.Drawing.SystemColors.Control
        Lber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Lber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lber.ForeColor = System.Drawing.Color.Black
        Lber.FormatToType = valrevexLabel.FormatType.None
        Lber.Location = New System.Drawing.Point(77, 44)
        Lber.Name = "Lber"
        Lber.Size = New System.Drawing.Size(55, 18)
        Lber.TabIndex = 485
        Lber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lber.valrevexDisableBackColor = False
        Lber.valrevexDisableText = False
        Lber.valrevexDpName = "B3BerLeft"
        Lber.valrevexGrpIndex = 1
        Lber.Visible = False


        '
        'TabLine
        '
        TabLine.Controls.Add(grbLineRight)
        TabLine.Controls.Add(grbLineLeft)
        TabLine.Controls.Add(GroupBox2)
        TabLine.Location = New System.Drawing.Point(4, 23)
        TabLine.Name = "TabLine"
        TabLine.Size = New System.Drawing.Size(493, 369)
        TabLine.TabIndex = 6
        TabLine.Text = "Line"

        '
        'grbLineRight
        '
        grbLineRight.Controls.Add(SlotStatusR1)
        grbLineRight.Controls.Add(MacRt)
        grbLineRight.Controls.Add(MacLft)
        grbLineRight.Controls.Add(MacStatR)
        grbLineRight.Controls.Add(MacStatL)
        grbLineRight.Controls.Add(lblMacAddr)
        grbLineRight.Controls.Add(MacRight)
        grbLineRight.Controls.Add(MacMe)
        grbLineRight.Controls.Add(MacLeft)
        grbLineRight.Controls.Add(cmdIncH4R)
        grbLineRight.Controls.Add(XmtH4R6)
        grbLineRight.Controls.Add(XmtH4R5)
        grbLineRight.Controls.Add(XmtH4R4)
        grbLineRight.Controls.Add(XmtH4R3)
        grbLineRight.Controls.Add(XmtH4R2)
        grbLineRight.Controls.Add(XmtH4R1)
        grbLineRight.Controls.Add(lblFarCvR)
        grbLineRight.Controls.Add(lblFarBerR)
        grbLineRight.Controls.Add(lblLocCvR)
        grbLineRight.Controls.Add(lblLocBerR)
        grbLineRight.Controls.Add(lblRcvH4R)
        grbLineRight.Controls.Add(lblSlotStatusR)
        grbLineRight.Controls.Add(lblTestR)
        grbLineRight.Controls.Add(clrCvCounts)
        grbLineRight.Controls.Add(FarCvR6)
        grbLineRight.Controls.Add(FarCvR5)
        grbLineRight.Controls.Add(FarCvR4)
        grbLineRight.Controls.Add(FarCvR3)
        grbLineRight.Controls.Add(FarBerR4)
        grbLineRight.Controls.Add(FarBerR3)
        grbLineRight.Controls.Add(FarBerR2)
        grbLineRight.Controls.Add(FarCvR2)
        grbLineRight.Controls.Add(Label7)
        grbLineRight.Controls.Add(FarBerR1)
        grbLineRight.Controls.Add(FarCvR1)
        grbLineRight.Controls.Add(LocCvR3)
        grbLineRight.Controls.Add(LocBerR6)
        grbLineRight.Controls.Add(LocBerR3)
        grbLineRight.Controls.Add(RcvH4R6)
        grbLineRight.Controls.Add(RcvH4R5)
        grbLineRight.Controls.Add(RcvH4R4)
        grbLineRight.Controls.Add(RcvH4R3)
        grbLineRight.Controls.Add(RcvH4R2)
        grbLineRight.Controls.Add(RcvH4R1)
        grbLineRight.Controls.Add(RcvF2R6)
        grbLineRight.Controls.Add(RcvF2R5)
        grbLineRight.Controls.Add(RcvF2R4)
        grbLineRight.Controls.Add(RcvF2R3)
        grbLineRight.Controls.Add(RcvF2R2)
        grbLineRight.Controls.Add(RcvF2R1)
        grbLineRight.Controls.Add(Label14)
        grbLineRight.Controls.Add(SlotStatusR6)
        grbLineRight.Controls.Add(SlotStatusR5)
        grbLineRight.Controls.Add(SlotStatusR4)
        grbLineRight.Controls.Add(SlotStatusR3)
        grbLineRight.Controls.Add(lblSLot6R)
        grbLineRight.Controls.Add(lblSlot5R)
        grbLineRight.Controls.Add(lblSlot4R)
        grbLineRight.Controls.Add(lblSlot3R)
        grbLineRight.Controls.Add(lblSlot2R)
        grbLineRight.Controls.Add(lblSlot1R)
        grbLineRight.Controls.Add(lblPortSlotR)
        grbLineRight.Controls.Add(LocBerR2)
        grbLineRight.Controls.Add(LocCvR2)
        grbLineRight.Controls.Add(SlotStatusR2)
        grbLineRight.Controls.Add(Label24)
        grbLineRight.Controls.Add(LocBerR1)
        grbLineRight.Controls.Add(LocCvR1)
        grbLineRight.Controls.Add(LocCvR4)
        grbLineRight.Controls.Add(LocBerR5)
        grbLineRight.Controls.Add(LocBerR4)
        grbLineRight.Controls.Add(lblF2R)
        grbLineRight.Controls.Add(LocCvR5)
        grbLineRight.Controls.Add(FarBerR6)
        grbLineRight.Controls.Add(FarBerR5)
        grbLineRight.Controls.Add(LocCvR6)
        grbLineRight.Controls.Add(XmtH4R)
        grbLineRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grbLineRight.Location = New System.Drawing.Point(6, 176)
        grbLineRight.Name = "grbLineRight"
        grbLineRight.Size = New System.Drawing.Size(474, 190)
        grbLineRight.TabIndex = 23
        grbLineRight.TabStop = False
        grbLineRight.Text = "Line Port - Right"

        '
        'SlotStatusR1
        '
        SlotStatusR1.BackColor = System.Drawing.SystemColors.Control
        SlotStatusR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SlotStatusR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SlotStatusR1.ForeColor = System.Drawing.Color.Black
        SlotStatusR1.FormatToType = valrevexLabel.FormatType.None
        SlotStatusR1.Location = New System.Drawing.Point(36, 49)
        SlotStatusR1.Name = "SlotStatusR1"
        SlotStatusR1.Size = New System.Drawing.Size(86, 20)
        SlotStatusR1.TabIndex = 863
        SlotStatusR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        SlotStatusR1.valrevexDisableBackColor = False
        SlotStatusR1.valrevexDisableText = False
        SlotStatusR1.valrevexDpName = "PortStatusRight"
        SlotStatusR1.valrevexGrpIndex = 3
        '
        'MacRt
        '
        MacRt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MacRt.Location = New System.Drawing.Point(280, 168)
        MacRt.Name = "MacRt"
        MacRt.Size = New System.Drawing.Size(70, 18)
        MacRt.TabIndex = 862
        MacRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'MacLft
        '
        MacLft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MacLft.Location = New System.Drawing.Point(140, 168)
        MacLft.Name = "MacLft"
        MacLft.Size = New System.Drawing.Size(70, 18)
        MacLft.TabIndex = 861
        MacLft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'MacStatR
        '
        MacStatR.BackColor = System.Drawing.SystemColors.Control
        MacStatR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MacStatR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MacStatR.ForeColor = System.Drawing.Color.Black
        MacStatR.FormatToType = valrevexLabel.FormatType.None
        MacStatR.Location = New System.Drawing.Point(32, 16)
        MacStatR.Name = "MacStatR"
        MacStatR.Size = New System.Drawing.Size(12, 12)
        MacStatR.TabIndex = 844
        MacStatR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MacStatR.valrevexDisableBackColor = False
        MacStatR.valrevexDisableText = False
        MacStatR.valrevexDpArrayIndex = 1
        MacStatR.valrevexDpName = "MacStatus"
        MacStatR.valrevexGrpIndex = 3
        MacStatR.Visible = False
        '
        'MacStatL
        '
        MacStatL.BackColor = System.Drawing.SystemColors.Control
        MacStatL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MacStatL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MacStatL.ForeColor = System.Drawing.Color.Black
        MacStatL.FormatToType = valrevexLabel.FormatType.None
        MacStatL.Location = New System.Drawing.Point(16, 16)
        MacStatL.Name = "MacStatL"
        MacStatL.Size = New System.Drawing.Size(12, 12)
        MacStatL.TabIndex = 843
        MacStatL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MacStatL.valrevexDisableBackColor = False
        MacStatL.valrevexDisableText = False
        MacStatL.valrevexDpName = "MacStatus"
        MacStatL.valrevexGrpIndex = 3
        MacStatL.Visible = False
        '
        'lblMacAddr
        '
        lblMacAddr.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblMacAddr.Location = New System.Drawing.Point(8, 168)
        lblMacAddr.Name = "lblMacAddr"
        lblMacAddr.Size = New System.Drawing.Size(132, 18)
        lblMacAddr.TabIndex = 839
        lblMacAddr.Text = "MAC Address (18 lsb) :"
        lblMacAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblMacAddr.valrevexDpName = "MacMine"
        lblMacAddr.valrevexGrpIndex = 2
        '
        'MacRight
        '
        MacRight.BackColor = System.Drawing.SystemColors.Control
        MacRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MacRight.ForeColor = System.Drawing.Color.Black
        MacRight.FormatToType = valrevexLabel.FormatType.None
        MacRight.Location = New System.Drawing.Point(280, 168)
        MacRight.Name = "MacRight"
        MacRight.Size = New System.Drawing.Size(70, 18)
        MacRight.TabIndex = 842
        MacRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MacRight.valrevexDisableBackColor = False
        MacRight.valrevexDisableText = False
        MacRight.valrevexDpName = "MacRight"
        MacRight.valrevexGrpIndex = 3
        MacRight.Visible = False
        '
        'MacMe
        '
        MacMe.BackColor = System.Drawing.SystemColors.Control
        MacMe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MacMe.ForeColor = System.Drawing.Color.Black
        MacMe.FormatToType = valrevexLabel.FormatType.None
        MacMe.Location = New System.Drawing.Point(210, 168)
        MacMe.Name = "MacMe"
        MacMe.Size = New System.Drawing.Size(70, 18)
        MacMe.TabIndex = 841
        MacMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MacMe.valrevexDisableBackColor = False
        MacMe.valrevexDisableText = False
        MacMe.valrevexDpName = "MacMine"
        MacMe.valrevexGrpIndex = 2
        '
        'MacLeft
        '
        MacLeft.BackColor = System.Drawing.SystemColors.Control
        MacLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MacLeft.ForeColor = System.Drawing.Color.Black
        MacLeft.FormatToType = valrevexLabel.FormatType.None
        MacLeft.Location = New System.Drawing.Point(140, 168)
        MacLeft.Name = "MacLeft"
        MacLeft.Size = New System.Drawing.Size(70, 18)
        MacLeft.TabIndex = 840
        MacLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        MacLeft.valrevexDisableBackColor = False
        MacLeft.valrevexDisableText = False
        MacLeft.valrevexDpName = "MacLeft"
        MacLeft.valrevexGrpIndex = 3
        MacLeft.Visible = False
        '
        'cmdIncH4R
        '
        cmdIncH4R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdIncH4R.Location = New System.Drawing.Point(206, 29)
        cmdIncH4R.Name = "cmdIncH4R"
        cmdIncH4R.Size = New System.Drawing.Size(42, 18)
        cmdIncH4R.TabIndex = 838
        cmdIncH4R.Text = "Xmt"
        '
        'XmtH4R6
        '
        XmtH4R6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        XmtH4R6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtH4R6.Location = New System.Drawing.Point(206, 145)
        XmtH4R6.Name = "XmtH4R6"
        XmtH4R6.Size = New System.Drawing.Size(42, 19)
        XmtH4R6.TabIndex = 837
        XmtH4R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'XmtH4R5
        '
        XmtH4R5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        XmtH4R5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtH4R5.Location = New System.Drawing.Point(206, 126)
        XmtH4R5.Name = "XmtH4R5"
        XmtH4R5.Size = New System.Drawing.Size(42, 19)
        XmtH4R5.TabIndex = 836
        XmtH4R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'XmtH4R4
        '
        XmtH4R4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        XmtH4R4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtH4R4.Location = New System.Drawing.Point(206, 107)
        XmtH4R4.Name = "XmtH4R4"
        XmtH4R4.Size = New System.Drawing.Size(42, 19)
        XmtH4R4.TabIndex = 835
        XmtH4R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'XmtH4R3
        '
        XmtH4R3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        XmtH4R3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtH4R3.Location = New System.Drawing.Point(206, 88)
        XmtH4R3.Name = "XmtH4R3"
        XmtH4R3.Size = New System.Drawing.Size(42, 19)
        XmtH4R3.TabIndex = 834
        XmtH4R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'XmtH4R2
        '
        XmtH4R2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        XmtH4R2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtH4R2.Location = New System.Drawing.Point(206, 69)
        XmtH4R2.Name = "XmtH4R2"
        XmtH4R2.Size = New System.Drawing.Size(42, 19)
        XmtH4R2.TabIndex = 833
        XmtH4R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'XmtH4R1
        '
        XmtH4R1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        XmtH4R1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtH4R1.Location = New System.Drawing.Point(206, 49)
        XmtH4R1.Name = "XmtH4R1"
        XmtH4R1.Size = New System.Drawing.Size(42, 20)
        XmtH4R1.TabIndex = 832
        XmtH4R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'lblFarCvR
        '
        lblFarCvR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFarCvR.Location = New System.Drawing.Point(413, 26)
        lblFarCvR.Name = "lblFarCvR"
        lblFarCvR.Size = New System.Drawing.Size(55, 21)
        lblFarCvR.TabIndex = 826
        lblFarCvR.Text = "CV"
        lblFarCvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblFarCvR.valrevexDpName = "FarBerCountRight"
        lblFarCvR.valrevexGrpIndex = 3

        '
        'lblFarBerR
        '
        lblFarBerR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblFarBerR.Location = New System.Drawing.Point(358, 26)
        lblFarBerR.Name = "lblFarBerR"
        lblFarBerR.Size = New System.Drawing.Size(55, 21)
        lblFarBerR.TabIndex = 825
        lblFarBerR.Text = "BER"
        lblFarBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter


    End Sub

End Class
