Imports ValrevexControls
Imports Valrevex.Controls
Imports Valrevex.Objects

Partial Public Class VM10
	Inherits UnitBaseControl
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart3()
           '
           'vp4UsageIn
           '
           Me.vp4UsageIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp4UsageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp4UsageIn.ForeColor = System.Drawing.Color.Black
           Me.vp4UsageIn.FormatToType = valrevexLabel.FormatType.None
           Me.vp4UsageIn.Location = New System.Drawing.Point(241, 85)
           Me.vp4UsageIn.Name = "vp4UsageIn"
           Me.vp4UsageIn.Size = New System.Drawing.Size(34, 21)
           Me.vp4UsageIn.TabIndex = 555
           Me.vp4UsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp4UsageIn.valrevexDisableBackColor = False
           Me.vp4UsageIn.valrevexDisableText = False
           Me.vp4UsageIn.valrevexDpArrayIndex = 3
           Me.vp4UsageIn.valrevexDpName = "VpUsageIn"
           Me.vp4UsageIn.valrevexGrpIndex = 1
           '
           'vp4Ber
           '
           Me.vp4Ber.BackColor = System.Drawing.SystemColors.Control
           Me.vp4Ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp4Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp4Ber.ForeColor = System.Drawing.Color.Black
           Me.vp4Ber.FormatToType = valrevexLabel.FormatType.None
           Me.vp4Ber.Location = New System.Drawing.Point(143, 85)
           Me.vp4Ber.Name = "vp4Ber"
           Me.vp4Ber.Size = New System.Drawing.Size(54, 21)
           Me.vp4Ber.TabIndex = 554
           Me.vp4Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp4Ber.valrevexDisableBackColor = False
           Me.vp4Ber.valrevexDisableText = False
           Me.vp4Ber.valrevexDpArrayIndex = 3
           Me.vp4Ber.valrevexDpName = "VpBer"
           Me.vp4Ber.valrevexGrpIndex = 1
           '
           'vp4Status
           '
           Me.vp4Status.BackColor = System.Drawing.SystemColors.Control
           Me.vp4Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp4Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp4Status.ForeColor = System.Drawing.Color.Black
           Me.vp4Status.FormatToType = valrevexLabel.FormatType.None
           Me.vp4Status.Location = New System.Drawing.Point(86, 85)
           Me.vp4Status.Name = "vp4Status"
           Me.vp4Status.Size = New System.Drawing.Size(57, 21)
           Me.vp4Status.TabIndex = 552
           Me.vp4Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp4Status.valrevexDisableBackColor = False
           Me.vp4Status.valrevexDisableText = False
           Me.vp4Status.valrevexDpName = "Vp4Status"
           Me.vp4Status.valrevexGrpIndex = 1
           '
           'vp4Vna
           '
           Me.vp4Vna.BackColor = System.Drawing.SystemColors.Control
           Me.vp4Vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp4Vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp4Vna.ForeColor = System.Drawing.Color.Black
           Me.vp4Vna.FormatToType = valrevexLabel.FormatType.None
           Me.vp4Vna.Location = New System.Drawing.Point(48, 85)
           Me.vp4Vna.Name = "vp4Vna"
           Me.vp4Vna.Size = New System.Drawing.Size(38, 21)
           Me.vp4Vna.TabIndex = 551
           Me.vp4Vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp4Vna.valrevexDisableBackColor = False
           Me.vp4Vna.valrevexDisableText = False
           Me.vp4Vna.valrevexDpArrayIndex = 3
           Me.vp4Vna.valrevexDpName = "VpVna"
           Me.vp4Vna.valrevexGrpIndex = 1
           '
           'vp3UsageOut
           '
           Me.vp3UsageOut.BackColor = System.Drawing.SystemColors.Control
           Me.vp3UsageOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp3UsageOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp3UsageOut.ForeColor = System.Drawing.Color.Black
           Me.vp3UsageOut.FormatToType = valrevexLabel.FormatType.None
           Me.vp3UsageOut.Location = New System.Drawing.Point(275, 64)
           Me.vp3UsageOut.Name = "vp3UsageOut"
           Me.vp3UsageOut.Size = New System.Drawing.Size(34, 21)
           Me.vp3UsageOut.TabIndex = 547
           Me.vp3UsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp3UsageOut.valrevexDisableBackColor = False
           Me.vp3UsageOut.valrevexDisableText = False
           Me.vp3UsageOut.valrevexDpArrayIndex = 2
           Me.vp3UsageOut.valrevexDpName = "VpUsageOut"
           Me.vp3UsageOut.valrevexGrpIndex = 1
           '
           'vp3Cnt
           '
           Me.vp3Cnt.BackColor = System.Drawing.SystemColors.Control
           Me.vp3Cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp3Cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp3Cnt.ForeColor = System.Drawing.Color.Black
           Me.vp3Cnt.FormatToType = valrevexLabel.FormatType.None
           Me.vp3Cnt.Location = New System.Drawing.Point(197, 64)
           Me.vp3Cnt.Name = "vp3Cnt"
           Me.vp3Cnt.Size = New System.Drawing.Size(44, 21)
           Me.vp3Cnt.TabIndex = 546
           Me.vp3Cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp3Cnt.valrevexDisableBackColor = False
           Me.vp3Cnt.valrevexDisableText = False
           Me.vp3Cnt.valrevexDpArrayIndex = 2
           Me.vp3Cnt.valrevexDpName = "VpBerCount"
           Me.vp3Cnt.valrevexGrpIndex = 1
           '
           'vp3UsageIn
           '
           Me.vp3UsageIn.BackColor = System.Drawing.SystemColors.Control
           Me.vp3UsageIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp3UsageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp3UsageIn.ForeColor = System.Drawing.Color.Black
           Me.vp3UsageIn.FormatToType = valrevexLabel.FormatType.None
           Me.vp3UsageIn.Location = New System.Drawing.Point(241, 64)
           Me.vp3UsageIn.Name = "vp3UsageIn"
           Me.vp3UsageIn.Size = New System.Drawing.Size(34, 21)
           Me.vp3UsageIn.TabIndex = 545
           Me.vp3UsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp3UsageIn.valrevexDisableBackColor = False
           Me.vp3UsageIn.valrevexDisableText = False
           Me.vp3UsageIn.valrevexDpArrayIndex = 2
           Me.vp3UsageIn.valrevexDpName = "VpUsageIn"
           Me.vp3UsageIn.valrevexGrpIndex = 1
           '
           'vp3Ber
           '
           Me.vp3Ber.BackColor = System.Drawing.SystemColors.Control
           Me.vp3Ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp3Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp3Ber.ForeColor = System.Drawing.Color.Black
           Me.vp3Ber.FormatToType = valrevexLabel.FormatType.None
           Me.vp3Ber.Location = New System.Drawing.Point(143, 64)
           Me.vp3Ber.Name = "vp3Ber"
           Me.vp3Ber.Size = New System.Drawing.Size(54, 21)
           Me.vp3Ber.TabIndex = 544
           Me.vp3Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp3Ber.valrevexDisableBackColor = False
           Me.vp3Ber.valrevexDisableText = False
           Me.vp3Ber.valrevexDpArrayIndex = 2
           Me.vp3Ber.valrevexDpName = "VpBer"
           Me.vp3Ber.valrevexGrpIndex = 1
           '
           'vp3Status
           '
           Me.vp3Status.BackColor = System.Drawing.SystemColors.Control
           Me.vp3Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp3Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp3Status.ForeColor = System.Drawing.Color.Black
           Me.vp3Status.FormatToType = valrevexLabel.FormatType.None
           Me.vp3Status.Location = New System.Drawing.Point(86, 64)
           Me.vp3Status.Name = "vp3Status"
           Me.vp3Status.Size = New System.Drawing.Size(57, 21)
           Me.vp3Status.TabIndex = 542
           Me.vp3Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp3Status.valrevexDisableBackColor = False
           Me.vp3Status.valrevexDisableText = False
           Me.vp3Status.valrevexDpName = "Vp3Status"
           Me.vp3Status.valrevexGrpIndex = 1
           '
           'vp3Vna
           '
           Me.vp3Vna.BackColor = System.Drawing.SystemColors.Control
           Me.vp3Vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp3Vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp3Vna.ForeColor = System.Drawing.Color.Black
           Me.vp3Vna.FormatToType = valrevexLabel.FormatType.None
           Me.vp3Vna.Location = New System.Drawing.Point(48, 64)
           Me.vp3Vna.Name = "vp3Vna"
           Me.vp3Vna.Size = New System.Drawing.Size(38, 21)
           Me.vp3Vna.TabIndex = 541
           Me.vp3Vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp3Vna.valrevexDisableBackColor = False
           Me.vp3Vna.valrevexDisableText = False
           Me.vp3Vna.valrevexDpArrayIndex = 2
           Me.vp3Vna.valrevexDpName = "VpVna"
           Me.vp3Vna.valrevexGrpIndex = 1
           '
           'vp2UsageOut
           '
           Me.vp2UsageOut.BackColor = System.Drawing.SystemColors.Control
           Me.vp2UsageOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp2UsageOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp2UsageOut.ForeColor = System.Drawing.Color.Black
           Me.vp2UsageOut.FormatToType = valrevexLabel.FormatType.None
           Me.vp2UsageOut.Location = New System.Drawing.Point(275, 43)
           Me.vp2UsageOut.Name = "vp2UsageOut"
           Me.vp2UsageOut.Size = New System.Drawing.Size(34, 21)
           Me.vp2UsageOut.TabIndex = 537
           Me.vp2UsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp2UsageOut.valrevexDisableBackColor = False
           Me.vp2UsageOut.valrevexDisableText = False
           Me.vp2UsageOut.valrevexDpArrayIndex = 1
           Me.vp2UsageOut.valrevexDpName = "VpUsageOut"
           Me.vp2UsageOut.valrevexGrpIndex = 1
           '
           'vp2Cnt
           '
           Me.vp2Cnt.BackColor = System.Drawing.SystemColors.Control
           Me.vp2Cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp2Cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp2Cnt.ForeColor = System.Drawing.Color.Black
           Me.vp2Cnt.FormatToType = valrevexLabel.FormatType.None
           Me.vp2Cnt.Location = New System.Drawing.Point(197, 43)
           Me.vp2Cnt.Name = "vp2Cnt"
           Me.vp2Cnt.Size = New System.Drawing.Size(44, 21)
           Me.vp2Cnt.TabIndex = 536
           Me.vp2Cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp2Cnt.valrevexDisableBackColor = False
           Me.vp2Cnt.valrevexDisableText = False
           Me.vp2Cnt.valrevexDpArrayIndex = 1
           Me.vp2Cnt.valrevexDpName = "VpBerCount"
           Me.vp2Cnt.valrevexGrpIndex = 1
           '
           'vp2UsageIn
           '
           Me.vp2UsageIn.BackColor = System.Drawing.SystemColors.Control
           Me.vp2UsageIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp2UsageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp2UsageIn.ForeColor = System.Drawing.Color.Black
           Me.vp2UsageIn.FormatToType = valrevexLabel.FormatType.None
           Me.vp2UsageIn.Location = New System.Drawing.Point(241, 43)
           Me.vp2UsageIn.Name = "vp2UsageIn"
           Me.vp2UsageIn.Size = New System.Drawing.Size(34, 21)
           Me.vp2UsageIn.TabIndex = 535
           Me.vp2UsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp2UsageIn.valrevexDisableBackColor = False
           Me.vp2UsageIn.valrevexDisableText = False
           Me.vp2UsageIn.valrevexDpArrayIndex = 1
           Me.vp2UsageIn.valrevexDpName = "VpUsageIn"
           Me.vp2UsageIn.valrevexGrpIndex = 1
           '
           'vp2Ber
           '
           Me.vp2Ber.BackColor = System.Drawing.SystemColors.Control
           Me.vp2Ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp2Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp2Ber.ForeColor = System.Drawing.Color.Black
           Me.vp2Ber.FormatToType = valrevexLabel.FormatType.None
           Me.vp2Ber.Location = New System.Drawing.Point(143, 43)
           Me.vp2Ber.Name = "vp2Ber"
           Me.vp2Ber.Size = New System.Drawing.Size(54, 21)
           Me.vp2Ber.TabIndex = 534
           Me.vp2Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp2Ber.valrevexDisableBackColor = False
           Me.vp2Ber.valrevexDisableText = False
           Me.vp2Ber.valrevexDpArrayIndex = 1
           Me.vp2Ber.valrevexDpName = "VpBer"
           Me.vp2Ber.valrevexGrpIndex = 1
           '
           'vp2Status
           '
           Me.vp2Status.BackColor = System.Drawing.SystemColors.Control
           Me.vp2Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp2Status.ForeColor = System.Drawing.Color.Black
           Me.vp2Status.FormatToType = valrevexLabel.FormatType.None
           Me.vp2Status.Location = New System.Drawing.Point(86, 43)
           Me.vp2Status.Name = "vp2Status"
           Me.vp2Status.Size = New System.Drawing.Size(57, 21)
           Me.vp2Status.TabIndex = 532
           Me.vp2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp2Status.valrevexDisableBackColor = False
           Me.vp2Status.valrevexDisableText = False
           Me.vp2Status.valrevexDpName = "Vp2Status"
           Me.vp2Status.valrevexGrpIndex = 1
           '
           'vp2Vna
           '
           Me.vp2Vna.BackColor = System.Drawing.SystemColors.Control
           Me.vp2Vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp2Vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp2Vna.ForeColor = System.Drawing.Color.Black
           Me.vp2Vna.FormatToType = valrevexLabel.FormatType.None
           Me.vp2Vna.Location = New System.Drawing.Point(48, 43)
           Me.vp2Vna.Name = "vp2Vna"
           Me.vp2Vna.Size = New System.Drawing.Size(38, 21)
           Me.vp2Vna.TabIndex = 531
           Me.vp2Vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp2Vna.valrevexDisableBackColor = False
           Me.vp2Vna.valrevexDisableText = False
           Me.vp2Vna.valrevexDpArrayIndex = 1
           Me.vp2Vna.valrevexDpName = "VpVna"
           Me.vp2Vna.valrevexGrpIndex = 1
           '
           'vp1UsageOut
           '
           Me.vp1UsageOut.BackColor = System.Drawing.SystemColors.Control
           Me.vp1UsageOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp1UsageOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp1UsageOut.ForeColor = System.Drawing.Color.Black
           Me.vp1UsageOut.FormatToType = valrevexLabel.FormatType.None
           Me.vp1UsageOut.Location = New System.Drawing.Point(275, 22)
           Me.vp1UsageOut.Name = "vp1UsageOut"
           Me.vp1UsageOut.Size = New System.Drawing.Size(34, 21)
           Me.vp1UsageOut.TabIndex = 527
           Me.vp1UsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp1UsageOut.valrevexDisableBackColor = False
           Me.vp1UsageOut.valrevexDisableText = False
           Me.vp1UsageOut.valrevexDpName = "VpUsageOut"
           Me.vp1UsageOut.valrevexGrpIndex = 1
           '
           'vp1Cnt
           '
           Me.vp1Cnt.BackColor = System.Drawing.SystemColors.Control
           Me.vp1Cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp1Cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp1Cnt.ForeColor = System.Drawing.Color.Black
           Me.vp1Cnt.FormatToType = valrevexLabel.FormatType.None
           Me.vp1Cnt.Location = New System.Drawing.Point(197, 22)
           Me.vp1Cnt.Name = "vp1Cnt"
           Me.vp1Cnt.Size = New System.Drawing.Size(44, 21)
           Me.vp1Cnt.TabIndex = 526
           Me.vp1Cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp1Cnt.valrevexDisableBackColor = False
           Me.vp1Cnt.valrevexDisableText = False
           Me.vp1Cnt.valrevexDpName = "VpBerCount"
           Me.vp1Cnt.valrevexGrpIndex = 1
           '
           'vp1UsageIn
           '
           Me.vp1UsageIn.BackColor = System.Drawing.SystemColors.Control
           Me.vp1UsageIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp1UsageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp1UsageIn.ForeColor = System.Drawing.Color.Black
           Me.vp1UsageIn.FormatToType = valrevexLabel.FormatType.None
           Me.vp1UsageIn.Location = New System.Drawing.Point(241, 22)
           Me.vp1UsageIn.Name = "vp1UsageIn"
           Me.vp1UsageIn.Size = New System.Drawing.Size(34, 21)
           Me.vp1UsageIn.TabIndex = 525
           Me.vp1UsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp1UsageIn.valrevexDisableBackColor = False
           Me.vp1UsageIn.valrevexDisableText = False
           Me.vp1UsageIn.valrevexDpName = "VpUsageIn"
           Me.vp1UsageIn.valrevexGrpIndex = 1
           '
           'vp1Ber
           '
           Me.vp1Ber.BackColor = System.Drawing.SystemColors.Control
           Me.vp1Ber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp1Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp1Ber.ForeColor = System.Drawing.Color.Black
           Me.vp1Ber.FormatToType = valrevexLabel.FormatType.None
           Me.vp1Ber.Location = New System.Drawing.Point(143, 22)
           Me.vp1Ber.Name = "vp1Ber"
           Me.vp1Ber.Size = New System.Drawing.Size(54, 21)
           Me.vp1Ber.TabIndex = 524
           Me.vp1Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp1Ber.valrevexDisableBackColor = False
           Me.vp1Ber.valrevexDisableText = False
           Me.vp1Ber.valrevexDpName = "VpBer"
           Me.vp1Ber.valrevexGrpIndex = 1
           '
           'vp1Status
           '
           Me.vp1Status.BackColor = System.Drawing.SystemColors.Control
           Me.vp1Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp1Status.ForeColor = System.Drawing.Color.Black
           Me.vp1Status.FormatToType = valrevexLabel.FormatType.None
           Me.vp1Status.Location = New System.Drawing.Point(86, 22)
           Me.vp1Status.Name = "vp1Status"
           Me.vp1Status.Size = New System.Drawing.Size(57, 21)
           Me.vp1Status.TabIndex = 522
           Me.vp1Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp1Status.valrevexDisableBackColor = False
           Me.vp1Status.valrevexDisableText = False
           Me.vp1Status.valrevexDpName = "Vp1Status"
           Me.vp1Status.valrevexGrpIndex = 1
           '
           'vp1Vna
           '
           Me.vp1Vna.BackColor = System.Drawing.SystemColors.Control
           Me.vp1Vna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.vp1Vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.vp1Vna.ForeColor = System.Drawing.Color.Black
           Me.vp1Vna.FormatToType = valrevexLabel.FormatType.None
           Me.vp1Vna.Location = New System.Drawing.Point(48, 22)
           Me.vp1Vna.Name = "vp1Vna"
           Me.vp1Vna.Size = New System.Drawing.Size(38, 21)
           Me.vp1Vna.TabIndex = 521
           Me.vp1Vna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.vp1Vna.valrevexDisableBackColor = False
           Me.vp1Vna.valrevexDisableText = False
           Me.vp1Vna.valrevexDpName = "VpVna"
           Me.vp1Vna.valrevexGrpIndex = 1
           '
           'lblvpUsageOut
           '
           Me.lblvpUsageOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblvpUsageOut.Location = New System.Drawing.Point(275, 8)
           Me.lblvpUsageOut.Name = "lblvpUsageOut"
           Me.lblvpUsageOut.Size = New System.Drawing.Size(34, 14)
           Me.lblvpUsageOut.TabIndex = 494
           Me.lblvpUsageOut.Text = "Out"
           Me.lblvpUsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.lblvpUsageOut.valrevexDpName = "VpUsageOut"
           Me.lblvpUsageOut.valrevexGrpIndex = 1
           '
           'lblVpCnt
           '
           Me.lblVpCnt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblVpCnt.Location = New System.Drawing.Point(197, 8)
           Me.lblVpCnt.Name = "lblVpCnt"
           Me.lblVpCnt.Size = New System.Drawing.Size(44, 14)
           Me.lblVpCnt.TabIndex = 493
           Me.lblVpCnt.Text = "CV"
           Me.lblVpCnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.lblVpCnt.valrevexDpName = "VpBerCount"
           Me.lblVpCnt.valrevexGrpIndex = 1
           '
           'lblvpUsageIn
           '
           Me.lblvpUsageIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblvpUsageIn.Location = New System.Drawing.Point(241, 8)
           Me.lblvpUsageIn.Name = "lblvpUsageIn"
           Me.lblvpUsageIn.Size = New System.Drawing.Size(34, 14)
           Me.lblvpUsageIn.TabIndex = 492
           Me.lblvpUsageIn.Text = "In"
           Me.lblvpUsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.lblvpUsageIn.valrevexDpName = "VpUsageIn"
           Me.lblvpUsageIn.valrevexGrpIndex = 1
           '
           'lblVpBer
           '
           Me.lblVpBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblVpBer.Location = New System.Drawing.Point(143, 8)
           Me.lblVpBer.Name = "lblVpBer"
           Me.lblVpBer.Size = New System.Drawing.Size(50, 14)
           Me.lblVpBer.TabIndex = 491
           Me.lblVpBer.Text = "BER"
           Me.lblVpBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.lblVpBer.valrevexDpName = "VpBer"
           Me.lblVpBer.valrevexGrpIndex = 1
           '
           'lblvpStatus
           '
           Me.lblvpStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblvpStatus.Location = New System.Drawing.Point(86, 8)
           Me.lblvpStatus.Name = "lblvpStatus"
           Me.lblvpStatus.Size = New System.Drawing.Size(57, 14)
           Me.lblvpStatus.TabIndex = 488
           Me.lblvpStatus.Text = "Status"
           Me.lblvpStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.lblvpStatus.valrevexDpName = "VpStatus"
           Me.lblvpStatus.valrevexGrpIndex = 1
           '
           'lblVpVna
           '
           Me.lblVpVna.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblVpVna.Location = New System.Drawing.Point(48, 8)
           Me.lblVpVna.Name = "lblVpVna"
           Me.lblVpVna.Size = New System.Drawing.Size(38, 14)
           Me.lblVpVna.TabIndex = 487
           Me.lblVpVna.Text = "VNA"
           Me.lblVpVna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.lblVpVna.valrevexDpName = "VpVna"
           Me.lblVpVna.valrevexGrpIndex = 1
           '
           'UsageInVp1
           '
           Me.UsageInVp1.BackColor = System.Drawing.SystemColors.Control
           Me.UsageInVp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageInVp1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageInVp1.ForeColor = System.Drawing.Color.Black
           Me.UsageInVp1.FormatToType = valrevexLabel.FormatType.None
           Me.UsageInVp1.Location = New System.Drawing.Point(241, 22)
           Me.UsageInVp1.Name = "UsageInVp1"
           Me.UsageInVp1.Size = New System.Drawing.Size(34, 21)
           Me.UsageInVp1.TabIndex = 596
           Me.UsageInVp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageInVp1.valrevexDisableBackColor = False
           Me.UsageInVp1.valrevexDisableText = False
           Me.UsageInVp1.valrevexDpName = "VpUsageInMbs"
           Me.UsageInVp1.valrevexGrpIndex = 1
           Me.UsageInVp1.Visible = False
           '
           'UsageInVp2
           '
           Me.UsageInVp2.BackColor = System.Drawing.SystemColors.Control
           Me.UsageInVp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageInVp2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageInVp2.ForeColor = System.Drawing.Color.Black
           Me.UsageInVp2.FormatToType = valrevexLabel.FormatType.None
           Me.UsageInVp2.Location = New System.Drawing.Point(241, 43)
           Me.UsageInVp2.Name = "UsageInVp2"
           Me.UsageInVp2.Size = New System.Drawing.Size(34, 21)
           Me.UsageInVp2.TabIndex = 597
           Me.UsageInVp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageInVp2.valrevexDisableBackColor = False
           Me.UsageInVp2.valrevexDisableText = False
           Me.UsageInVp2.valrevexDpArrayIndex = 1
           Me.UsageInVp2.valrevexDpName = "VpUsageInMbs"
           Me.UsageInVp2.valrevexGrpIndex = 1
           Me.UsageInVp2.Visible = False
           '
           'UsageInVp3
           '
           Me.UsageInVp3.BackColor = System.Drawing.SystemColors.Control
           Me.UsageInVp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageInVp3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageInVp3.ForeColor = System.Drawing.Color.Black
           Me.UsageInVp3.FormatToType = valrevexLabel.FormatType.None
           Me.UsageInVp3.Location = New System.Drawing.Point(241, 64)
           Me.UsageInVp3.Name = "UsageInVp3"
           Me.UsageInVp3.Size = New System.Drawing.Size(34, 21)
           Me.UsageInVp3.TabIndex = 598
           Me.UsageInVp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageInVp3.valrevexDisableBackColor = False
           Me.UsageInVp3.valrevexDisableText = False
           Me.UsageInVp3.valrevexDpArrayIndex = 2
           Me.UsageInVp3.valrevexDpName = "VpUsageInMbs"
           Me.UsageInVp3.valrevexGrpIndex = 1
           Me.UsageInVp3.Visible = False
           '
           'UsageInVp4
           '
           Me.UsageInVp4.BackColor = System.Drawing.SystemColors.Control
           Me.UsageInVp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageInVp4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageInVp4.ForeColor = System.Drawing.Color.Black
           Me.UsageInVp4.FormatToType = valrevexLabel.FormatType.None
           Me.UsageInVp4.Location = New System.Drawing.Point(241, 85)
           Me.UsageInVp4.Name = "UsageInVp4"
           Me.UsageInVp4.Size = New System.Drawing.Size(34, 21)
           Me.UsageInVp4.TabIndex = 599
           Me.UsageInVp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageInVp4.valrevexDisableBackColor = False
           Me.UsageInVp4.valrevexDisableText = False
           Me.UsageInVp4.valrevexDpArrayIndex = 3
           Me.UsageInVp4.valrevexDpName = "VpUsageInMbs"
           Me.UsageInVp4.valrevexGrpIndex = 1
           Me.UsageInVp4.Visible = False
           '
           'UsageOutVp1
           '
           Me.UsageOutVp1.BackColor = System.Drawing.SystemColors.Control
           Me.UsageOutVp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageOutVp1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageOutVp1.ForeColor = System.Drawing.Color.Black
           Me.UsageOutVp1.FormatToType = valrevexLabel.FormatType.None
           Me.UsageOutVp1.Location = New System.Drawing.Point(275, 22)
           Me.UsageOutVp1.Name = "UsageOutVp1"
           Me.UsageOutVp1.Size = New System.Drawing.Size(34, 21)
           Me.UsageOutVp1.TabIndex = 600
           Me.UsageOutVp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageOutVp1.valrevexDisableBackColor = False
           Me.UsageOutVp1.valrevexDisableText = False
           Me.UsageOutVp1.valrevexDpName = "VpUsageOutMbs"
           Me.UsageOutVp1.valrevexGrpIndex = 1
           Me.UsageOutVp1.Visible = False
           '
           'UsageOutVp2
           '
           Me.UsageOutVp2.BackColor = System.Drawing.SystemColors.Control
           Me.UsageOutVp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageOutVp2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageOutVp2.ForeColor = System.Drawing.Color.Black
           Me.UsageOutVp2.FormatToType = valrevexLabel.FormatType.None
           Me.UsageOutVp2.Location = New System.Drawing.Point(275, 43)
           Me.UsageOutVp2.Name = "UsageOutVp2"
           Me.UsageOutVp2.Size = New System.Drawing.Size(34, 21)
           Me.UsageOutVp2.TabIndex = 601
           Me.UsageOutVp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageOutVp2.valrevexDisableBackColor = False
           Me.UsageOutVp2.valrevexDisableText = False
           Me.UsageOutVp2.valrevexDpArrayIndex = 1
           Me.UsageOutVp2.valrevexDpName = "VpUsageOutMbs"
           Me.UsageOutVp2.valrevexGrpIndex = 1
           Me.UsageOutVp2.Visible = False
           '
           'UsageOutVp3
           '
           Me.UsageOutVp3.BackColor = System.Drawing.SystemColors.Control
           Me.UsageOutVp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageOutVp3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageOutVp3.ForeColor = System.Drawing.Color.Black
           Me.UsageOutVp3.FormatToType = valrevexLabel.FormatType.None
           Me.UsageOutVp3.Location = New System.Drawing.Point(275, 64)
           Me.UsageOutVp3.Name = "UsageOutVp3"
           Me.UsageOutVp3.Size = New System.Drawing.Size(34, 21)
           Me.UsageOutVp3.TabIndex = 602
           Me.UsageOutVp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageOutVp3.valrevexDisableBackColor = False
           Me.UsageOutVp3.valrevexDisableText = False
           Me.UsageOutVp3.valrevexDpArrayIndex = 2
           Me.UsageOutVp3.valrevexDpName = "VpUsageOutMbs"
           Me.UsageOutVp3.valrevexGrpIndex = 1
           Me.UsageOutVp3.Visible = False
           '
           'UsageOutVp4
           '
           Me.UsageOutVp4.BackColor = System.Drawing.SystemColors.Control
           Me.UsageOutVp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
           Me.UsageOutVp4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.UsageOutVp4.ForeColor = System.Drawing.Color.Black
           Me.UsageOutVp4.FormatToType = valrevexLabel.FormatType.None
           Me.UsageOutVp4.Location = New System.Drawing.Point(275, 85)
           Me.UsageOutVp4.Name = "UsageOutVp4"
           Me.UsageOutVp4.Size = New System.Drawing.Size(34, 21)
           Me.UsageOutVp4.TabIndex = 603
           Me.UsageOutVp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           Me.UsageOutVp4.valrevexDisableBackColor = False
           Me.UsageOutVp4.valrevexDisableText = False
           Me.UsageOutVp4.valrevexDpArrayIndex = 3
           Me.UsageOutVp4.valrevexDpName = "VpUsageOutMbs"
           Me.UsageOutVp4.valrevexGrpIndex = 1
           Me.UsageOutVp4.Visible = False
           '
           'grbsetup
           '
           Me.grbsetup.Controls.Add(Me.Sync)
           Me.grbsetup.Controls.Add(Me.lblSync)
           Me.grbsetup.Controls.Add(Me.Vna)
           Me.grbsetup.Controls.Add(Me.BerThresh)
           Me.grbsetup.Controls.Add(Me.lblBerThresh)
           Me.grbsetup.Controls.Add(Me.lblVna)
           Me.grbsetup.Controls.Add(Me.VmType)
           Me.grbsetup.Controls.Add(Me.lblVmType)
           Me.grbsetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
           Me.grbsetup.Location = New System.Drawing.Point(2, 227)
           Me.grbsetup.Name = "grbsetup"
           Me.grbsetup.Size = New System.Drawing.Size(236, 102)
           Me.grbsetup.TabIndex = 82
           Me.grbsetup.TabStop = False
           Me.grbsetup.Text = "Setup"
           '
           'Sync
           '
           Me.Sync.BackColor = System.Drawing.SystemColors.Window
           Me.Sync.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
           Me.Sync.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Sync.ForeColor = System.Drawing.Color.Black
           Me.Sync.FormatToType = valrevexComboBox.FormatType.None
           Me.Sync.ItemHeight = 13
           Me.Sync.Location = New System.Drawing.Point(144, 54)
           Me.Sync.MaxDropDownItems = 15
           Me.Sync.Name = "Sync"
           Me.Sync.Size = New System.Drawing.Size(84, 21)
           Me.Sync.TabIndex = 599
           Me.Sync.valrevexDisableText = False
           Me.Sync.valrevexDpAdditionalValue = "-"
           Me.Sync.valrevexDpMax = 15
           Me.Sync.valrevexDpMin = 1
           Me.Sync.valrevexDpName = "SyncMode"
           Me.Sync.valrevexGrpIndex = 1
           '
           'lblSync
           '
           Me.lblSync.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblSync.Location = New System.Drawing.Point(6, 54)
           Me.lblSync.Name = "lblSync"
           Me.lblSync.Size = New System.Drawing.Size(130, 21)
           Me.lblSync.TabIndex = 598
           Me.lblSync.Text = "Sync Mode"
           Me.lblSync.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           Me.lblSync.valrevexDpName = "SyncMode"
           Me.lblSync.valrevexGrpIndex = 1
           '
           'Vna
           '
           Me.Vna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.Vna.Location = New System.Drawing.Point(144, 12)
           Me.Vna.Name = "Vna"
           Me.Vna.Size = New System.Drawing.Size(84, 21)
           Me.Vna.TabIndex = 582
           Me.Vna.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           Me.Vna.valrevexDpName = "myVNA"
           Me.Vna.valrevexGrpIndex = 1
           '
           'BerThresh
           '
           Me.BerThresh.BackColor = System.Drawing.SystemColors.Window
           Me.BerThresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
           Me.BerThresh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.BerThresh.ForeColor = System.Drawing.Color.Black
           Me.BerThresh.FormatToType = valrevexComboBox.FormatType.None
           Me.BerThresh.ItemHeight = 13
           Me.BerThresh.Location = New System.Drawing.Point(144, 75)
           Me.BerThresh.MaxDropDownItems = 15
           Me.BerThresh.Name = "BerThresh"
           Me.BerThresh.Size = New System.Drawing.Size(84, 21)
           Me.BerThresh.TabIndex = 579
           Me.BerThresh.valrevexDisableText = False
           Me.BerThresh.valrevexDpAdditionalValue = "-"
           Me.BerThresh.valrevexDpMax = 15
           Me.BerThresh.valrevexDpMin = 1
           Me.BerThresh.valrevexDpName = "Bip2Threshold"
           Me.BerThresh.valrevexGrpIndex = 1
           '
           'lblBerThresh
           '
           Me.lblBerThresh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblBerThresh.Location = New System.Drawing.Point(6, 75)
           Me.lblBerThresh.Name = "lblBerThresh"
           Me.lblBerThresh.Size = New System.Drawing.Size(130, 21)
           Me.lblBerThresh.TabIndex = 578
           Me.lblBerThresh.Text = "BER Alarm @"
           Me.lblBerThresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           Me.lblBerThresh.valrevexDpName = "Bip2Threshold"
           Me.lblBerThresh.valrevexGrpIndex = 1
           '
           'lblVna
           '
           Me.lblVna.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblVna.Location = New System.Drawing.Point(6, 12)
           Me.lblVna.Name = "lblVna"
           Me.lblVna.Size = New System.Drawing.Size(130, 21)
           Me.lblVna.TabIndex = 577
           Me.lblVna.Text = "VNA#"
           Me.lblVna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           Me.lblVna.valrevexDpName = "myVNA"
           Me.lblVna.valrevexGrpIndex = 1
           '
           'VmType
           '
           Me.VmType.BackColor = System.Drawing.SystemColors.Window
           Me.VmType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
           Me.VmType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.VmType.ForeColor = System.Drawing.Color.Black
           Me.VmType.FormatToType = valrevexComboBox.FormatType.None
           Me.VmType.ItemHeight = 13
           Me.VmType.Location = New System.Drawing.Point(144, 33)
           Me.VmType.MaxDropDownItems = 15
           Me.VmType.Name = "VmType"
           Me.VmType.Size = New System.Drawing.Size(84, 21)
           Me.VmType.TabIndex = 574
           Me.VmType.valrevexDisableText = False
           Me.VmType.valrevexDpAdditionalValue = "-"
           Me.VmType.valrevexDpMax = 15
           Me.VmType.valrevexDpMin = 1
           Me.VmType.valrevexDpName = "Vm10Type"
           Me.VmType.valrevexGrpIndex = 1
           '
           'lblVmType
           '
           Me.lblVmType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.lblVmType.Location = New System.Drawing.Point(6, 33)
           Me.lblVmType.Name = "lblVmType"
           Me.lblVmType.Size = New System.Drawing.Size(130, 21)
           Me.lblVmType.TabIndex = 402
           Me.lblVmType.Text = "Unit Type"
           Me.lblVmType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
           Me.lblVmType.valrevexDpName = "Vm10Type"
           Me.lblVmType.valrevexGrpIndex = 1
           '
           'TabJvtStatus
           '
           Me.TabJvtStatus.Controls.Add(Me.grbJvt)
           Me.TabJvtStatus.Location = New System.Drawing.Point(4, 23)
           Me.TabJvtStatus.Name = "TabJvtStatus"
           Me.TabJvtStatus.Size = New System.Drawing.Size(492, 369)
           Me.TabJvtStatus.TabIndex = 4
           Me.TabJvtStatus.Text = "VT Status"
           Me.TabJvtStatus.ToolTipText = "VT Status Information"
           '
           'grbJvt
           '
           Me.grbJvt.Controls.Add(Me.Slot3)
           Me.grbJvt.Controls.Add(Me.Slot4)
           Me.grbJvt.Controls.Add(Me.Slot5)
           Me.grbJvt.Controls.Add(Me.Slot6)
           Me.grbJvt.Controls.Add(Me.Slot7)
           Me.grbJvt.Controls.Add(Me.Slot2)
           Me.grbJvt.Controls.Add(Me.Slot1)
           Me.grbJvt.Controls.Add(Me.lblSep4)
           Me.grbJvt.Controls.Add(Me.lblSep5)
           Me.grbJvt.Controls.Add(Me.lblSep3)
           Me.grbJvt.Controls.Add(Me.lblSep2)
           Me.grbJvt.Controls.Add(Me.lblSep1)
           Me.grbJvt.Controls.Add(Me.Label4)
           Me.grbJvt.Controls.Add(Me.lblJvtSlot)
           Me.grbJvt.Controls.Add(Me.JvtXmtByte7L)
           Me.grbJvt.Controls.Add(Me.JvtXmtByte6L)
           Me.grbJvt.Controls.Add(Me.JvtXmtByte5L)
           Me.grbJvt.Controls.Add(Me.JvtXmtByte4L)
           Me.grbJvt.Controls.Add(Me.JvtXmtByte3L)
           Me.grbJvt.Controls.Add(Me.JvtXmtByte2L)
           Me.grbJvt.Controls.Add(Me.JvtXmtByte1L)
           Me.grbJvt.Controls.Add(Me.JvtFCnt7L)
           Me.grbJvt.Controls.Add(Me.JvtLCnt7L)
           Me.grbJvt.Controls.Add(Me.JvtFBer7L)
           Me.grbJvt.Controls.Add(Me.JvtLBer7L)
           Me.grbJvt.Controls.Add(Me.JvtRcvByte7L)
           Me.grbJvt.Controls.Add(Me.JvtStatus7L)
           Me.grbJvt.Controls.Add(Me.JvtVt7L)
           Me.grbJvt.Controls.Add(Me.JvtFCnt6L)
           Me.grbJvt.Controls.Add(Me.JvtLCnt6L)
           Me.grbJvt.Controls.Add(Me.JvtFBer6L)
           Me.grbJvt.Controls.Add(Me.JvtLBer6L)
           Me.grbJvt.Controls.Add(Me.JvtRcvByte6L)
           Me.grbJvt.Controls.Add(Me.JvtStatus6L)
           Me.grbJvt.Controls.Add(Me.JvtVt6L)
           Me.grbJvt.Controls.Add(Me.JvtFCnt5L)
           Me.grbJvt.Controls.Add(Me.JvtLCnt5L)
           Me.grbJvt.Controls.Add(Me.JvtFBer5L)
           Me.grbJvt.Controls.Add(Me.JvtLBer5L)
           Me.grbJvt.Controls.Add(Me.JvtRcvByte5L)
           Me.grbJvt.Controls.Add(Me.JvtStatus5L)
           Me.grbJvt.Controls.Add(Me.JvtVt5L)
           Me.grbJvt.Controls.Add(Me.JvtFCnt4L)
           Me.grbJvt.Controls.Add(Me.JvtLCnt4L)
           Me.grbJvt.Controls.Add(Me.JvtFBer4L)
           Me.grbJvt.Controls.Add(Me.JvtLBer4L)
           Me.grbJvt.Controls.Add(Me.JvtRcvByte4L)
           Me.grbJvt.Controls.Add(Me.JvtStatus4L)
           Me.grbJvt.Controls.Add(Me.JvtVt4L)
           Me.grbJvt.Controls.Add(Me.JvtFCnt3L)
           Me.grbJvt.Controls.Add(Me.JvtLCnt3L)
           Me.grbJvt.Controls.Add(Me.JvtFBer3L)
           Me.grbJvt.Controls.Add(Me.JvtLBer3L)
           Me.grbJvt.Controls.Add(Me.JvtRcvByte3L)
           Me.grbJvt.Controls.Add(Me.JvtStatus3L)
       End Sub
End Class
