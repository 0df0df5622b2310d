Partial Public Class Evolution
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'ValrevexLabel102
        '
        Me.ValrevexLabel102.Location = New System.Drawing.Point(192, 97)
        Me.ValrevexLabel102.Name = "ValrevexLabel102"
        Me.ValrevexLabel102.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel102.TabIndex = 514
        Me.ValrevexLabel102.Text = "-"
        Me.ValrevexLabel102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel102.valrevexDisableBackColor = False
        Me.ValrevexLabel102.valrevexDisableText = False
        Me.ValrevexLabel102.valrevexDpName = "VtWanStatusR19"
        Me.ValrevexLabel102.valrevexGrpIndex = 2
        '
        'ValrevexLabel68
        '
        Me.ValrevexLabel68.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel68.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel68.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel68.Location = New System.Drawing.Point(80, 217)
        Me.ValrevexLabel68.Name = "ValrevexLabel68"
        Me.ValrevexLabel68.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel68.TabIndex = 482
        Me.ValrevexLabel68.Text = "-"
        Me.ValrevexLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel68.valrevexDisableBackColor = False
        Me.ValrevexLabel68.valrevexDisableText = False
        Me.ValrevexLabel68.valrevexDpName = "VtCbwStatusR11"
        Me.ValrevexLabel68.valrevexGrpIndex = 2
        '
        'ValrevexLabel103
        '
        Me.ValrevexLabel103.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel103.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel103.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel103.Location = New System.Drawing.Point(232, 117)
        Me.ValrevexLabel103.Name = "ValrevexLabel103"
        Me.ValrevexLabel103.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel103.TabIndex = 517
        Me.ValrevexLabel103.Text = "-"
        Me.ValrevexLabel103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel103.valrevexDisableBackColor = False
        Me.ValrevexLabel103.valrevexDisableText = False
        Me.ValrevexLabel103.valrevexDpName = "VtCbwStatusR20"
        Me.ValrevexLabel103.valrevexGrpIndex = 2
        '
        'ValrevexLabel67
        '
        Me.ValrevexLabel67.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel67.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel67.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel67.Location = New System.Drawing.Point(80, 237)
        Me.ValrevexLabel67.Name = "ValrevexLabel67"
        Me.ValrevexLabel67.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel67.TabIndex = 484
        Me.ValrevexLabel67.Text = "-"
        Me.ValrevexLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel67.valrevexDisableBackColor = False
        Me.ValrevexLabel67.valrevexDisableText = False
        Me.ValrevexLabel67.valrevexDpName = "VtCbwStatusR12"
        Me.ValrevexLabel67.valrevexGrpIndex = 2
        '
        'ValrevexLabel104
        '
        Me.ValrevexLabel104.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel104.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel104.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel104.Location = New System.Drawing.Point(232, 97)
        Me.ValrevexLabel104.Name = "ValrevexLabel104"
        Me.ValrevexLabel104.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel104.TabIndex = 515
        Me.ValrevexLabel104.Text = "-"
        Me.ValrevexLabel104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel104.valrevexDisableBackColor = False
        Me.ValrevexLabel104.valrevexDisableText = False
        Me.ValrevexLabel104.valrevexDpName = "VtCbwStatusR19"
        Me.ValrevexLabel104.valrevexGrpIndex = 2
        '
        'ValrevexLabel66
        '
        Me.ValrevexLabel66.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel66.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel66.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel66.Location = New System.Drawing.Point(40, 217)
        Me.ValrevexLabel66.Name = "ValrevexLabel66"
        Me.ValrevexLabel66.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel66.TabIndex = 481
        Me.ValrevexLabel66.Text = "-"
        Me.ValrevexLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel66.valrevexDisableBackColor = False
        Me.ValrevexLabel66.valrevexDisableText = False
        Me.ValrevexLabel66.valrevexDpName = "VtWanStatusR11"
        Me.ValrevexLabel66.valrevexGrpIndex = 2
        '
        'ValrevexLabel105
        '
        Me.ValrevexLabel105.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel105.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel105.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel105.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel105.Location = New System.Drawing.Point(192, 77)
        Me.ValrevexLabel105.Name = "ValrevexLabel105"
        Me.ValrevexLabel105.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel105.TabIndex = 512
        Me.ValrevexLabel105.Text = "-"
        Me.ValrevexLabel105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel105.valrevexDisableBackColor = False
        Me.ValrevexLabel105.valrevexDisableText = False
        Me.ValrevexLabel105.valrevexDpName = "VtWanStatusR18"
        Me.ValrevexLabel105.valrevexGrpIndex = 2
        '
        'ValrevexLabel65
        '
        Me.ValrevexLabel65.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel65.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel65.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel65.Location = New System.Drawing.Point(40, 237)
        Me.ValrevexLabel65.Name = "ValrevexLabel65"
        Me.ValrevexLabel65.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel65.TabIndex = 483
        Me.ValrevexLabel65.Text = "-"
        Me.ValrevexLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel65.valrevexDisableBackColor = False
        Me.ValrevexLabel65.valrevexDisableText = False
        Me.ValrevexLabel65.valrevexDpName = "VtWanStatusR12"
        Me.ValrevexLabel65.valrevexGrpIndex = 2
        '
        'ValrevexLabel106
        '
        Me.ValrevexLabel106.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel106.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel106.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel106.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel106.Location = New System.Drawing.Point(192, 57)
        Me.ValrevexLabel106.Name = "ValrevexLabel106"
        Me.ValrevexLabel106.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel106.TabIndex = 510
        Me.ValrevexLabel106.Text = "-"
        Me.ValrevexLabel106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel106.valrevexDisableBackColor = False
        Me.ValrevexLabel106.valrevexDisableText = False
        Me.ValrevexLabel106.valrevexDpName = "VtWanStatusR17"
        Me.ValrevexLabel106.valrevexGrpIndex = 2
        '
        'ValrevexLabel12
        '
        Me.ValrevexLabel12.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel12.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel12.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel12.Location = New System.Drawing.Point(80, 257)
        Me.ValrevexLabel12.Name = "ValrevexLabel12"
        Me.ValrevexLabel12.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel12.TabIndex = 486
        Me.ValrevexLabel12.Text = "-"
        Me.ValrevexLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel12.valrevexDisableBackColor = False
        Me.ValrevexLabel12.valrevexDisableText = False
        Me.ValrevexLabel12.valrevexDpName = "VtCbwStatusR13"
        Me.ValrevexLabel12.valrevexGrpIndex = 2
        '
        'ValrevexLabel107
        '
        Me.ValrevexLabel107.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel107.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel107.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel107.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel107.Location = New System.Drawing.Point(232, 77)
        Me.ValrevexLabel107.Name = "ValrevexLabel107"
        Me.ValrevexLabel107.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel107.TabIndex = 513
        Me.ValrevexLabel107.Text = "-"
        Me.ValrevexLabel107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel107.valrevexDisableBackColor = False
        Me.ValrevexLabel107.valrevexDisableText = False
        Me.ValrevexLabel107.valrevexDpName = "VtCbwStatusR18"
        Me.ValrevexLabel107.valrevexGrpIndex = 2
        '
        'ValrevexLabel11
        '
        Me.ValrevexLabel11.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel11.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel11.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel11.Location = New System.Drawing.Point(80, 277)
        Me.ValrevexLabel11.Name = "ValrevexLabel11"
        Me.ValrevexLabel11.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel11.TabIndex = 488
        Me.ValrevexLabel11.Text = "-"
        Me.ValrevexLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel11.valrevexDisableBackColor = False
        Me.ValrevexLabel11.valrevexDisableText = False
        Me.ValrevexLabel11.valrevexDpName = "VtCbwStatusR14"
        Me.ValrevexLabel11.valrevexGrpIndex = 2
        '
        'ValrevexLabel108
        '
        Me.ValrevexLabel108.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel108.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel108.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel108.Location = New System.Drawing.Point(232, 57)
        Me.ValrevexLabel108.Name = "ValrevexLabel108"
        Me.ValrevexLabel108.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel108.TabIndex = 511
        Me.ValrevexLabel108.Text = "-"
        Me.ValrevexLabel108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel108.valrevexDisableBackColor = False
        Me.ValrevexLabel108.valrevexDisableText = False
        Me.ValrevexLabel108.valrevexDpName = "VtCbwStatusR17"
        Me.ValrevexLabel108.valrevexGrpIndex = 2
        '
        'ValrevexLabel10
        '
        Me.ValrevexLabel10.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel10.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel10.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel10.Location = New System.Drawing.Point(40, 257)
        Me.ValrevexLabel10.Name = "ValrevexLabel10"
        Me.ValrevexLabel10.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel10.TabIndex = 485
        Me.ValrevexLabel10.Text = "-"
        Me.ValrevexLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel10.valrevexDisableBackColor = False
        Me.ValrevexLabel10.valrevexDisableText = False
        Me.ValrevexLabel10.valrevexDpName = "VtWanStatusR13"
        Me.ValrevexLabel10.valrevexGrpIndex = 2
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(163, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 14)
        Me.Label17.TabIndex = 509
        Me.Label17.Text = "VT"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel9
        '
        Me.ValrevexLabel9.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel9.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel9.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel9.Location = New System.Drawing.Point(40, 277)
        Me.ValrevexLabel9.Name = "ValrevexLabel9"
        Me.ValrevexLabel9.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel9.TabIndex = 487
        Me.ValrevexLabel9.Text = "-"
        Me.ValrevexLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel9.valrevexDisableBackColor = False
        Me.ValrevexLabel9.valrevexDisableText = False
        Me.ValrevexLabel9.valrevexDpName = "VtWanStatusR14"
        Me.ValrevexLabel9.valrevexGrpIndex = 2
        '
        'ValrevexLabel109
        '
        Me.ValrevexLabel109.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel109.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel109.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel109.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel109.Location = New System.Drawing.Point(192, 37)
        Me.ValrevexLabel109.Name = "ValrevexLabel109"
        Me.ValrevexLabel109.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel109.TabIndex = 507
        Me.ValrevexLabel109.Text = "-"
        Me.ValrevexLabel109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel109.valrevexDisableBackColor = False
        Me.ValrevexLabel109.valrevexDisableText = False
        Me.ValrevexLabel109.valrevexDpName = "VtWanStatusR16"
        Me.ValrevexLabel109.valrevexGrpIndex = 2
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(232, 1)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(41, 14)
        Me.Label70.TabIndex = 490
        Me.Label70.Text = "CBW"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel110
        '
        Me.ValrevexLabel110.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel110.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel110.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel110.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel110.Location = New System.Drawing.Point(192, 17)
        Me.ValrevexLabel110.Name = "ValrevexLabel110"
        Me.ValrevexLabel110.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel110.TabIndex = 498
        Me.ValrevexLabel110.Text = "-"
        Me.ValrevexLabel110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel110.valrevexDisableBackColor = False
        Me.ValrevexLabel110.valrevexDisableText = False
        Me.ValrevexLabel110.valrevexDpName = "VtWanStatusR15"
        Me.ValrevexLabel110.valrevexGrpIndex = 2
        '
        'ValrevexLabel112
        '
        Me.ValrevexLabel112.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel112.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel112.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel112.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel112.Location = New System.Drawing.Point(232, 17)
        Me.ValrevexLabel112.Name = "ValrevexLabel112"
        Me.ValrevexLabel112.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel112.TabIndex = 499
        Me.ValrevexLabel112.Text = "-"
        Me.ValrevexLabel112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel112.valrevexDisableBackColor = False
        Me.ValrevexLabel112.valrevexDisableText = False
        Me.ValrevexLabel112.valrevexDpName = "VtCbwStatusR15"
        Me.ValrevexLabel112.valrevexGrpIndex = 2
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(192, 1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 14)
        Me.Label18.TabIndex = 489
        Me.Label18.Text = "WAN"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel111
        '
        Me.ValrevexLabel111.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel111.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel111.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel111.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel111.Location = New System.Drawing.Point(232, 37)
        Me.ValrevexLabel111.Name = "ValrevexLabel111"
        Me.ValrevexLabel111.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel111.TabIndex = 508
        Me.ValrevexLabel111.Text = "-"
        Me.ValrevexLabel111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel111.valrevexDisableBackColor = False
        Me.ValrevexLabel111.valrevexDisableText = False
        Me.ValrevexLabel111.valrevexDpName = "VtCbwStatusR16"
        Me.ValrevexLabel111.valrevexGrpIndex = 2
        '
        'pnlStatusLeft
        '
        Me.pnlStatusLeft.Controls.Add(Me.lblvt)
        Me.pnlStatusLeft.Controls.Add(Me.Label4)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel4)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus1)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus2)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus5)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus11)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus3)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus9)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus6)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus12)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus7)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus13)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus4)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus10)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus8)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus14)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel3)
        Me.pnlStatusLeft.Controls.Add(Me.Label1)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel2)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel1)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel20)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel19)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel18)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel17)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel24)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel23)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel22)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel21)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel28)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel27)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel26)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel25)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel32)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel31)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel30)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel29)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel36)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel35)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel34)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel33)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel40)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel39)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel38)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel37)
        Me.pnlStatusLeft.Controls.Add(Me.Label46)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel64)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus15)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus16)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus19)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus25)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus17)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus23)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus20)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus26)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus21)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus27)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus18)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus24)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus22)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatus28)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel63)
        Me.pnlStatusLeft.Controls.Add(Me.Label6)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel62)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel61)
        Me.pnlStatusLeft.Controls.Add(Me.Label5)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel60)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel59)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel58)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel57)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel56)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel55)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel54)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel53)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel52)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel51)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel50)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel49)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel48)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel47)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel46)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel45)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel44)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel43)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel42)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel41)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel8)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel7)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel6)
        Me.pnlStatusLeft.Controls.Add(Me.ValrevexLabel5)
        Me.pnlStatusLeft.Location = New System.Drawing.Point(18, 7)
        Me.pnlStatusLeft.Name = "pnlStatusLeft"
        Me.pnlStatusLeft.Size = New System.Drawing.Size(284, 308)
        Me.pnlStatusLeft.TabIndex = 549
        Me.pnlStatusLeft.Visible = False
        '
        'lblvt
        '
        Me.lblvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt.Location = New System.Drawing.Point(11, 1)
        Me.lblvt.Name = "lblvt"
        Me.lblvt.Size = New System.Drawing.Size(27, 14)
        Me.lblvt.TabIndex = 302
        Me.lblvt.Text = "VT"
        Me.lblvt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(80, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 14)
        Me.Label4.TabIndex = 212
        Me.Label4.Text = "CBW"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel4
        '
        Me.ValrevexLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel4.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel4.Location = New System.Drawing.Point(80, 17)
        Me.ValrevexLabel4.Name = "ValrevexLabel4"
        Me.ValrevexLabel4.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel4.TabIndex = 215
        Me.ValrevexLabel4.Text = "-"
        Me.ValrevexLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel4.valrevexDisableBackColor = False
        Me.ValrevexLabel4.valrevexDisableText = False
        Me.ValrevexLabel4.valrevexDpName = "VtCbwStatusL1"
        Me.ValrevexLabel4.valrevexGrpIndex = 2
        '
        'lblVtStatus1
        '
        Me.lblVtStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus1.Location = New System.Drawing.Point(1, 17)
        Me.lblVtStatus1.Name = "lblVtStatus1"
        Me.lblVtStatus1.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus1.TabIndex = 213
        Me.lblVtStatus1.Tag = "1"
        Me.lblVtStatus1.Text = "#1"
        Me.lblVtStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus2
        '
        Me.lblVtStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus2.Location = New System.Drawing.Point(1, 37)
        Me.lblVtStatus2.Name = "lblVtStatus2"
        Me.lblVtStatus2.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus2.TabIndex = 216
        Me.lblVtStatus2.Tag = "2"
        Me.lblVtStatus2.Text = "#2"
        Me.lblVtStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus5
        '
        Me.lblVtStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus5.Location = New System.Drawing.Point(1, 97)
        Me.lblVtStatus5.Name = "lblVtStatus5"
        Me.lblVtStatus5.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus5.TabIndex = 213
        Me.lblVtStatus5.Tag = "5"
        Me.lblVtStatus5.Text = "#5"
        Me.lblVtStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus11
        '
        Me.lblVtStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus11.Location = New System.Drawing.Point(1, 217)
        Me.lblVtStatus11.Name = "lblVtStatus11"
        Me.lblVtStatus11.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus11.TabIndex = 213
        Me.lblVtStatus11.Tag = "11"
        Me.lblVtStatus11.Text = "#11"
        Me.lblVtStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus3
        '
        Me.lblVtStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus3.Location = New System.Drawing.Point(1, 57)
        Me.lblVtStatus3.Name = "lblVtStatus3"
        Me.lblVtStatus3.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus3.TabIndex = 213
        Me.lblVtStatus3.Tag = "3"
        Me.lblVtStatus3.Text = "#3"
        Me.lblVtStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus9
        '
        Me.lblVtStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus9.Location = New System.Drawing.Point(1, 177)
        Me.lblVtStatus9.Name = "lblVtStatus9"
        Me.lblVtStatus9.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus9.TabIndex = 213
        Me.lblVtStatus9.Tag = "9"
        Me.lblVtStatus9.Text = "#9"
        Me.lblVtStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus6
        '
        Me.lblVtStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus6.Location = New System.Drawing.Point(1, 117)
        Me.lblVtStatus6.Name = "lblVtStatus6"
        Me.lblVtStatus6.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus6.TabIndex = 216
        Me.lblVtStatus6.Tag = "6"
        Me.lblVtStatus6.Text = "#6"
        Me.lblVtStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus12
        '
        Me.lblVtStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus12.Location = New System.Drawing.Point(1, 237)
        Me.lblVtStatus12.Name = "lblVtStatus12"
        Me.lblVtStatus12.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus12.TabIndex = 216
        Me.lblVtStatus12.Tag = "12"
        Me.lblVtStatus12.Text = "#12"
        Me.lblVtStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus7
        '
        Me.lblVtStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus7.Location = New System.Drawing.Point(1, 137)
        Me.lblVtStatus7.Name = "lblVtStatus7"
        Me.lblVtStatus7.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus7.TabIndex = 213
        Me.lblVtStatus7.Tag = "7"
        Me.lblVtStatus7.Text = "#7"
        Me.lblVtStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus13
        '
        Me.lblVtStatus13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus13.Location = New System.Drawing.Point(1, 257)
        Me.lblVtStatus13.Name = "lblVtStatus13"
        Me.lblVtStatus13.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus13.TabIndex = 213
        Me.lblVtStatus13.Tag = "13"
        Me.lblVtStatus13.Text = "#13"
        Me.lblVtStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus4
        '
        Me.lblVtStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus4.Location = New System.Drawing.Point(1, 77)
        Me.lblVtStatus4.Name = "lblVtStatus4"
        Me.lblVtStatus4.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus4.TabIndex = 216
        Me.lblVtStatus4.Tag = "4"
        Me.lblVtStatus4.Text = "#4"
        Me.lblVtStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus10
        '
        Me.lblVtStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus10.Location = New System.Drawing.Point(1, 197)
        Me.lblVtStatus10.Name = "lblVtStatus10"
        Me.lblVtStatus10.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus10.TabIndex = 216
        Me.lblVtStatus10.Tag = "10"
        Me.lblVtStatus10.Text = "#10"
        Me.lblVtStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus8
        '
        Me.lblVtStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus8.Location = New System.Drawing.Point(1, 157)
        Me.lblVtStatus8.Name = "lblVtStatus8"
        Me.lblVtStatus8.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus8.TabIndex = 216
        Me.lblVtStatus8.Tag = "8"
        Me.lblVtStatus8.Text = "#8"
        Me.lblVtStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus14
        '
        Me.lblVtStatus14.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus14.Location = New System.Drawing.Point(1, 277)
        Me.lblVtStatus14.Name = "lblVtStatus14"
        Me.lblVtStatus14.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus14.TabIndex = 216
        Me.lblVtStatus14.Tag = "14"
        Me.lblVtStatus14.Text = "#14"
        Me.lblVtStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexLabel3
        '
        Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel3.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel3.Location = New System.Drawing.Point(80, 37)
        Me.ValrevexLabel3.Name = "ValrevexLabel3"
        Me.ValrevexLabel3.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel3.TabIndex = 218
        Me.ValrevexLabel3.Text = "-"
        Me.ValrevexLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel3.valrevexDisableBackColor = False
        Me.ValrevexLabel3.valrevexDisableText = False
        Me.ValrevexLabel3.valrevexDpName = "VtCbwStatusL2"
        Me.ValrevexLabel3.valrevexGrpIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 14)
        Me.Label1.TabIndex = 211
        Me.Label1.Text = "WAN"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(40, 17)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel2.TabIndex = 214
        Me.ValrevexLabel2.Text = "-"
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = False
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "VtWanStatusL1"
        Me.ValrevexLabel2.valrevexGrpIndex = 2
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(40, 37)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel1.TabIndex = 217
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "VtWanStatusL2"
        Me.ValrevexLabel1.valrevexGrpIndex = 2
        '
        'ValrevexLabel20
        '
        Me.ValrevexLabel20.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel20.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel20.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel20.Location = New System.Drawing.Point(80, 57)
        Me.ValrevexLabel20.Name = "ValrevexLabel20"
        Me.ValrevexLabel20.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel20.TabIndex = 376
        Me.ValrevexLabel20.Text = "-"
        Me.ValrevexLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel20.valrevexDisableBackColor = False
        Me.ValrevexLabel20.valrevexDisableText = False
        Me.ValrevexLabel20.valrevexDpName = "VtCbwStatusL3"
        Me.ValrevexLabel20.valrevexGrpIndex = 2
        '
        'ValrevexLabel19
        '
        Me.ValrevexLabel19.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel19.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel19.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel19.Location = New System.Drawing.Point(80, 77)
        Me.ValrevexLabel19.Name = "ValrevexLabel19"
        Me.ValrevexLabel19.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel19.TabIndex = 378
        Me.ValrevexLabel19.Text = "-"
        Me.ValrevexLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel19.valrevexDisableBackColor = False
        Me.ValrevexLabel19.valrevexDisableText = False
        Me.ValrevexLabel19.valrevexDpName = "VtCbwStatusL4"
        Me.ValrevexLabel19.valrevexGrpIndex = 2
        '
        'ValrevexLabel18
        '
        Me.ValrevexLabel18.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel18.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel18.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel18.Location = New System.Drawing.Point(40, 57)
        Me.ValrevexLabel18.Name = "ValrevexLabel18"
        Me.ValrevexLabel18.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel18.TabIndex = 375
        Me.ValrevexLabel18.Text = "-"
        Me.ValrevexLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel18.valrevexDisableBackColor = False
        Me.ValrevexLabel18.valrevexDisableText = False
        Me.ValrevexLabel18.valrevexDpName = "VtWanStatusL3"
        Me.ValrevexLabel18.valrevexGrpIndex = 2
        '
        'ValrevexLabel17
        '
        Me.ValrevexLabel17.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel17.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel17.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel17.Location = New System.Drawing.Point(40, 77)
        Me.ValrevexLabel17.Name = "ValrevexLabel17"
        Me.ValrevexLabel17.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel17.TabIndex = 377
        Me.ValrevexLabel17.Text = "-"
        Me.ValrevexLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel17.valrevexDisableBackColor = False
        Me.ValrevexLabel17.valrevexDisableText = False
        Me.ValrevexLabel17.valrevexDpName = "VtWanStatusL4"
        Me.ValrevexLabel17.valrevexGrpIndex = 2
        '
        'ValrevexLabel24
        '
        Me.ValrevexLabel24.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel24.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel24.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel24.Location = New System.Drawing.Point(80, 97)
        Me.ValrevexLabel24.Name = "ValrevexLabel24"
        Me.ValrevexLabel24.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel24.TabIndex = 380
        Me.ValrevexLabel24.Text = "-"
        Me.ValrevexLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel24.valrevexDisableBackColor = False
        Me.ValrevexLabel24.valrevexDisableText = False
        Me.ValrevexLabel24.valrevexDpName = "VtCbwStatusL5"
        Me.ValrevexLabel24.valrevexGrpIndex = 2
        '
        'ValrevexLabel23
        '
        Me.ValrevexLabel23.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel23.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel23.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel23.Location = New System.Drawing.Point(80, 117)
        Me.ValrevexLabel23.Name = "ValrevexLabel23"
        Me.ValrevexLabel23.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel23.TabIndex = 382
        Me.ValrevexLabel23.Text = "-"
        Me.ValrevexLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel23.valrevexDisableBackColor = False
        Me.ValrevexLabel23.valrevexDisableText = False
        Me.ValrevexLabel23.valrevexDpName = "VtCbwStatusL6"
        Me.ValrevexLabel23.valrevexGrpIndex = 2
        '
        'ValrevexLabel22
        '
        Me.ValrevexLabel22.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel22.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel22.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel22.Location = New System.Drawing.Point(40, 97)
        Me.ValrevexLabel22.Name = "ValrevexLabel22"
        Me.ValrevexLabel22.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel22.TabIndex = 379
        Me.ValrevexLabel22.Text = "-"
        Me.ValrevexLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel22.valrevexDisableBackColor = False
        Me.ValrevexLabel22.valrevexDisableText = False
        Me.ValrevexLabel22.valrevexDpName = "VtWanStatusL5"
        Me.ValrevexLabel22.valrevexGrpIndex = 2
        '
        'ValrevexLabel21
        '
        Me.ValrevexLabel21.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel21.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel21.FormatToType = valrevexLabel.FormatType.None
    End Sub
End Class
