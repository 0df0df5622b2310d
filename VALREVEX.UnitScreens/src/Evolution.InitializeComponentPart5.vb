Partial Public Class Evolution
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ValrevexLabel21.Location = New System.Drawing.Point(40, 117)
        Me.ValrevexLabel21.Name = "ValrevexLabel21"
        Me.ValrevexLabel21.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel21.TabIndex = 381
        Me.ValrevexLabel21.Text = "-"
        Me.ValrevexLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel21.valrevexDisableBackColor = False
        Me.ValrevexLabel21.valrevexDisableText = False
        Me.ValrevexLabel21.valrevexDpName = "VtWanStatusL6"
        Me.ValrevexLabel21.valrevexGrpIndex = 2
        '
        'ValrevexLabel28
        '
        Me.ValrevexLabel28.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel28.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel28.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel28.Location = New System.Drawing.Point(80, 137)
        Me.ValrevexLabel28.Name = "ValrevexLabel28"
        Me.ValrevexLabel28.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel28.TabIndex = 384
        Me.ValrevexLabel28.Text = "-"
        Me.ValrevexLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel28.valrevexDisableBackColor = False
        Me.ValrevexLabel28.valrevexDisableText = False
        Me.ValrevexLabel28.valrevexDpName = "VtCbwStatusL7"
        Me.ValrevexLabel28.valrevexGrpIndex = 2
        '
        'ValrevexLabel27
        '
        Me.ValrevexLabel27.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel27.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel27.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel27.Location = New System.Drawing.Point(80, 157)
        Me.ValrevexLabel27.Name = "ValrevexLabel27"
        Me.ValrevexLabel27.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel27.TabIndex = 386
        Me.ValrevexLabel27.Text = "-"
        Me.ValrevexLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel27.valrevexDisableBackColor = False
        Me.ValrevexLabel27.valrevexDisableText = False
        Me.ValrevexLabel27.valrevexDpName = "VtCbwStatusL8"
        Me.ValrevexLabel27.valrevexGrpIndex = 2
        '
        'ValrevexLabel26
        '
        Me.ValrevexLabel26.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel26.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel26.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel26.Location = New System.Drawing.Point(40, 137)
        Me.ValrevexLabel26.Name = "ValrevexLabel26"
        Me.ValrevexLabel26.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel26.TabIndex = 383
        Me.ValrevexLabel26.Text = "-"
        Me.ValrevexLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel26.valrevexDisableBackColor = False
        Me.ValrevexLabel26.valrevexDisableText = False
        Me.ValrevexLabel26.valrevexDpName = "VtWanStatusL7"
        Me.ValrevexLabel26.valrevexGrpIndex = 2
        '
        'ValrevexLabel25
        '
        Me.ValrevexLabel25.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel25.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel25.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel25.Location = New System.Drawing.Point(40, 157)
        Me.ValrevexLabel25.Name = "ValrevexLabel25"
        Me.ValrevexLabel25.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel25.TabIndex = 385
        Me.ValrevexLabel25.Text = "-"
        Me.ValrevexLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel25.valrevexDisableBackColor = False
        Me.ValrevexLabel25.valrevexDisableText = False
        Me.ValrevexLabel25.valrevexDpName = "VtWanStatusL8"
        Me.ValrevexLabel25.valrevexGrpIndex = 2
        '
        'ValrevexLabel32
        '
        Me.ValrevexLabel32.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel32.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel32.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel32.Location = New System.Drawing.Point(80, 177)
        Me.ValrevexLabel32.Name = "ValrevexLabel32"
        Me.ValrevexLabel32.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel32.TabIndex = 388
        Me.ValrevexLabel32.Text = "-"
        Me.ValrevexLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel32.valrevexDisableBackColor = False
        Me.ValrevexLabel32.valrevexDisableText = False
        Me.ValrevexLabel32.valrevexDpName = "VtCbwStatusL9"
        Me.ValrevexLabel32.valrevexGrpIndex = 2
        '
        'ValrevexLabel31
        '
        Me.ValrevexLabel31.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel31.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel31.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel31.Location = New System.Drawing.Point(80, 197)
        Me.ValrevexLabel31.Name = "ValrevexLabel31"
        Me.ValrevexLabel31.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel31.TabIndex = 390
        Me.ValrevexLabel31.Text = "-"
        Me.ValrevexLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel31.valrevexDisableBackColor = False
        Me.ValrevexLabel31.valrevexDisableText = False
        Me.ValrevexLabel31.valrevexDpName = "VtCbwStatusL10"
        Me.ValrevexLabel31.valrevexGrpIndex = 2
        '
        'ValrevexLabel30
        '
        Me.ValrevexLabel30.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel30.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel30.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel30.Location = New System.Drawing.Point(40, 177)
        Me.ValrevexLabel30.Name = "ValrevexLabel30"
        Me.ValrevexLabel30.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel30.TabIndex = 387
        Me.ValrevexLabel30.Text = "-"
        Me.ValrevexLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel30.valrevexDisableBackColor = False
        Me.ValrevexLabel30.valrevexDisableText = False
        Me.ValrevexLabel30.valrevexDpName = "VtWanStatusL9"
        Me.ValrevexLabel30.valrevexGrpIndex = 2
        '
        'ValrevexLabel29
        '
        Me.ValrevexLabel29.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel29.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel29.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel29.Location = New System.Drawing.Point(40, 197)
        Me.ValrevexLabel29.Name = "ValrevexLabel29"
        Me.ValrevexLabel29.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel29.TabIndex = 389
        Me.ValrevexLabel29.Text = "-"
        Me.ValrevexLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel29.valrevexDisableBackColor = False
        Me.ValrevexLabel29.valrevexDisableText = False
        Me.ValrevexLabel29.valrevexDpName = "VtWanStatusL10"
        Me.ValrevexLabel29.valrevexGrpIndex = 2
        '
        'ValrevexLabel36
        '
        Me.ValrevexLabel36.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel36.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel36.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel36.Location = New System.Drawing.Point(80, 217)
        Me.ValrevexLabel36.Name = "ValrevexLabel36"
        Me.ValrevexLabel36.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel36.TabIndex = 392
        Me.ValrevexLabel36.Text = "-"
        Me.ValrevexLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel36.valrevexDisableBackColor = False
        Me.ValrevexLabel36.valrevexDisableText = False
        Me.ValrevexLabel36.valrevexDpName = "VtCbwStatusL11"
        Me.ValrevexLabel36.valrevexGrpIndex = 2
        '
        'ValrevexLabel35
        '
        Me.ValrevexLabel35.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel35.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel35.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel35.Location = New System.Drawing.Point(80, 237)
        Me.ValrevexLabel35.Name = "ValrevexLabel35"
        Me.ValrevexLabel35.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel35.TabIndex = 394
        Me.ValrevexLabel35.Text = "-"
        Me.ValrevexLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel35.valrevexDisableBackColor = False
        Me.ValrevexLabel35.valrevexDisableText = False
        Me.ValrevexLabel35.valrevexDpName = "VtCbwStatusL12"
        Me.ValrevexLabel35.valrevexGrpIndex = 2
        '
        'ValrevexLabel34
        '
        Me.ValrevexLabel34.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel34.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel34.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel34.Location = New System.Drawing.Point(40, 217)
        Me.ValrevexLabel34.Name = "ValrevexLabel34"
        Me.ValrevexLabel34.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel34.TabIndex = 391
        Me.ValrevexLabel34.Text = "-"
        Me.ValrevexLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel34.valrevexDisableBackColor = False
        Me.ValrevexLabel34.valrevexDisableText = False
        Me.ValrevexLabel34.valrevexDpName = "VtWanStatusL11"
        Me.ValrevexLabel34.valrevexGrpIndex = 2
        '
        'ValrevexLabel33
        '
        Me.ValrevexLabel33.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel33.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel33.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel33.Location = New System.Drawing.Point(40, 237)
        Me.ValrevexLabel33.Name = "ValrevexLabel33"
        Me.ValrevexLabel33.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel33.TabIndex = 393
        Me.ValrevexLabel33.Text = "-"
        Me.ValrevexLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel33.valrevexDisableBackColor = False
        Me.ValrevexLabel33.valrevexDisableText = False
        Me.ValrevexLabel33.valrevexDpName = "VtWanStatusL12"
        Me.ValrevexLabel33.valrevexGrpIndex = 2
        '
        'ValrevexLabel40
        '
        Me.ValrevexLabel40.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel40.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel40.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel40.Location = New System.Drawing.Point(80, 257)
        Me.ValrevexLabel40.Name = "ValrevexLabel40"
        Me.ValrevexLabel40.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel40.TabIndex = 396
        Me.ValrevexLabel40.Text = "-"
        Me.ValrevexLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel40.valrevexDisableBackColor = False
        Me.ValrevexLabel40.valrevexDisableText = False
        Me.ValrevexLabel40.valrevexDpName = "VtCbwStatusL13"
        Me.ValrevexLabel40.valrevexGrpIndex = 2
        '
        'ValrevexLabel39
        '
        Me.ValrevexLabel39.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel39.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel39.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel39.Location = New System.Drawing.Point(80, 277)
        Me.ValrevexLabel39.Name = "ValrevexLabel39"
        Me.ValrevexLabel39.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel39.TabIndex = 398
        Me.ValrevexLabel39.Text = "-"
        Me.ValrevexLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel39.valrevexDisableBackColor = False
        Me.ValrevexLabel39.valrevexDisableText = False
        Me.ValrevexLabel39.valrevexDpName = "VtCbwStatusL14"
        Me.ValrevexLabel39.valrevexGrpIndex = 2
        '
        'ValrevexLabel38
        '
        Me.ValrevexLabel38.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel38.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel38.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel38.Location = New System.Drawing.Point(40, 257)
        Me.ValrevexLabel38.Name = "ValrevexLabel38"
        Me.ValrevexLabel38.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel38.TabIndex = 395
        Me.ValrevexLabel38.Text = "-"
        Me.ValrevexLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel38.valrevexDisableBackColor = False
        Me.ValrevexLabel38.valrevexDisableText = False
        Me.ValrevexLabel38.valrevexDpName = "VtWanStatusL13"
        Me.ValrevexLabel38.valrevexGrpIndex = 2
        '
        'ValrevexLabel37
        '
        Me.ValrevexLabel37.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel37.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel37.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel37.Location = New System.Drawing.Point(40, 277)
        Me.ValrevexLabel37.Name = "ValrevexLabel37"
        Me.ValrevexLabel37.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel37.TabIndex = 397
        Me.ValrevexLabel37.Text = "-"
        Me.ValrevexLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel37.valrevexDisableBackColor = False
        Me.ValrevexLabel37.valrevexDisableText = False
        Me.ValrevexLabel37.valrevexDpName = "VtWanStatusL14"
        Me.ValrevexLabel37.valrevexGrpIndex = 2
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(233, 1)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 14)
        Me.Label46.TabIndex = 400
        Me.Label46.Text = "CBW"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel64
        '
        Me.ValrevexLabel64.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel64.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel64.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel64.Location = New System.Drawing.Point(233, 17)
        Me.ValrevexLabel64.Name = "ValrevexLabel64"
        Me.ValrevexLabel64.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel64.TabIndex = 409
        Me.ValrevexLabel64.Text = "-"
        Me.ValrevexLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel64.valrevexDisableBackColor = False
        Me.ValrevexLabel64.valrevexDisableText = False
        Me.ValrevexLabel64.valrevexDpName = "VtCbwStatusL15"
        Me.ValrevexLabel64.valrevexGrpIndex = 2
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
        'ValrevexLabel63
        '
        Me.ValrevexLabel63.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel63.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel63.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel63.Location = New System.Drawing.Point(233, 37)
        Me.ValrevexLabel63.Name = "ValrevexLabel63"
        Me.ValrevexLabel63.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel63.TabIndex = 418
        Me.ValrevexLabel63.Text = "-"
        Me.ValrevexLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel63.valrevexDisableBackColor = False
        Me.ValrevexLabel63.valrevexDisableText = False
        Me.ValrevexLabel63.valrevexDpName = "VtCbwStatusL16"
        Me.ValrevexLabel63.valrevexGrpIndex = 2
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(193, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 14)
        Me.Label6.TabIndex = 399
        Me.Label6.Text = "WAN"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel62
        '
        Me.ValrevexLabel62.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel62.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel62.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel62.Location = New System.Drawing.Point(193, 17)
        Me.ValrevexLabel62.Name = "ValrevexLabel62"
        Me.ValrevexLabel62.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel62.TabIndex = 408
        Me.ValrevexLabel62.Text = "-"
        Me.ValrevexLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel62.valrevexDisableBackColor = False
        Me.ValrevexLabel62.valrevexDisableText = False
        Me.ValrevexLabel62.valrevexDpName = "VtWanStatusL15"
        Me.ValrevexLabel62.valrevexGrpIndex = 2
        '
        'ValrevexLabel61
        '
        Me.ValrevexLabel61.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel61.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel61.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel61.Location = New System.Drawing.Point(193, 37)
        Me.ValrevexLabel61.Name = "ValrevexLabel61"
        Me.ValrevexLabel61.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel61.TabIndex = 417
        Me.ValrevexLabel61.Text = "-"
        Me.ValrevexLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel61.valrevexDisableBackColor = False
        Me.ValrevexLabel61.valrevexDisableText = False
        Me.ValrevexLabel61.valrevexDpName = "VtWanStatusL16"
        Me.ValrevexLabel61.valrevexGrpIndex = 2
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(164, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 14)
        Me.Label5.TabIndex = 419
        Me.Label5.Text = "VT"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel60
        '
        Me.ValrevexLabel60.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel60.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel60.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel60.Location = New System.Drawing.Point(233, 57)
        Me.ValrevexLabel60.Name = "ValrevexLabel60"
        Me.ValrevexLabel60.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel60.TabIndex = 421
        Me.ValrevexLabel60.Text = "-"
        Me.ValrevexLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel60.valrevexDisableBackColor = False
        Me.ValrevexLabel60.valrevexDisableText = False
        Me.ValrevexLabel60.valrevexDpName = "VtCbwStatusL17"
        Me.ValrevexLabel60.valrevexGrpIndex = 2
        '
        'ValrevexLabel59
        '
        Me.ValrevexLabel59.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel59.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel59.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel59.Location = New System.Drawing.Point(233, 77)
        Me.ValrevexLabel59.Name = "ValrevexLabel59"
        Me.ValrevexLabel59.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel59.TabIndex = 423
        Me.ValrevexLabel59.Text = "-"
        Me.ValrevexLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel59.valrevexDisableBackColor = False
        Me.ValrevexLabel59.valrevexDisableText = False
        Me.ValrevexLabel59.valrevexDpName = "VtCbwStatusL18"
        Me.ValrevexLabel59.valrevexGrpIndex = 2
        '
        'ValrevexLabel58
        '
        Me.ValrevexLabel58.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel58.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel58.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel58.Location = New System.Drawing.Point(193, 57)
        Me.ValrevexLabel58.Name = "ValrevexLabel58"
        Me.ValrevexLabel58.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel58.TabIndex = 420
        Me.ValrevexLabel58.Text = "-"
        Me.ValrevexLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel58.valrevexDisableBackColor = False
        Me.ValrevexLabel58.valrevexDisableText = False
        Me.ValrevexLabel58.valrevexDpName = "VtWanStatusL17"
        Me.ValrevexLabel58.valrevexGrpIndex = 2
        '
        'ValrevexLabel57
        '
        Me.ValrevexLabel57.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel57.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel57.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel57.Location = New System.Drawing.Point(193, 77)
        Me.ValrevexLabel57.Name = "ValrevexLabel57"
        Me.ValrevexLabel57.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel57.TabIndex = 422
        Me.ValrevexLabel57.Text = "-"
        Me.ValrevexLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel57.valrevexDisableBackColor = False
        Me.ValrevexLabel57.valrevexDisableText = False
        Me.ValrevexLabel57.valrevexDpName = "VtWanStatusL18"
        Me.ValrevexLabel57.valrevexGrpIndex = 2
        '
        'ValrevexLabel56
        '
        Me.ValrevexLabel56.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel56.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel56.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel56.Location = New System.Drawing.Point(233, 97)
        Me.ValrevexLabel56.Name = "ValrevexLabel56"
        Me.ValrevexLabel56.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel56.TabIndex = 425
        Me.ValrevexLabel56.Text = "-"
        Me.ValrevexLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel56.valrevexDisableBackColor = False
        Me.ValrevexLabel56.valrevexDisableText = False
        Me.ValrevexLabel56.valrevexDpName = "VtCbwStatusL19"
        Me.ValrevexLabel56.valrevexGrpIndex = 2
        '
        'ValrevexLabel55
        '
        Me.ValrevexLabel55.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel55.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel55.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel55.Location = New System.Drawing.Point(233, 117)
        Me.ValrevexLabel55.Name = "ValrevexLabel55"
        Me.ValrevexLabel55.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel55.TabIndex = 427
        Me.ValrevexLabel55.Text = "-"
        Me.ValrevexLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel55.valrevexDisableBackColor = False
        Me.ValrevexLabel55.valrevexDisableText = False
        Me.ValrevexLabel55.valrevexDpName = "VtCbwStatusL20"
        Me.ValrevexLabel55.valrevexGrpIndex = 2
        '
        'ValrevexLabel54
        '
        Me.ValrevexLabel54.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel54.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel54.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel54.Location = New System.Drawing.Point(193, 97)
        Me.ValrevexLabel54.Name = "ValrevexLabel54"
        Me.ValrevexLabel54.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel54.TabIndex = 424
        Me.ValrevexLabel54.Text = "-"
        Me.ValrevexLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel54.valrevexDisableBackColor = False
        Me.ValrevexLabel54.valrevexDisableText = False
        Me.ValrevexLabel54.valrevexDpName = "VtWanStatusL19"
        Me.ValrevexLabel54.valrevexGrpIndex = 2
        '
        'ValrevexLabel53
        '
        Me.ValrevexLabel53.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel53.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel53.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel53.Location = New System.Drawing.Point(193, 117)
        Me.ValrevexLabel53.Name = "ValrevexLabel53"
        Me.ValrevexLabel53.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel53.TabIndex = 426
        Me.ValrevexLabel53.Text = "-"
        Me.ValrevexLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel53.valrevexDisableBackColor = False
        Me.ValrevexLabel53.valrevexDisableText = False
        Me.ValrevexLabel53.valrevexDpName = "VtWanStatusL20"
        Me.ValrevexLabel53.valrevexGrpIndex = 2
        '
        'ValrevexLabel52
        '
        Me.ValrevexLabel52.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel52.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel52.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel52.Location = New System.Drawing.Point(233, 137)
        Me.ValrevexLabel52.Name = "ValrevexLabel52"
        Me.ValrevexLabel52.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel52.TabIndex = 429
        Me.ValrevexLabel52.Text = "-"
        Me.ValrevexLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel52.valrevexDisableBackColor = False
        Me.ValrevexLabel52.valrevexDisableText = False
        Me.ValrevexLabel52.valrevexDpName = "VtCbwStatusL21"
        Me.ValrevexLabel52.valrevexGrpIndex = 2
        '
        'ValrevexLabel51
        '
        Me.ValrevexLabel51.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel51.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel51.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel51.Location = New System.Drawing.Point(233, 157)
        Me.ValrevexLabel51.Name = "ValrevexLabel51"
        Me.ValrevexLabel51.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel51.TabIndex = 431
        Me.ValrevexLabel51.Text = "-"
        Me.ValrevexLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel51.valrevexDisableBackColor = False
        Me.ValrevexLabel51.valrevexDisableText = False
        Me.ValrevexLabel51.valrevexDpName = "VtCbwStatusL22"
        Me.ValrevexLabel51.valrevexGrpIndex = 2
        '
        'ValrevexLabel50
        '
        Me.ValrevexLabel50.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel50.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel50.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel50.Location = New System.Drawing.Point(193, 137)
        Me.ValrevexLabel50.Name = "ValrevexLabel50"
        Me.ValrevexLabel50.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel50.TabIndex = 428
        Me.ValrevexLabel50.Text = "-"
        Me.ValrevexLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel50.valrevexDisableBackColor = False
        Me.ValrevexLabel50.valrevexDisableText = False
        Me.ValrevexLabel50.valrevexDpName = "VtWanStatusL21"
        Me.ValrevexLabel50.valrevexGrpIndex = 2
        '
        'ValrevexLabel49
        '
        Me.ValrevexLabel49.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel49.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel49.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel49.Location = New System.Drawing.Point(193, 157)
        Me.ValrevexLabel49.Name = "ValrevexLabel49"
        Me.ValrevexLabel49.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel49.TabIndex = 430
        Me.ValrevexLabel49.Text = "-"
        Me.ValrevexLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel49.valrevexDisableBackColor = False
        Me.ValrevexLabel49.valrevexDisableText = False
        Me.ValrevexLabel49.valrevexDpName = "VtWanStatusL22"
        Me.ValrevexLabel49.valrevexGrpIndex = 2
        '
        'ValrevexLabel48
        '
        Me.ValrevexLabel48.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel48.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel48.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel48.Location = New System.Drawing.Point(233, 177)
        Me.ValrevexLabel48.Name = "ValrevexLabel48"
        Me.ValrevexLabel48.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel48.TabIndex = 433
        Me.ValrevexLabel48.Text = "-"
        Me.ValrevexLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel48.valrevexDisableBackColor = False
        Me.ValrevexLabel48.valrevexDisableText = False
        Me.ValrevexLabel48.valrevexDpName = "VtCbwStatusL23"
        Me.ValrevexLabel48.valrevexGrpIndex = 2
        '
        'ValrevexLabel47
        '
        Me.ValrevexLabel47.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel47.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel47.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel47.Location = New System.Drawing.Point(233, 197)
        Me.ValrevexLabel47.Name = "ValrevexLabel47"
        Me.ValrevexLabel47.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel47.TabIndex = 435
        Me.ValrevexLabel47.Text = "-"
        Me.ValrevexLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel47.valrevexDisableBackColor = False
        Me.ValrevexLabel47.valrevexDisableText = False
        Me.ValrevexLabel47.valrevexDpName = "VtCbwStatusL24"
        Me.ValrevexLabel47.valrevexGrpIndex = 2
        '
        'ValrevexLabel46
        '
        Me.ValrevexLabel46.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel46.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel46.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel46.Location = New System.Drawing.Point(193, 177)
        Me.ValrevexLabel46.Name = "ValrevexLabel46"
        Me.ValrevexLabel46.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel46.TabIndex = 432
        Me.ValrevexLabel46.Text = "-"
        Me.ValrevexLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel46.valrevexDisableBackColor = False
        Me.ValrevexLabel46.valrevexDisableText = False
        Me.ValrevexLabel46.valrevexDpName = "VtWanStatusL23"
        Me.ValrevexLabel46.valrevexGrpIndex = 2
        '
        'ValrevexLabel45
        '
        Me.ValrevexLabel45.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel45.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel45.FormatToType = valrevexLabel.FormatType.none
        Me.ValrevexLabel45.Location = New System.Drawing.Point(193, 197)
        Me.ValrevexLabel45.Name = "ValrevexLabel45"
        Me.ValrevexLabel45.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel45.TabIndex = 434
        Me.ValrevexLabel45.Text = "-"
        Me.ValrevexLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel45.valrevexDisableBackColor = False
        Me.ValrevexLabel45.valrevexDisableText = False
        Me.ValrevexLabel45.valrevexDpName = "VtWanStatusL24"
        Me.ValrevexLabel45.valrevexGrpIndex = 2
        '
        'ValrevexLabel44
        '
        Me.ValrevexLabel44.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel44.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel44.FormatToType = valrevexLabel.FormatType.none

    End Sub

End Class
