Partial Public Class Evolution2
    Inherits ValrevexControls.UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.CbwStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus5.valrevexDisableBackColor = False
        Me.CbwStatus5.valrevexDisableText = False
        Me.CbwStatus5.valrevexDpName = "VtCbwStatusL5"
        Me.CbwStatus5.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus6
        '
        Me.CbwStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus6.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus6.Location = New System.Drawing.Point(80, 117)
        Me.CbwStatus6.Name = "CbwStatus6"
        Me.CbwStatus6.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus6.TabIndex = 382
        Me.CbwStatus6.Text = "-"
        Me.CbwStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus6.valrevexDisableBackColor = False
        Me.CbwStatus6.valrevexDisableText = False
        Me.CbwStatus6.valrevexDpName = "VtCbwStatusL6"
        Me.CbwStatus6.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus5
        '
        Me.WanStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus5.ForeColor = System.Drawing.Color.Black
        Me.WanStatus5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus5.Location = New System.Drawing.Point(40, 97)
        Me.WanStatus5.Name = "WanStatus5"
        Me.WanStatus5.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus5.TabIndex = 379
        Me.WanStatus5.Text = "-"
        Me.WanStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus5.valrevexDisableBackColor = False
        Me.WanStatus5.valrevexDisableText = False
        Me.WanStatus5.valrevexDpName = "VtWanStatusL5"
        Me.WanStatus5.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus6
        '
        Me.WanStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus6.ForeColor = System.Drawing.Color.Black
        Me.WanStatus6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus6.Location = New System.Drawing.Point(40, 117)
        Me.WanStatus6.Name = "WanStatus6"
        Me.WanStatus6.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus6.TabIndex = 381
        Me.WanStatus6.Text = "-"
        Me.WanStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus6.valrevexDisableBackColor = False
        Me.WanStatus6.valrevexDisableText = False
        Me.WanStatus6.valrevexDpName = "VtWanStatusL6"
        Me.WanStatus6.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus7
        '
        Me.CbwStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus7.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus7.Location = New System.Drawing.Point(80, 137)
        Me.CbwStatus7.Name = "CbwStatus7"
        Me.CbwStatus7.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus7.TabIndex = 384
        Me.CbwStatus7.Text = "-"
        Me.CbwStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus7.valrevexDisableBackColor = False
        Me.CbwStatus7.valrevexDisableText = False
        Me.CbwStatus7.valrevexDpName = "VtCbwStatusL7"
        Me.CbwStatus7.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus8
        '
        Me.CbwStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus8.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus8.Location = New System.Drawing.Point(80, 157)
        Me.CbwStatus8.Name = "CbwStatus8"
        Me.CbwStatus8.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus8.TabIndex = 386
        Me.CbwStatus8.Text = "-"
        Me.CbwStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus8.valrevexDisableBackColor = False
        Me.CbwStatus8.valrevexDisableText = False
        Me.CbwStatus8.valrevexDpName = "VtCbwStatusL8"
        Me.CbwStatus8.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus7
        '
        Me.WanStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus7.ForeColor = System.Drawing.Color.Black
        Me.WanStatus7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus7.Location = New System.Drawing.Point(40, 137)
        Me.WanStatus7.Name = "WanStatus7"
        Me.WanStatus7.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus7.TabIndex = 383
        Me.WanStatus7.Text = "-"
        Me.WanStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus7.valrevexDisableBackColor = False
        Me.WanStatus7.valrevexDisableText = False
        Me.WanStatus7.valrevexDpName = "VtWanStatusL7"
        Me.WanStatus7.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus8
        '
        Me.WanStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus8.ForeColor = System.Drawing.Color.Black
        Me.WanStatus8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus8.Location = New System.Drawing.Point(40, 157)
        Me.WanStatus8.Name = "WanStatus8"
        Me.WanStatus8.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus8.TabIndex = 385
        Me.WanStatus8.Text = "-"
        Me.WanStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus8.valrevexDisableBackColor = False
        Me.WanStatus8.valrevexDisableText = False
        Me.WanStatus8.valrevexDpName = "VtWanStatusL8"
        Me.WanStatus8.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus9
        '
        Me.CbwStatus9.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus9.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus9.Location = New System.Drawing.Point(80, 177)
        Me.CbwStatus9.Name = "CbwStatus9"
        Me.CbwStatus9.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus9.TabIndex = 388
        Me.CbwStatus9.Text = "-"
        Me.CbwStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus9.valrevexDisableBackColor = False
        Me.CbwStatus9.valrevexDisableText = False
        Me.CbwStatus9.valrevexDpName = "VtCbwStatusL9"
        Me.CbwStatus9.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus10
        '
        Me.CbwStatus10.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus10.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus10.Location = New System.Drawing.Point(80, 197)
        Me.CbwStatus10.Name = "CbwStatus10"
        Me.CbwStatus10.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus10.TabIndex = 390
        Me.CbwStatus10.Text = "-"
        Me.CbwStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus10.valrevexDisableBackColor = False
        Me.CbwStatus10.valrevexDisableText = False
        Me.CbwStatus10.valrevexDpName = "VtCbwStatusL10"
        Me.CbwStatus10.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus9
        '
        Me.WanStatus9.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus9.ForeColor = System.Drawing.Color.Black
        Me.WanStatus9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus9.Location = New System.Drawing.Point(40, 177)
        Me.WanStatus9.Name = "WanStatus9"
        Me.WanStatus9.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus9.TabIndex = 387
        Me.WanStatus9.Text = "-"
        Me.WanStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus9.valrevexDisableBackColor = False
        Me.WanStatus9.valrevexDisableText = False
        Me.WanStatus9.valrevexDpName = "VtWanStatusL9"
        Me.WanStatus9.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus10
        '
        Me.WanStatus10.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus10.ForeColor = System.Drawing.Color.Black
        Me.WanStatus10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus10.Location = New System.Drawing.Point(40, 197)
        Me.WanStatus10.Name = "WanStatus10"
        Me.WanStatus10.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus10.TabIndex = 389
        Me.WanStatus10.Text = "-"
        Me.WanStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus10.valrevexDisableBackColor = False
        Me.WanStatus10.valrevexDisableText = False
        Me.WanStatus10.valrevexDpName = "VtWanStatusL10"
        Me.WanStatus10.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus11
        '
        Me.CbwStatus11.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus11.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus11.Location = New System.Drawing.Point(80, 217)
        Me.CbwStatus11.Name = "CbwStatus11"
        Me.CbwStatus11.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus11.TabIndex = 392
        Me.CbwStatus11.Text = "-"
        Me.CbwStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus11.valrevexDisableBackColor = False
        Me.CbwStatus11.valrevexDisableText = False
        Me.CbwStatus11.valrevexDpName = "VtCbwStatusL11"
        Me.CbwStatus11.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus12
        '
        Me.CbwStatus12.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus12.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus12.Location = New System.Drawing.Point(80, 237)
        Me.CbwStatus12.Name = "CbwStatus12"
        Me.CbwStatus12.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus12.TabIndex = 394
        Me.CbwStatus12.Text = "-"
        Me.CbwStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus12.valrevexDisableBackColor = False
        Me.CbwStatus12.valrevexDisableText = False
        Me.CbwStatus12.valrevexDpName = "VtCbwStatusL12"
        Me.CbwStatus12.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus11
        '
        Me.WanStatus11.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus11.ForeColor = System.Drawing.Color.Black
        Me.WanStatus11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus11.Location = New System.Drawing.Point(40, 217)
        Me.WanStatus11.Name = "WanStatus11"
        Me.WanStatus11.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus11.TabIndex = 391
        Me.WanStatus11.Text = "-"
        Me.WanStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus11.valrevexDisableBackColor = False
        Me.WanStatus11.valrevexDisableText = False
        Me.WanStatus11.valrevexDpName = "VtWanStatusL11"
        Me.WanStatus11.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus12
        '
        Me.WanStatus12.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus12.ForeColor = System.Drawing.Color.Black
        Me.WanStatus12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus12.Location = New System.Drawing.Point(40, 237)
        Me.WanStatus12.Name = "WanStatus12"
        Me.WanStatus12.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus12.TabIndex = 393
        Me.WanStatus12.Text = "-"
        Me.WanStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus12.valrevexDisableBackColor = False
        Me.WanStatus12.valrevexDisableText = False
        Me.WanStatus12.valrevexDpName = "VtWanStatusL12"
        Me.WanStatus12.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus13
        '
        Me.CbwStatus13.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus13.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus13.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus13.Location = New System.Drawing.Point(80, 257)
        Me.CbwStatus13.Name = "CbwStatus13"
        Me.CbwStatus13.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus13.TabIndex = 396
        Me.CbwStatus13.Text = "-"
        Me.CbwStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus13.valrevexDisableBackColor = False
        Me.CbwStatus13.valrevexDisableText = False
        Me.CbwStatus13.valrevexDpName = "VtCbwStatusL13"
        Me.CbwStatus13.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus14
        '
        Me.CbwStatus14.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus14.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus14.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus14.Location = New System.Drawing.Point(80, 277)
        Me.CbwStatus14.Name = "CbwStatus14"
        Me.CbwStatus14.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus14.TabIndex = 398
        Me.CbwStatus14.Text = "-"
        Me.CbwStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus14.valrevexDisableBackColor = False
        Me.CbwStatus14.valrevexDisableText = False
        Me.CbwStatus14.valrevexDpName = "VtCbwStatusL14"
        Me.CbwStatus14.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus13
        '
        Me.WanStatus13.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus13.ForeColor = System.Drawing.Color.Black
        Me.WanStatus13.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus13.Location = New System.Drawing.Point(40, 257)
        Me.WanStatus13.Name = "WanStatus13"
        Me.WanStatus13.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus13.TabIndex = 395
        Me.WanStatus13.Text = "-"
        Me.WanStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus13.valrevexDisableBackColor = False
        Me.WanStatus13.valrevexDisableText = False
        Me.WanStatus13.valrevexDpName = "VtWanStatusL13"
        Me.WanStatus13.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus14
        '
        Me.WanStatus14.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus14.ForeColor = System.Drawing.Color.Black
        Me.WanStatus14.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus14.Location = New System.Drawing.Point(40, 277)
        Me.WanStatus14.Name = "WanStatus14"
        Me.WanStatus14.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus14.TabIndex = 397
        Me.WanStatus14.Text = "-"
        Me.WanStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus14.valrevexDisableBackColor = False
        Me.WanStatus14.valrevexDisableText = False
        Me.WanStatus14.valrevexDpName = "VtWanStatusL14"
        Me.WanStatus14.valrevexGrpIndex = CType(2, Short)
        '
        'lblCbwStatusCol2
        '
        Me.lblCbwStatusCol2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwStatusCol2.Location = New System.Drawing.Point(233, 1)
        Me.lblCbwStatusCol2.Name = "lblCbwStatusCol2"
        Me.lblCbwStatusCol2.Size = New System.Drawing.Size(41, 14)
        Me.lblCbwStatusCol2.TabIndex = 400
        Me.lblCbwStatusCol2.Text = "CBW"
        Me.lblCbwStatusCol2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatus15
        '
        Me.CbwStatus15.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus15.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus15.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus15.Location = New System.Drawing.Point(233, 17)
        Me.CbwStatus15.Name = "CbwStatus15"
        Me.CbwStatus15.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus15.TabIndex = 409
        Me.CbwStatus15.Text = "-"
        Me.CbwStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus15.valrevexDisableBackColor = False
        Me.CbwStatus15.valrevexDisableText = False
        Me.CbwStatus15.valrevexDpName = "VtCbwStatusL15"
        Me.CbwStatus15.valrevexGrpIndex = CType(2, Short)
        '
        'lblVtStatus15
        '
        Me.lblVtStatus15.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus15.Location = New System.Drawing.Point(154, 17)
        Me.lblVtStatus15.Name = "lblVtStatus15"
        Me.lblVtStatus15.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus15.TabIndex = 401
        Me.lblVtStatus15.Tag = "15"
        Me.lblVtStatus15.Text = "#15"
        Me.lblVtStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus16
        '
        Me.lblVtStatus16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus16.Location = New System.Drawing.Point(154, 37)
        Me.lblVtStatus16.Name = "lblVtStatus16"
        Me.lblVtStatus16.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus16.TabIndex = 415
        Me.lblVtStatus16.Tag = "16"
        Me.lblVtStatus16.Text = "#16"
        Me.lblVtStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus19
        '
        Me.lblVtStatus19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus19.Location = New System.Drawing.Point(154, 97)
        Me.lblVtStatus19.Name = "lblVtStatus19"
        Me.lblVtStatus19.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus19.TabIndex = 402
        Me.lblVtStatus19.Tag = "19"
        Me.lblVtStatus19.Text = "#19"
        Me.lblVtStatus19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus25
        '
        Me.lblVtStatus25.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus25.Location = New System.Drawing.Point(154, 217)
        Me.lblVtStatus25.Name = "lblVtStatus25"
        Me.lblVtStatus25.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus25.TabIndex = 403
        Me.lblVtStatus25.Tag = "25"
        Me.lblVtStatus25.Text = "#25"
        Me.lblVtStatus25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus17
        '
        Me.lblVtStatus17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus17.Location = New System.Drawing.Point(154, 57)
        Me.lblVtStatus17.Name = "lblVtStatus17"
        Me.lblVtStatus17.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus17.TabIndex = 404
        Me.lblVtStatus17.Tag = "17"
        Me.lblVtStatus17.Text = "#17"
        Me.lblVtStatus17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus23
        '
        Me.lblVtStatus23.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus23.Location = New System.Drawing.Point(154, 177)
        Me.lblVtStatus23.Name = "lblVtStatus23"
        Me.lblVtStatus23.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus23.TabIndex = 405
        Me.lblVtStatus23.Tag = "23"
        Me.lblVtStatus23.Text = "#23"
        Me.lblVtStatus23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus20
        '
        Me.lblVtStatus20.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus20.Location = New System.Drawing.Point(154, 117)
        Me.lblVtStatus20.Name = "lblVtStatus20"
        Me.lblVtStatus20.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus20.TabIndex = 414
        Me.lblVtStatus20.Tag = "20"
        Me.lblVtStatus20.Text = "#20"
        Me.lblVtStatus20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus26
        '
        Me.lblVtStatus26.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus26.Location = New System.Drawing.Point(154, 237)
        Me.lblVtStatus26.Name = "lblVtStatus26"
        Me.lblVtStatus26.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus26.TabIndex = 413
        Me.lblVtStatus26.Tag = "26"
        Me.lblVtStatus26.Text = "#26"
        Me.lblVtStatus26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus21
        '
        Me.lblVtStatus21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus21.Location = New System.Drawing.Point(154, 137)
        Me.lblVtStatus21.Name = "lblVtStatus21"
        Me.lblVtStatus21.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus21.TabIndex = 406
        Me.lblVtStatus21.Tag = "21"
        Me.lblVtStatus21.Text = "#21"
        Me.lblVtStatus21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus27
        '
        Me.lblVtStatus27.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus27.Location = New System.Drawing.Point(154, 257)
        Me.lblVtStatus27.Name = "lblVtStatus27"
        Me.lblVtStatus27.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus27.TabIndex = 407
        Me.lblVtStatus27.Tag = "27"
        Me.lblVtStatus27.Text = "#27"
        Me.lblVtStatus27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus18
        '
        Me.lblVtStatus18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus18.Location = New System.Drawing.Point(154, 77)
        Me.lblVtStatus18.Name = "lblVtStatus18"
        Me.lblVtStatus18.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus18.TabIndex = 412
        Me.lblVtStatus18.Tag = "18"
        Me.lblVtStatus18.Text = "#18"
        Me.lblVtStatus18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus24
        '
        Me.lblVtStatus24.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus24.Location = New System.Drawing.Point(154, 197)
        Me.lblVtStatus24.Name = "lblVtStatus24"
        Me.lblVtStatus24.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus24.TabIndex = 416
        Me.lblVtStatus24.Tag = "24"
        Me.lblVtStatus24.Text = "#24"
        Me.lblVtStatus24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus22
        '
        Me.lblVtStatus22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus22.Location = New System.Drawing.Point(154, 157)
        Me.lblVtStatus22.Name = "lblVtStatus22"
        Me.lblVtStatus22.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus22.TabIndex = 411
        Me.lblVtStatus22.Tag = "22"
        Me.lblVtStatus22.Text = "#22"
        Me.lblVtStatus22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus28
        '
        Me.lblVtStatus28.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus28.Location = New System.Drawing.Point(154, 277)
        Me.lblVtStatus28.Name = "lblVtStatus28"
        Me.lblVtStatus28.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus28.TabIndex = 410
        Me.lblVtStatus28.Tag = "28"
        Me.lblVtStatus28.Text = "#28"
        Me.lblVtStatus28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CbwStatus16
        '
        Me.CbwStatus16.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus16.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus16.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus16.Location = New System.Drawing.Point(233, 37)
        Me.CbwStatus16.Name = "CbwStatus16"
        Me.CbwStatus16.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus16.TabIndex = 418
        Me.CbwStatus16.Text = "-"
        Me.CbwStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus16.valrevexDisableBackColor = False
        Me.CbwStatus16.valrevexDisableText = False
        Me.CbwStatus16.valrevexDpName = "VtCbwStatusL16"
        Me.CbwStatus16.valrevexGrpIndex = CType(2, Short)
        '
        'lblWanStatusCol2
        '
        Me.lblWanStatusCol2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanStatusCol2.Location = New System.Drawing.Point(193, 1)
        Me.lblWanStatusCol2.Name = "lblWanStatusCol2"
        Me.lblWanStatusCol2.Size = New System.Drawing.Size(41, 14)
        Me.lblWanStatusCol2.TabIndex = 399
        Me.lblWanStatusCol2.Text = "WAN"
        Me.lblWanStatusCol2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WanStatus15
        '
        Me.WanStatus15.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus15.ForeColor = System.Drawing.Color.Black
        Me.WanStatus15.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus15.Location = New System.Drawing.Point(193, 17)
        Me.WanStatus15.Name = "WanStatus15"
        Me.WanStatus15.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus15.TabIndex = 408
        Me.WanStatus15.Text = "-"
        Me.WanStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus15.valrevexDisableBackColor = False
        Me.WanStatus15.valrevexDisableText = False
        Me.WanStatus15.valrevexDpName = "VtWanStatusL15"
        Me.WanStatus15.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus16
        '
        Me.WanStatus16.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus16.ForeColor = System.Drawing.Color.Black
        Me.WanStatus16.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus16.Location = New System.Drawing.Point(193, 37)
        Me.WanStatus16.Name = "WanStatus16"
        Me.WanStatus16.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus16.TabIndex = 417
        Me.WanStatus16.Text = "-"
        Me.WanStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus16.valrevexDisableBackColor = False
        Me.WanStatus16.valrevexDisableText = False
        Me.WanStatus16.valrevexDpName = "VtWanStatusL16"
        Me.WanStatus16.valrevexGrpIndex = CType(2, Short)
        '
        'lblVtStatusCol2
        '
        Me.lblVtStatusCol2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatusCol2.Location = New System.Drawing.Point(160, 1)
        Me.lblVtStatusCol2.Name = "lblVtStatusCol2"
        Me.lblVtStatusCol2.Size = New System.Drawing.Size(32, 14)
        Me.lblVtStatusCol2.TabIndex = 419
        Me.lblVtStatusCol2.Text = "VTU"
        Me.lblVtStatusCol2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatus17
        '
        Me.CbwStatus17.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus17.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus17.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus17.Location = New System.Drawing.Point(233, 57)
        Me.CbwStatus17.Name = "CbwStatus17"
        Me.CbwStatus17.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus17.TabIndex = 421
        Me.CbwStatus17.Text = "-"
        Me.CbwStatus17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus17.valrevexDisableBackColor = False
        Me.CbwStatus17.valrevexDisableText = False
        Me.CbwStatus17.valrevexDpName = "VtCbwStatusL17"
        Me.CbwStatus17.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus18
        '
        Me.CbwStatus18.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus18.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus18.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus18.Location = New System.Drawing.Point(233, 77)
        Me.CbwStatus18.Name = "CbwStatus18"
        Me.CbwStatus18.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus18.TabIndex = 423
        Me.CbwStatus18.Text = "-"
        Me.CbwStatus18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus18.valrevexDisableBackColor = False
        Me.CbwStatus18.valrevexDisableText = False
        Me.CbwStatus18.valrevexDpName = "VtCbwStatusL18"
        Me.CbwStatus18.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus17
        '
        Me.WanStatus17.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus17.ForeColor = System.Drawing.Color.Black
        Me.WanStatus17.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus17.Location = New System.Drawing.Point(193, 57)
        Me.WanStatus17.Name = "WanStatus17"
        Me.WanStatus17.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus17.TabIndex = 420
        Me.WanStatus17.Text = "-"
        Me.WanStatus17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus17.valrevexDisableBackColor = False
        Me.WanStatus17.valrevexDisableText = False
        Me.WanStatus17.valrevexDpName = "VtWanStatusL17"
        Me.WanStatus17.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus18
        '
        Me.WanStatus18.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus18.ForeColor = System.Drawing.Color.Black
        Me.WanStatus18.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus18.Location = New System.Drawing.Point(193, 77)
        Me.WanStatus18.Name = "WanStatus18"
        Me.WanStatus18.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus18.TabIndex = 422
        Me.WanStatus18.Text = "-"
        Me.WanStatus18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus18.valrevexDisableBackColor = False
        Me.WanStatus18.valrevexDisableText = False
        Me.WanStatus18.valrevexDpName = "VtWanStatusL18"
        Me.WanStatus18.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus19
        '
        Me.CbwStatus19.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus19.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus19.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus19.Location = New System.Drawing.Point(233, 97)
        Me.CbwStatus19.Name = "CbwStatus19"
        Me.CbwStatus19.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus19.TabIndex = 425
        Me.CbwStatus19.Text = "-"
        Me.CbwStatus19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus19.valrevexDisableBackColor = False
        Me.CbwStatus19.valrevexDisableText = False
        Me.CbwStatus19.valrevexDpName = "VtCbwStatusL19"
        Me.CbwStatus19.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus20
        '
        Me.CbwStatus20.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus20.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus20.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus20.Location = New System.Drawing.Point(233, 117)
        Me.CbwStatus20.Name = "CbwStatus20"
        Me.CbwStatus20.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus20.TabIndex = 427
        Me.CbwStatus20.Text = "-"
        Me.CbwStatus20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus20.valrevexDisableBackColor = False
        Me.CbwStatus20.valrevexDisableText = False
        Me.CbwStatus20.valrevexDpName = "VtCbwStatusL20"
        Me.CbwStatus20.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus19
        '
        Me.WanStatus19.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus19.ForeColor = System.Drawing.Color.Black
        Me.WanStatus19.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus19.Location = New System.Drawing.Point(193, 97)
        Me.WanStatus19.Name = "WanStatus19"
        Me.WanStatus19.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus19.TabIndex = 424
        Me.WanStatus19.Text = "-"
        Me.WanStatus19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus19.valrevexDisableBackColor = False
        Me.WanStatus19.valrevexDisableText = False
        Me.WanStatus19.valrevexDpName = "VtWanStatusL19"
        Me.WanStatus19.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus20
        '
        Me.WanStatus20.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus20.ForeColor = System.Drawing.Color.Black
        Me.WanStatus20.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus20.Location = New System.Drawing.Point(193, 117)
        Me.WanStatus20.Name = "WanStatus20"
        Me.WanStatus20.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus20.TabIndex = 426
        Me.WanStatus20.Text = "-"
        Me.WanStatus20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus20.valrevexDisableBackColor = False
        Me.WanStatus20.valrevexDisableText = False
        Me.WanStatus20.valrevexDpName = "VtWanStatusL20"
        Me.WanStatus20.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus21
        '
        Me.CbwStatus21.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus21.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus21.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus21.Location = New System.Drawing.Point(233, 137)
        Me.CbwStatus21.Name = "CbwStatus21"
        Me.CbwStatus21.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus21.TabIndex = 429
        Me.CbwStatus21.Text = "-"
        Me.CbwStatus21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus21.valrevexDisableBackColor = False
        Me.CbwStatus21.valrevexDisableText = False
        Me.CbwStatus21.valrevexDpName = "VtCbwStatusL21"
        Me.CbwStatus21.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus22
        '
        Me.CbwStatus22.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus22.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus22.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus22.Location = New System.Drawing.Point(233, 157)
        Me.CbwStatus22.Name = "CbwStatus22"
        Me.CbwStatus22.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus22.TabIndex = 431
        Me.CbwStatus22.Text = "-"
        Me.CbwStatus22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus22.valrevexDisableBackColor = False
        Me.CbwStatus22.valrevexDisableText = False
        Me.CbwStatus22.valrevexDpName = "VtCbwStatusL22"
        Me.CbwStatus22.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus21
        '
        Me.WanStatus21.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus21.ForeColor = System.Drawing.Color.Black
        Me.WanStatus21.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus21.Location = New System.Drawing.Point(193, 137)
        Me.WanStatus21.Name = "WanStatus21"
        Me.WanStatus21.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus21.TabIndex = 428
        Me.WanStatus21.Text = "-"
        Me.WanStatus21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus21.valrevexDisableBackColor = False
        Me.WanStatus21.valrevexDisableText = False
        Me.WanStatus21.valrevexDpName = "VtWanStatusL21"
        Me.WanStatus21.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus22
        '
        Me.WanStatus22.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus22.ForeColor = System.Drawing.Color.Black
        Me.WanStatus22.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.WanStatus22.Location = New System.Drawing.Point(193, 157)
        Me.WanStatus22.Name = "WanStatus22"
        Me.WanStatus22.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus22.TabIndex = 430
        Me.WanStatus22.Text = "-"
        Me.WanStatus22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus22.valrevexDisableBackColor = False
        Me.WanStatus22.valrevexDisableText = False
        Me.WanStatus22.valrevexDpName = "VtWanStatusL22"
        Me.WanStatus22.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus23
        '
        Me.CbwStatus23.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus23.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus23.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus23.Location = New System.Drawing.Point(233, 177)
        Me.CbwStatus23.Name = "CbwStatus23"
        Me.CbwStatus23.Size = New System.Drawing.Size(41, 21)
    End Sub

End Class
