Imports VALREVEX.valrevexControls
Imports VALREVEX.valrevexObjects

Partial Public Class Evolution2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.WanStatus38.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus38.ForeColor = System.Drawing.Color.Black
        Me.WanStatus38.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus38.Location = New System.Drawing.Point(40, 197)
        Me.WanStatus38.Name = "WanStatus38"
        Me.WanStatus38.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus38.TabIndex = 479
        Me.WanStatus38.Text = "-"
        Me.WanStatus38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus38.valrevexDisableBackColor = False
        Me.WanStatus38.valrevexDisableText = False
        Me.WanStatus38.valrevexDpName = "VtWanStatusR10"
        Me.WanStatus38.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus47
        '
        Me.WanStatus47.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus47.ForeColor = System.Drawing.Color.Black
        Me.WanStatus47.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus47.Location = New System.Drawing.Point(192, 97)
        Me.WanStatus47.Name = "WanStatus47"
        Me.WanStatus47.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus47.TabIndex = 514
        Me.WanStatus47.Text = "-"
        Me.WanStatus47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus47.valrevexDisableBackColor = False
        Me.WanStatus47.valrevexDisableText = False
        Me.WanStatus47.valrevexDpName = "VtWanStatusR19"
        Me.WanStatus47.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus39
        '
        Me.CbwStatus39.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus39.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus39.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus39.Location = New System.Drawing.Point(80, 217)
        Me.CbwStatus39.Name = "CbwStatus39"
        Me.CbwStatus39.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus39.TabIndex = 482
        Me.CbwStatus39.Text = "-"
        Me.CbwStatus39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus39.valrevexDisableBackColor = False
        Me.CbwStatus39.valrevexDisableText = False
        Me.CbwStatus39.valrevexDpName = "VtCbwStatusR11"
        Me.CbwStatus39.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus48
        '
        Me.CbwStatus48.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus48.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus48.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus48.Location = New System.Drawing.Point(232, 117)
        Me.CbwStatus48.Name = "CbwStatus48"
        Me.CbwStatus48.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus48.TabIndex = 517
        Me.CbwStatus48.Text = "-"
        Me.CbwStatus48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus48.valrevexDisableBackColor = False
        Me.CbwStatus48.valrevexDisableText = False
        Me.CbwStatus48.valrevexDpName = "VtCbwStatusR20"
        Me.CbwStatus48.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus40
        '
        Me.CbwStatus40.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus40.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus40.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus40.Location = New System.Drawing.Point(80, 237)
        Me.CbwStatus40.Name = "CbwStatus40"
        Me.CbwStatus40.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus40.TabIndex = 484
        Me.CbwStatus40.Text = "-"
        Me.CbwStatus40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus40.valrevexDisableBackColor = False
        Me.CbwStatus40.valrevexDisableText = False
        Me.CbwStatus40.valrevexDpName = "VtCbwStatusR12"
        Me.CbwStatus40.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus47
        '
        Me.CbwStatus47.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus47.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus47.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus47.Location = New System.Drawing.Point(232, 97)
        Me.CbwStatus47.Name = "CbwStatus47"
        Me.CbwStatus47.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus47.TabIndex = 515
        Me.CbwStatus47.Text = "-"
        Me.CbwStatus47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus47.valrevexDisableBackColor = False
        Me.CbwStatus47.valrevexDisableText = False
        Me.CbwStatus47.valrevexDpName = "VtCbwStatusR19"
        Me.CbwStatus47.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus39
        '
        Me.WanStatus39.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus39.ForeColor = System.Drawing.Color.Black
        Me.WanStatus39.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus39.Location = New System.Drawing.Point(40, 217)
        Me.WanStatus39.Name = "WanStatus39"
        Me.WanStatus39.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus39.TabIndex = 481
        Me.WanStatus39.Text = "-"
        Me.WanStatus39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus39.valrevexDisableBackColor = False
        Me.WanStatus39.valrevexDisableText = False
        Me.WanStatus39.valrevexDpName = "VtWanStatusR11"
        Me.WanStatus39.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus46
        '
        Me.WanStatus46.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus46.ForeColor = System.Drawing.Color.Black
        Me.WanStatus46.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus46.Location = New System.Drawing.Point(192, 77)
        Me.WanStatus46.Name = "WanStatus46"
        Me.WanStatus46.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus46.TabIndex = 512
        Me.WanStatus46.Text = "-"
        Me.WanStatus46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus46.valrevexDisableBackColor = False
        Me.WanStatus46.valrevexDisableText = False
        Me.WanStatus46.valrevexDpName = "VtWanStatusR18"
        Me.WanStatus46.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus40
        '
        Me.WanStatus40.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus40.ForeColor = System.Drawing.Color.Black
        Me.WanStatus40.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus40.Location = New System.Drawing.Point(40, 237)
        Me.WanStatus40.Name = "WanStatus40"
        Me.WanStatus40.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus40.TabIndex = 483
        Me.WanStatus40.Text = "-"
        Me.WanStatus40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus40.valrevexDisableBackColor = False
        Me.WanStatus40.valrevexDisableText = False
        Me.WanStatus40.valrevexDpName = "VtWanStatusR12"
        Me.WanStatus40.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus45
        '
        Me.WanStatus45.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus45.ForeColor = System.Drawing.Color.Black
        Me.WanStatus45.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus45.Location = New System.Drawing.Point(192, 57)
        Me.WanStatus45.Name = "WanStatus45"
        Me.WanStatus45.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus45.TabIndex = 510
        Me.WanStatus45.Text = "-"
        Me.WanStatus45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus45.valrevexDisableBackColor = False
        Me.WanStatus45.valrevexDisableText = False
        Me.WanStatus45.valrevexDpName = "VtWanStatusR17"
        Me.WanStatus45.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus41
        '
        Me.CbwStatus41.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus41.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus41.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus41.Location = New System.Drawing.Point(80, 257)
        Me.CbwStatus41.Name = "CbwStatus41"
        Me.CbwStatus41.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus41.TabIndex = 486
        Me.CbwStatus41.Text = "-"
        Me.CbwStatus41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus41.valrevexDisableBackColor = False
        Me.CbwStatus41.valrevexDisableText = False
        Me.CbwStatus41.valrevexDpName = "VtCbwStatusR13"
        Me.CbwStatus41.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus46
        '
        Me.CbwStatus46.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus46.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus46.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus46.Location = New System.Drawing.Point(232, 77)
        Me.CbwStatus46.Name = "CbwStatus46"
        Me.CbwStatus46.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus46.TabIndex = 513
        Me.CbwStatus46.Text = "-"
        Me.CbwStatus46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus46.valrevexDisableBackColor = False
        Me.CbwStatus46.valrevexDisableText = False
        Me.CbwStatus46.valrevexDpName = "VtCbwStatusR18"
        Me.CbwStatus46.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus42
        '
        Me.CbwStatus42.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus42.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus42.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus42.Location = New System.Drawing.Point(80, 277)
        Me.CbwStatus42.Name = "CbwStatus42"
        Me.CbwStatus42.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus42.TabIndex = 488
        Me.CbwStatus42.Text = "-"
        Me.CbwStatus42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus42.valrevexDisableBackColor = False
        Me.CbwStatus42.valrevexDisableText = False
        Me.CbwStatus42.valrevexDpName = "VtCbwStatusR14"
        Me.CbwStatus42.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus45
        '
        Me.CbwStatus45.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus45.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus45.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus45.Location = New System.Drawing.Point(232, 57)
        Me.CbwStatus45.Name = "CbwStatus45"
        Me.CbwStatus45.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus45.TabIndex = 511
        Me.CbwStatus45.Text = "-"
        Me.CbwStatus45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus45.valrevexDisableBackColor = False
        Me.CbwStatus45.valrevexDisableText = False
        Me.CbwStatus45.valrevexDpName = "VtCbwStatusR17"
        Me.CbwStatus45.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus41
        '
        Me.WanStatus41.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus41.ForeColor = System.Drawing.Color.Black
        Me.WanStatus41.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus41.Location = New System.Drawing.Point(40, 257)
        Me.WanStatus41.Name = "WanStatus41"
        Me.WanStatus41.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus41.TabIndex = 485
        Me.WanStatus41.Text = "-"
        Me.WanStatus41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus41.valrevexDisableBackColor = False
        Me.WanStatus41.valrevexDisableText = False
        Me.WanStatus41.valrevexDpName = "VtWanStatusR13"
        Me.WanStatus41.valrevexGrpIndex = CType(2, Short)
        '
        'lblVtStatusCol4
        '
        Me.lblVtStatusCol4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatusCol4.Location = New System.Drawing.Point(159, 1)
        Me.lblVtStatusCol4.Name = "lblVtStatusCol4"
        Me.lblVtStatusCol4.Size = New System.Drawing.Size(32, 14)
        Me.lblVtStatusCol4.TabIndex = 509
        Me.lblVtStatusCol4.Text = "VTU"
        Me.lblVtStatusCol4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WanStatus42
        '
        Me.WanStatus42.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus42.ForeColor = System.Drawing.Color.Black
        Me.WanStatus42.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus42.Location = New System.Drawing.Point(40, 277)
        Me.WanStatus42.Name = "WanStatus42"
        Me.WanStatus42.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus42.TabIndex = 487
        Me.WanStatus42.Text = "-"
        Me.WanStatus42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus42.valrevexDisableBackColor = False
        Me.WanStatus42.valrevexDisableText = False
        Me.WanStatus42.valrevexDpName = "VtWanStatusR14"
        Me.WanStatus42.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus44
        '
        Me.WanStatus44.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus44.ForeColor = System.Drawing.Color.Black
        Me.WanStatus44.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus44.Location = New System.Drawing.Point(192, 37)
        Me.WanStatus44.Name = "WanStatus44"
        Me.WanStatus44.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus44.TabIndex = 507
        Me.WanStatus44.Text = "-"
        Me.WanStatus44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus44.valrevexDisableBackColor = False
        Me.WanStatus44.valrevexDisableText = False
        Me.WanStatus44.valrevexDpName = "VtWanStatusR16"
        Me.WanStatus44.valrevexGrpIndex = CType(2, Short)
        '
        'lblCbwStatusCol4
        '
        Me.lblCbwStatusCol4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwStatusCol4.Location = New System.Drawing.Point(232, 1)
        Me.lblCbwStatusCol4.Name = "lblCbwStatusCol4"
        Me.lblCbwStatusCol4.Size = New System.Drawing.Size(41, 14)
        Me.lblCbwStatusCol4.TabIndex = 490
        Me.lblCbwStatusCol4.Text = "CBW"
        Me.lblCbwStatusCol4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WanStatus43
        '
        Me.WanStatus43.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus43.ForeColor = System.Drawing.Color.Black
        Me.WanStatus43.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus43.Location = New System.Drawing.Point(192, 17)
        Me.WanStatus43.Name = "WanStatus43"
        Me.WanStatus43.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus43.TabIndex = 498
        Me.WanStatus43.Text = "-"
        Me.WanStatus43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus43.valrevexDisableBackColor = False
        Me.WanStatus43.valrevexDisableText = False
        Me.WanStatus43.valrevexDpName = "VtWanStatusR15"
        Me.WanStatus43.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus43
        '
        Me.CbwStatus43.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus43.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus43.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus43.Location = New System.Drawing.Point(232, 17)
        Me.CbwStatus43.Name = "CbwStatus43"
        Me.CbwStatus43.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus43.TabIndex = 499
        Me.CbwStatus43.Text = "-"
        Me.CbwStatus43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus43.valrevexDisableBackColor = False
        Me.CbwStatus43.valrevexDisableText = False
        Me.CbwStatus43.valrevexDpName = "VtCbwStatusR15"
        Me.CbwStatus43.valrevexGrpIndex = CType(2, Short)
        '
        'lblWanStatusCol4
        '
        Me.lblWanStatusCol4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanStatusCol4.Location = New System.Drawing.Point(192, 1)
        Me.lblWanStatusCol4.Name = "lblWanStatusCol4"
        Me.lblWanStatusCol4.Size = New System.Drawing.Size(41, 14)
        Me.lblWanStatusCol4.TabIndex = 489
        Me.lblWanStatusCol4.Text = "WAN"
        Me.lblWanStatusCol4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatus44
        '
        Me.CbwStatus44.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus44.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus44.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus44.Location = New System.Drawing.Point(232, 37)
        Me.CbwStatus44.Name = "CbwStatus44"
        Me.CbwStatus44.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus44.TabIndex = 508
        Me.CbwStatus44.Text = "-"
        Me.CbwStatus44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus44.valrevexDisableBackColor = False
        Me.CbwStatus44.valrevexDisableText = False
        Me.CbwStatus44.valrevexDpName = "VtCbwStatusR16"
        Me.CbwStatus44.valrevexGrpIndex = CType(2, Short)
        '
        'pnlStatusLeft
        '
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatusCol1)
        Me.pnlStatusLeft.Controls.Add(Me.lblCbwStatusCol1)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus1)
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
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus2)
        Me.pnlStatusLeft.Controls.Add(Me.lblWanStatusCol1)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus1)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus2)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus3)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus4)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus3)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus4)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus5)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus6)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus5)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus6)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus7)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus8)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus7)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus8)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus9)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus10)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus9)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus10)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus11)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus12)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus11)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus12)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus13)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus14)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus13)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus14)
        Me.pnlStatusLeft.Controls.Add(Me.lblCbwStatusCol2)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus15)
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
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus16)
        Me.pnlStatusLeft.Controls.Add(Me.lblWanStatusCol2)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus15)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus16)
        Me.pnlStatusLeft.Controls.Add(Me.lblVtStatusCol2)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus17)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus18)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus17)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus18)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus19)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus20)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus19)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus20)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus21)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus22)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus21)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus22)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus23)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus24)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus23)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus24)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus25)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus26)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus25)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus26)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus27)
        Me.pnlStatusLeft.Controls.Add(Me.CbwStatus28)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus27)
        Me.pnlStatusLeft.Controls.Add(Me.WanStatus28)
        Me.pnlStatusLeft.Location = New System.Drawing.Point(2, 7)
        Me.pnlStatusLeft.Name = "pnlStatusLeft"
        Me.pnlStatusLeft.Size = New System.Drawing.Size(284, 308)
        Me.pnlStatusLeft.TabIndex = 549
        Me.pnlStatusLeft.Visible = False
        '
        'lblVtStatusCol1
        '
        Me.lblVtStatusCol1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatusCol1.Location = New System.Drawing.Point(6, 1)
        Me.lblVtStatusCol1.Name = "lblVtStatusCol1"
        Me.lblVtStatusCol1.Size = New System.Drawing.Size(32, 14)
        Me.lblVtStatusCol1.TabIndex = 302
        Me.lblVtStatusCol1.Text = "VTU"
        Me.lblVtStatusCol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwStatusCol1
        '
        Me.lblCbwStatusCol1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwStatusCol1.Location = New System.Drawing.Point(80, 1)
        Me.lblCbwStatusCol1.Name = "lblCbwStatusCol1"
        Me.lblCbwStatusCol1.Size = New System.Drawing.Size(41, 14)
        Me.lblCbwStatusCol1.TabIndex = 212
        Me.lblCbwStatusCol1.Text = "CBW"
        Me.lblCbwStatusCol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatus1
        '
        Me.CbwStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus1.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus1.Location = New System.Drawing.Point(80, 17)
        Me.CbwStatus1.Name = "CbwStatus1"
        Me.CbwStatus1.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus1.TabIndex = 215
        Me.CbwStatus1.Text = "-"
        Me.CbwStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus1.valrevexDisableBackColor = False
        Me.CbwStatus1.valrevexDisableText = False
        Me.CbwStatus1.valrevexDpName = "VtCbwStatusL1"
        Me.CbwStatus1.valrevexGrpIndex = CType(2, Short)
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
        'CbwStatus2
        '
        Me.CbwStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus2.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus2.Location = New System.Drawing.Point(80, 37)
        Me.CbwStatus2.Name = "CbwStatus2"
        Me.CbwStatus2.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus2.TabIndex = 218
        Me.CbwStatus2.Text = "-"
        Me.CbwStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus2.valrevexDisableBackColor = False
        Me.CbwStatus2.valrevexDisableText = False
        Me.CbwStatus2.valrevexDpName = "VtCbwStatusL2"
        Me.CbwStatus2.valrevexGrpIndex = CType(2, Short)
        '
        'lblWanStatusCol1
        '
        Me.lblWanStatusCol1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanStatusCol1.Location = New System.Drawing.Point(40, 1)
        Me.lblWanStatusCol1.Name = "lblWanStatusCol1"
        Me.lblWanStatusCol1.Size = New System.Drawing.Size(41, 14)
        Me.lblWanStatusCol1.TabIndex = 211
        Me.lblWanStatusCol1.Text = "WAN"
        Me.lblWanStatusCol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WanStatus1
        '
        Me.WanStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus1.ForeColor = System.Drawing.Color.Black
        Me.WanStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus1.Location = New System.Drawing.Point(40, 17)
        Me.WanStatus1.Name = "WanStatus1"
        Me.WanStatus1.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus1.TabIndex = 214
        Me.WanStatus1.Text = "-"
        Me.WanStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus1.valrevexDisableBackColor = False
        Me.WanStatus1.valrevexDisableText = False
        Me.WanStatus1.valrevexDpName = "VtWanStatusL1"
        Me.WanStatus1.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus2
        '
        Me.WanStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus2.ForeColor = System.Drawing.Color.Black
        Me.WanStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus2.Location = New System.Drawing.Point(40, 37)
        Me.WanStatus2.Name = "WanStatus2"
        Me.WanStatus2.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus2.TabIndex = 217
        Me.WanStatus2.Text = "-"
        Me.WanStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus2.valrevexDisableBackColor = False
        Me.WanStatus2.valrevexDisableText = False
        Me.WanStatus2.valrevexDpName = "VtWanStatusL2"
        Me.WanStatus2.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus3
        '
        Me.CbwStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus3.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus3.Location = New System.Drawing.Point(80, 57)
        Me.CbwStatus3.Name = "CbwStatus3"
        Me.CbwStatus3.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus3.TabIndex = 376
        Me.CbwStatus3.Text = "-"
        Me.CbwStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus3.valrevexDisableBackColor = False
        Me.CbwStatus3.valrevexDisableText = False
        Me.CbwStatus3.valrevexDpName = "VtCbwStatusL3"
        Me.CbwStatus3.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus4
        '
        Me.CbwStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus4.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus4.Location = New System.Drawing.Point(80, 77)
        Me.CbwStatus4.Name = "CbwStatus4"
        Me.CbwStatus4.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus4.TabIndex = 378
        Me.CbwStatus4.Text = "-"
        Me.CbwStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus4.valrevexDisableBackColor = False
        Me.CbwStatus4.valrevexDisableText = False
        Me.CbwStatus4.valrevexDpName = "VtCbwStatusL4"
        Me.CbwStatus4.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus3
        '
        Me.WanStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus3.ForeColor = System.Drawing.Color.Black
        Me.WanStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus3.Location = New System.Drawing.Point(40, 57)
        Me.WanStatus3.Name = "WanStatus3"
        Me.WanStatus3.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus3.TabIndex = 375
        Me.WanStatus3.Text = "-"
        Me.WanStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus3.valrevexDisableBackColor = False
        Me.WanStatus3.valrevexDisableText = False
        Me.WanStatus3.valrevexDpName = "VtWanStatusL3"
        Me.WanStatus3.valrevexGrpIndex = CType(2, Short)
        '
        'WanStatus4
        '
        Me.WanStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.WanStatus4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WanStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanStatus4.ForeColor = System.Drawing.Color.Black
        Me.WanStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.WanStatus4.Location = New System.Drawing.Point(40, 77)
        Me.WanStatus4.Name = "WanStatus4"
        Me.WanStatus4.Size = New System.Drawing.Size(41, 21)
        Me.WanStatus4.TabIndex = 377
        Me.WanStatus4.Text = "-"
        Me.WanStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanStatus4.valrevexDisableBackColor = False
        Me.WanStatus4.valrevexDisableText = False
        Me.WanStatus4.valrevexDpName = "VtWanStatusL4"
        Me.WanStatus4.valrevexGrpIndex = CType(2, Short)
        '
        'CbwStatus5
        '
        Me.CbwStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus5.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus5.FormatToType = valrevexLabel.FormatType.None
        Me.CbwStatus5.Location = New System.Drawing.Point(80, 97)
        Me.CbwStatus5.Name = "CbwStatus5"
        Me.CbwStatus5.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus5.TabIndex = 380
        Me.CbwStatus5.Text = "-"
    End Sub
End Class
