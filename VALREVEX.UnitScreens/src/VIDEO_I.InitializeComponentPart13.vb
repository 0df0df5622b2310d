Partial Public Class VIDEO_I
    Inherits UnitBaseControl
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'EchoVnaSB2
        '
        Me.EchoVnaSB2.Name = "EchoVnaSB2"
        Me.EchoVnaSB2.Size = New System.Drawing.Size(47, 21)
        Me.EchoVnaSB2.TabIndex = 146
        Me.EchoVnaSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSB2.valrevexDisableBackColor = False
        Me.EchoVnaSB2.valrevexDisableText = False
        Me.EchoVnaSB2.valrevexDpArrayIndex = 3
        Me.EchoVnaSB2.valrevexDpName = "EchoVna"
        Me.EchoVnaSB2.valrevexGrpIndex = 4
        '
        'EchoVportSB2
        '
        Me.EchoVportSB2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSB2.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSB2.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVportSB2.Location = New System.Drawing.Point(229, 264)
        Me.EchoVportSB2.Name = "EchoVportSB2"
        Me.EchoVportSB2.Size = New System.Drawing.Size(47, 21)
        Me.EchoVportSB2.TabIndex = 211
        Me.EchoVportSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSB2.valrevexDisableBackColor = False
        Me.EchoVportSB2.valrevexDisableText = False
        Me.EchoVportSB2.valrevexDpArrayIndex = 3
        Me.EchoVportSB2.valrevexDpName = "EchoVport"
        Me.EchoVportSB2.valrevexGrpIndex = 4
        '
        'AgeSB2
        '
        Me.AgeSB2.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSB2.ForeColor = System.Drawing.Color.Black
        Me.AgeSB2.FormatToType = valrevexLabel.FormatType.None
        Me.AgeSB2.Location = New System.Drawing.Point(180, 286)
        Me.AgeSB2.Name = "AgeSB2"
        Me.AgeSB2.Size = New System.Drawing.Size(96, 21)
        Me.AgeSB2.TabIndex = 147
        Me.AgeSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSB2.valrevexDisableBackColor = False
        Me.AgeSB2.valrevexDisableText = False
        Me.AgeSB2.valrevexDpArrayIndex = 3
        Me.AgeSB2.valrevexDpName = "Age"
        Me.AgeSB2.valrevexGrpIndex = 4
        '
        'PeriodSB2
        '
        Me.PeriodSB2.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSB2.ForeColor = System.Drawing.Color.Black
        Me.PeriodSB2.FormatToType = valrevexLabel.FormatType.None
        Me.PeriodSB2.Location = New System.Drawing.Point(180, 308)
        Me.PeriodSB2.Name = "PeriodSB2"
        Me.PeriodSB2.Size = New System.Drawing.Size(96, 21)
        Me.PeriodSB2.TabIndex = 148
        Me.PeriodSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSB2.valrevexDisableBackColor = False
        Me.PeriodSB2.valrevexDisableText = False
        Me.PeriodSB2.valrevexDpArrayIndex = 3
        Me.PeriodSB2.valrevexDpName = "Period"
        Me.PeriodSB2.valrevexGrpIndex = 4
        '
        'EchoVnaSB3
        '
        Me.EchoVnaSB3.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSB3.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSB3.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVnaSB3.Location = New System.Drawing.Point(280, 264)
        Me.EchoVnaSB3.Name = "EchoVnaSB3"
        Me.EchoVnaSB3.Size = New System.Drawing.Size(47, 21)
        Me.EchoVnaSB3.TabIndex = 149
        Me.EchoVnaSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSB3.valrevexDisableBackColor = False
        Me.EchoVnaSB3.valrevexDisableText = False
        Me.EchoVnaSB3.valrevexDpArrayIndex = 4
        Me.EchoVnaSB3.valrevexDpName = "EchoVna"
        Me.EchoVnaSB3.valrevexGrpIndex = 4
        '
        'EchoVportSB3
        '
        Me.EchoVportSB3.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSB3.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSB3.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVportSB3.Location = New System.Drawing.Point(329, 264)
        Me.EchoVportSB3.Name = "EchoVportSB3"
        Me.EchoVportSB3.Size = New System.Drawing.Size(47, 21)
        Me.EchoVportSB3.TabIndex = 212
        Me.EchoVportSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSB3.valrevexDisableBackColor = False
        Me.EchoVportSB3.valrevexDisableText = False
        Me.EchoVportSB3.valrevexDpArrayIndex = 4
        Me.EchoVportSB3.valrevexDpName = "EchoVport"
        Me.EchoVportSB3.valrevexGrpIndex = 4
        '
        'AgeSB3
        '
        Me.AgeSB3.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSB3.ForeColor = System.Drawing.Color.Black
        Me.AgeSB3.FormatToType = valrevexLabel.FormatType.None
        Me.AgeSB3.Location = New System.Drawing.Point(280, 286)
        Me.AgeSB3.Name = "AgeSB3"
        Me.AgeSB3.Size = New System.Drawing.Size(96, 21)
        Me.AgeSB3.TabIndex = 150
        Me.AgeSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSB3.valrevexDisableBackColor = False
        Me.AgeSB3.valrevexDisableText = False
        Me.AgeSB3.valrevexDpArrayIndex = 4
        Me.AgeSB3.valrevexDpName = "Age"
        Me.AgeSB3.valrevexGrpIndex = 4
        '
        'PeriodSB3
        '
        Me.PeriodSB3.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSB3.ForeColor = System.Drawing.Color.Black
        Me.PeriodSB3.FormatToType = valrevexLabel.FormatType.None
        Me.PeriodSB3.Location = New System.Drawing.Point(280, 308)
        Me.PeriodSB3.Name = "PeriodSB3"
        Me.PeriodSB3.Size = New System.Drawing.Size(96, 21)
        Me.PeriodSB3.TabIndex = 151
        Me.PeriodSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSB3.valrevexDisableBackColor = False
        Me.PeriodSB3.valrevexDisableText = False
        Me.PeriodSB3.valrevexDpArrayIndex = 4
        Me.PeriodSB3.valrevexDpName = "Period"
        Me.PeriodSB3.valrevexGrpIndex = 4
        '
        'EchoVnaSB4
        '
        Me.EchoVnaSB4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSB4.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSB4.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVnaSB4.Location = New System.Drawing.Point(380, 264)
        Me.EchoVnaSB4.Name = "EchoVnaSB4"
        Me.EchoVnaSB4.Size = New System.Drawing.Size(47, 21)
        Me.EchoVnaSB4.TabIndex = 152
        Me.EchoVnaSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSB4.valrevexDisableBackColor = False
        Me.EchoVnaSB4.valrevexDisableText = False
        Me.EchoVnaSB4.valrevexDpArrayIndex = 5
        Me.EchoVnaSB4.valrevexDpName = "EchoVna"
        Me.EchoVnaSB4.valrevexGrpIndex = 4
        '
        'EchoVportSB4
        '
        Me.EchoVportSB4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSB4.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSB4.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVportSB4.Location = New System.Drawing.Point(429, 264)
        Me.EchoVportSB4.Name = "EchoVportSB4"
        Me.EchoVportSB4.Size = New System.Drawing.Size(47, 21)
        Me.EchoVportSB4.TabIndex = 213
        Me.EchoVportSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSB4.valrevexDisableBackColor = False
        Me.EchoVportSB4.valrevexDisableText = False
        Me.EchoVportSB4.valrevexDpArrayIndex = 5
        Me.EchoVportSB4.valrevexDpName = "EchoVport"
        Me.EchoVportSB4.valrevexGrpIndex = 4
        '
        'AgeSB4
        '
        Me.AgeSB4.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSB4.ForeColor = System.Drawing.Color.Black
        Me.AgeSB4.FormatToType = valrevexLabel.FormatType.None
        Me.AgeSB4.Location = New System.Drawing.Point(380, 286)
        Me.AgeSB4.Name = "AgeSB4"
        Me.AgeSB4.Size = New System.Drawing.Size(96, 21)
        Me.AgeSB4.TabIndex = 153
        Me.AgeSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSB4.valrevexDisableBackColor = False
        Me.AgeSB4.valrevexDisableText = False
        Me.AgeSB4.valrevexDpArrayIndex = 5
        Me.AgeSB4.valrevexDpName = "Age"
        Me.AgeSB4.valrevexGrpIndex = 4
        '
        'PeriodSB4
        '
        Me.PeriodSB4.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSB4.ForeColor = System.Drawing.Color.Black
        Me.PeriodSB4.FormatToType = valrevexLabel.FormatType.None
        Me.PeriodSB4.Location = New System.Drawing.Point(380, 308)
        Me.PeriodSB4.Name = "PeriodSB4"
        Me.PeriodSB4.Size = New System.Drawing.Size(96, 21)
        Me.PeriodSB4.TabIndex = 154
        Me.PeriodSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSB4.valrevexDisableBackColor = False
        Me.PeriodSB4.valrevexDisableText = False
        Me.PeriodSB4.valrevexDpArrayIndex = 5
        Me.PeriodSB4.valrevexDpName = "Period"
        Me.PeriodSB4.valrevexGrpIndex = 4
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(1, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(478, 2)
        Me.Label9.TabIndex = 270
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(77, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(2, 313)
        Me.Label8.TabIndex = 269
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(1, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(478, 2)
        Me.Label7.TabIndex = 268
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(1, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(478, 2)
        Me.Label6.TabIndex = 267
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(1, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(478, 2)
        Me.Label5.TabIndex = 266
        '
        'lblPeriodSB
        '
        Me.lblPeriodSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSB.Location = New System.Drawing.Point(24, 308)
        Me.lblPeriodSB.Name = "lblPeriodSB"
        Me.lblPeriodSB.Size = New System.Drawing.Size(81, 21)
        Me.lblPeriodSB.TabIndex = 142
        Me.lblPeriodSB.Text = "Period"
        Me.lblPeriodSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodSB.valrevexDpName = "Period"
        Me.lblPeriodSB.valrevexGrpIndex = 4
        '
        'lblAgeSB
        '
        Me.lblAgeSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSB.Location = New System.Drawing.Point(24, 286)
        Me.lblAgeSB.Name = "lblAgeSB"
        Me.lblAgeSB.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSB.TabIndex = 141
        Me.lblAgeSB.Text = "Age"
        Me.lblAgeSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSB.valrevexDpName = "Age"
        Me.lblAgeSB.valrevexGrpIndex = 4
        '
        'lblEchoVnaSB
        '
        Me.lblEchoVnaSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSB.Location = New System.Drawing.Point(7, 264)
        Me.lblEchoVnaSB.Name = "lblEchoVnaSB"
        Me.lblEchoVnaSB.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSB.TabIndex = 140
        Me.lblEchoVnaSB.Text = "Last From"
        Me.lblEchoVnaSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSB.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSB.valrevexGrpIndex = 4
        '
        'lblDataPortsSB4
        '
        Me.lblDataPortsSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB4.Location = New System.Drawing.Point(384, 9)
        Me.lblDataPortsSB4.Name = "lblDataPortsSB4"
        Me.lblDataPortsSB4.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB4.TabIndex = 50
        Me.lblDataPortsSB4.Text = "SB #4"
        Me.lblDataPortsSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataPortsSB3
        '
        Me.lblDataPortsSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB3.Location = New System.Drawing.Point(282, 9)
        Me.lblDataPortsSB3.Name = "lblDataPortsSB3"
        Me.lblDataPortsSB3.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB3.TabIndex = 45
        Me.lblDataPortsSB3.Text = "SB #3"
        Me.lblDataPortsSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataPortsSB2
        '
        Me.lblDataPortsSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB2.Location = New System.Drawing.Point(184, 9)
        Me.lblDataPortsSB2.Name = "lblDataPortsSB2"
        Me.lblDataPortsSB2.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB2.TabIndex = 40
        Me.lblDataPortsSB2.Text = "SB #2"
        Me.lblDataPortsSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataPortsSB1
        '
        Me.lblDataPortsSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsSB1.Location = New System.Drawing.Point(96, 9)
        Me.lblDataPortsSB1.Name = "lblDataPortsSB1"
        Me.lblDataPortsSB1.Size = New System.Drawing.Size(90, 16)
        Me.lblDataPortsSB1.TabIndex = 35
        Me.lblDataPortsSB1.Text = "SB #1"
        Me.lblDataPortsSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeadersEnabledSB
        '
        Me.lblHeadersEnabledSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadersEnabledSB.Location = New System.Drawing.Point(7, 242)
        Me.lblHeadersEnabledSB.Name = "lblHeadersEnabledSB"
        Me.lblHeadersEnabledSB.Size = New System.Drawing.Size(97, 21)
        Me.lblHeadersEnabledSB.TabIndex = 71
        Me.lblHeadersEnabledSB.Text = "+Headers"
        Me.lblHeadersEnabledSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadersEnabledSB.valrevexDpName = "HeadersEnabled"
        Me.lblHeadersEnabledSB.valrevexGrpIndex = 4
        '
        'lblXmtTestSB
        '
        Me.lblXmtTestSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtTestSB.Location = New System.Drawing.Point(7, 220)
        Me.lblXmtTestSB.Name = "lblXmtTestSB"
        Me.lblXmtTestSB.Size = New System.Drawing.Size(97, 21)
        Me.lblXmtTestSB.TabIndex = 70
        Me.lblXmtTestSB.Text = "Xmt Test"
        Me.lblXmtTestSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestSB.valrevexDpName = "XmtTest"
        Me.lblXmtTestSB.valrevexGrpIndex = 4
        '
        'lblHoldTimeSB
        '
        Me.lblHoldTimeSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoldTimeSB.Location = New System.Drawing.Point(7, 185)
        Me.lblHoldTimeSB.Name = "lblHoldTimeSB"
        Me.lblHoldTimeSB.Size = New System.Drawing.Size(97, 21)
        Me.lblHoldTimeSB.TabIndex = 69
        Me.lblHoldTimeSB.Text = "Hold Time"
        Me.lblHoldTimeSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHoldTimeSB.valrevexDpName = "HoldTime"
        Me.lblHoldTimeSB.valrevexGrpIndex = 3
        '
        'lblDataOutSB
        '
        Me.lblDataOutSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataOutSB.Location = New System.Drawing.Point(7, 163)
        Me.lblDataOutSB.Name = "lblDataOutSB"
        Me.lblDataOutSB.Size = New System.Drawing.Size(97, 21)
        Me.lblDataOutSB.TabIndex = 68
        Me.lblDataOutSB.Text = "Data Out"
        Me.lblDataOutSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDataOutSB.valrevexDpName = "DataOut"
        Me.lblDataOutSB.valrevexGrpIndex = 3
        '
        'lblTimeoutSB
        '
        Me.lblTimeoutSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeoutSB.Location = New System.Drawing.Point(7, 141)
        Me.lblTimeoutSB.Name = "lblTimeoutSB"
        Me.lblTimeoutSB.Size = New System.Drawing.Size(97, 21)
        Me.lblTimeoutSB.TabIndex = 67
        Me.lblTimeoutSB.Text = "Time Out"
        Me.lblTimeoutSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimeoutSB.valrevexDpName = "Timeout"
        Me.lblTimeoutSB.valrevexGrpIndex = 3
        '
        'lblParityErrorCountSB
        '
        Me.lblParityErrorCountSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParityErrorCountSB.Location = New System.Drawing.Point(7, 106)
        Me.lblParityErrorCountSB.Name = "lblParityErrorCountSB"
        Me.lblParityErrorCountSB.Size = New System.Drawing.Size(97, 21)
        Me.lblParityErrorCountSB.TabIndex = 66
        Me.lblParityErrorCountSB.Text = "Parity Errors"
        Me.lblParityErrorCountSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParityErrorCountSB.valrevexDpName = "ParityErrorCount"
        Me.lblParityErrorCountSB.valrevexGrpIndex = 3
        '
        'lblBitRateSB
        '
        Me.lblBitRateSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitRateSB.Location = New System.Drawing.Point(7, 62)
        Me.lblBitRateSB.Name = "lblBitRateSB"
        Me.lblBitRateSB.Size = New System.Drawing.Size(97, 21)
        Me.lblBitRateSB.TabIndex = 64
        Me.lblBitRateSB.Text = "Bit Rate"
        Me.lblBitRateSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBitRateSB.valrevexDpName = "BitRate"
        Me.lblBitRateSB.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeDataSB
        '
        Me.lblInterfaceTypeDataSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeDataSB.Location = New System.Drawing.Point(7, 29)
        Me.lblInterfaceTypeDataSB.Name = "lblInterfaceTypeDataSB"
        Me.lblInterfaceTypeDataSB.Size = New System.Drawing.Size(97, 21)
        Me.lblInterfaceTypeDataSB.TabIndex = 61
        Me.lblInterfaceTypeDataSB.Text = "Interface"
        Me.lblInterfaceTypeDataSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeDataSB.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeDataSB.valrevexGrpIndex = 3
        '
        'lblParityStopBitsSB
        '
        Me.lblParityStopBitsSB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParityStopBitsSB.Location = New System.Drawing.Point(38, 84)
        Me.lblParityStopBitsSB.Name = "lblParityStopBitsSB"
        Me.lblParityStopBitsSB.Size = New System.Drawing.Size(49, 22)
        Me.lblParityStopBitsSB.TabIndex = 205
        Me.lblParityStopBitsSB.Text = "/Stop"
        Me.lblParityStopBitsSB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParityStopBitsSB.valrevexDpName = "ParityStopBits"
        Me.lblParityStopBitsSB.valrevexGrpIndex = 3
        '
        'lblParitySB
        '
        Me.lblParitySB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParitySB.Location = New System.Drawing.Point(7, 84)
        Me.lblParitySB.Name = "lblParitySB"
        Me.lblParitySB.Size = New System.Drawing.Size(49, 21)
        Me.lblParitySB.TabIndex = 204
        Me.lblParitySB.Text = "Parity"
        Me.lblParitySB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParitySB.valrevexDpName = "Parity"
        Me.lblParitySB.valrevexGrpIndex = 4
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(377, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(2, 313)
        Me.Label15.TabIndex = 273
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(277, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(2, 313)
        Me.Label14.TabIndex = 272
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(177, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(2, 313)
        Me.Label13.TabIndex = 271
        '
        'tpCioSB
        '
        Me.tpCioSB.Controls.Add(Me.tcCIO)
        Me.tpCioSB.Location = New System.Drawing.Point(4, 4)
        Me.tpCioSB.Name = "tpCioSB"
        Me.tpCioSB.Size = New System.Drawing.Size(488, 357)
        Me.tpCioSB.TabIndex = 5
        Me.tpCioSB.Text = "Contact IO"
        '
        'tcCIO
        '
        Me.tcCIO.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tcCIO.Controls.Add(Me.tpCIOSB3)
        Me.tcCIO.Controls.Add(Me.tpCIOSB2)
        Me.tcCIO.Controls.Add(Me.tpCIOSB1)
        Me.tcCIO.Controls.Add(Me.tpCIOSB4)
        Me.tcCIO.ItemSize = New System.Drawing.Size(24, 19)
        Me.tcCIO.Location = New System.Drawing.Point(12, 9)
        Me.tcCIO.Multiline = True
        Me.tcCIO.Name = "tcCIO"
        Me.tcCIO.SelectedIndex = 0
        Me.tcCIO.Size = New System.Drawing.Size(464, 340)
        Me.tcCIO.TabIndex = 3
        '
        'tpCIOSB1
        '
        Me.tpCIOSB1.Controls.Add(Me.grbDeglitchSetup1)
        Me.tpCIOSB1.Controls.Add(Me.grbInterfaceSB1)
        Me.tpCIOSB1.Controls.Add(Me.grbCctSetup1)
        Me.tpCIOSB1.Controls.Add(Me.grbSBPacketStatus1)
        Me.tpCIOSB1.Location = New System.Drawing.Point(4, 4)
        Me.tpCIOSB1.Name = "tpCIOSB1"
        Me.tpCIOSB1.Size = New System.Drawing.Size(456, 313)
        Me.tpCIOSB1.TabIndex = 0
        Me.tpCIOSB1.Text = "Sub Board 1"
        '
        'grbDeglitchSetup1
        '
        Me.grbDeglitchSetup1.Controls.Add(Me.grbUpdatePeriodSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.XTimeSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.UpdateOnPollSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.UpdateOnNewSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.UpdatePeriodicSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.lblUpdateOnPollSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.lblXTimeSB1)
        Me.grbDeglitchSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeglitchSetup1.Location = New System.Drawing.Point(1, 40)
        Me.grbDeglitchSetup1.Name = "grbDeglitchSetup1"
        Me.grbDeglitchSetup1.Size = New System.Drawing.Size(453, 114)
        Me.grbDeglitchSetup1.TabIndex = 148
        Me.grbDeglitchSetup1.TabStop = False
        Me.grbDeglitchSetup1.Text = "Deglitch Setup"
        Me.grbDeglitchSetup1.Visible = False
        '
        'grbUpdatePeriodSB1
        '
        Me.grbUpdatePeriodSB1.Controls.Add(Me.pUpdatePeriodSB1)
        Me.grbUpdatePeriodSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUpdatePeriodSB1.Location = New System.Drawing.Point(224, 64)
        Me.grbUpdatePeriodSB1.Name = "grbUpdatePeriodSB1"
        Me.grbUpdatePeriodSB1.Size = New System.Drawing.Size(224, 46)
        Me.grbUpdatePeriodSB1.TabIndex = 291
        Me.grbUpdatePeriodSB1.TabStop = False
        Me.grbUpdatePeriodSB1.Visible = False
        '
        'pUpdatePeriodSB1
        '
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb1SB1)
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb2SB1)
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb3SB1)
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb4SB1)
        Me.pUpdatePeriodSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pUpdatePeriodSB1.Location = New System.Drawing.Point(5, 8)
        Me.pUpdatePeriodSB1.Name = "pUpdatePeriodSB1"
        Me.pUpdatePeriodSB1.Size = New System.Drawing.Size(214, 36)
        Me.pUpdatePeriodSB1.TabIndex = 287
        Me.pUpdatePeriodSB1.valrevexDisableBackColor = True
        Me.pUpdatePeriodSB1.valrevexDisableText = False
        Me.pUpdatePeriodSB1.valrevexDpName = "UpdatePeriod"
        Me.pUpdatePeriodSB1.valrevexGrpIndex = 5
        Me.pUpdatePeriodSB1.valrevexShowValueAsLabel = False
        Me.pUpdatePeriodSB1.valrevexUseOwnStatusColor = False
        '
        'rb1SB1
        '
        Me.rb1SB1.CausesValidation = False
        Me.rb1SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb1SB1.HiddenValue = Nothing
        Me.rb1SB1.Location = New System.Drawing.Point(2, 2)
        Me.rb1SB1.Name = "rb1SB1"
        Me.rb1SB1.SetColor = System.Drawing.Color.Empty
        Me.rb1SB1.SetNoCheck = False
        Me.rb1SB1.SetReadOnly = False
        Me.rb1SB1.Size = New System.Drawing.Size(98, 15)
        Me.rb1SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb1SB1.TabIndex = 3
        Me.rb1SB1.Text = "4 ms"
        '
        'rb2SB1
        '
        Me.rb2SB1.CausesValidation = False
        Me.rb2SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb2SB1.HiddenValue = Nothing
        Me.rb2SB1.Location = New System.Drawing.Point(2, 18)
        Me.rb2SB1.Name = "rb2SB1"
        Me.rb2SB1.SetColor = System.Drawing.Color.Empty
        Me.rb2SB1.SetNoCheck = False
        Me.rb2SB1.SetReadOnly = False
        Me.rb2SB1.Size = New System.Drawing.Size(98, 15)
        Me.rb2SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb2SB1.TabIndex = 4
        Me.rb2SB1.Text = "136 ms"
        '
        'rb3SB1
        '
        Me.rb3SB1.CausesValidation = False
        Me.rb3SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb3SB1.HiddenValue = Nothing
        Me.rb3SB1.Location = New System.Drawing.Point(108, 2)
        Me.rb3SB1.Name = "rb3SB1"
        Me.rb3SB1.SetColor = System.Drawing.Color.Empty
        Me.rb3SB1.SetNoCheck = False
        Me.rb3SB1.SetReadOnly = False
        Me.rb3SB1.Size = New System.Drawing.Size(104, 15)
        Me.rb3SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb3SB1.TabIndex = 5
        Me.rb3SB1.Text = "4 sec"
        '
        'rb4SB1
        '
        Me.rb4SB1.CausesValidation = False
        Me.rb4SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb4SB1.HiddenValue = Nothing
        Me.rb4SB1.Location = New System.Drawing.Point(108, 18)
        Me.rb4SB1.Name = "rb4SB1"
        Me.rb4SB1.SetColor = System.Drawing.Color.Empty
        Me.rb4SB1.SetNoCheck = False
        Me.rb4SB1.SetReadOnly = False
        Me.rb4SB1.Size = New System.Drawing.Size(104, 15)
        Me.rb4SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb4SB1.TabIndex = 6
        Me.rb4SB1.Text = "2.3 min"
        '
        'XTimeSB1
        '
        Me.XTimeSB1.BackColor = System.Drawing.SystemColors.Window
        Me.XTimeSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XTimeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XTimeSB1.ForeColor = System.Drawing.Color.Black
        Me.XTimeSB1.FormatToType = valrevexComboBox.FormatType.None
        Me.XTimeSB1.ItemHeight = 13
        Me.XTimeSB1.Location = New System.Drawing.Point(112, 19)
        Me.XTimeSB1.MaxDropDownItems = 15
        Me.XTimeSB1.Name = "XTimeSB1"
        Me.XTimeSB1.Size = New System.Drawing.Size(100, 21)
        Me.XTimeSB1.TabIndex = 233
        Me.XTimeSB1.valrevexDisableText = False
        Me.XTimeSB1.valrevexDpAdditionalValue = Nothing
        Me.XTimeSB1.valrevexDpMax = 0
        Me.XTimeSB1.valrevexDpMin = 0
        Me.XTimeSB1.valrevexDpName = "XTime"
        Me.XTimeSB1.valrevexGrpIndex = 5
        '
        'UpdateOnPollSB1
        '
        Me.UpdateOnPollSB1.BackColor = System.Drawing.SystemColors.Window
        Me.UpdateOnPollSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateOnPollSB1.ForeColor = System.Drawing.Color.Black
        Me.UpdateOnPollSB1.Location = New System.Drawing.Point(112, 45)
        Me.UpdateOnPollSB1.Name = "UpdateOnPollSB1"
        Me.UpdateOnPollSB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnPollSB1.Size = New System.Drawing.Size(96, 21)
        Me.UpdateOnPollSB1.TabIndex = 227
        Me.UpdateOnPollSB1.Text = " When Polled"
        Me.UpdateOnPollSB1.valrevexDisableBackColor = False
        Me.UpdateOnPollSB1.valrevexDisableText = False
        Me.UpdateOnPollSB1.valrevexDpName = "UpdateOnPoll"
        Me.UpdateOnPollSB1.valrevexGrpIndex = 5
        '
        'UpdateOnNewSB1
        '
        Me.UpdateOnNewSB1.BackColor = System.Drawing.SystemColors.Window
        Me.UpdateOnNewSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateOnNewSB1.ForeColor = System.Drawing.Color.Black
        Me.UpdateOnNewSB1.Location = New System.Drawing.Point(112, 70)
        Me.UpdateOnNewSB1.Name = "UpdateOnNewSB1"
        Me.UpdateOnNewSB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnNewSB1.Size = New System.Drawing.Size(80, 21)
        Me.UpdateOnNewSB1.TabIndex = 229
        Me.UpdateOnNewSB1.Text = " On New"
        Me.UpdateOnNewSB1.valrevexDisableBackColor = False
        Me.UpdateOnNewSB1.valrevexDisableText = False
        Me.UpdateOnNewSB1.valrevexDpName = "UpdateOnNew"
        Me.UpdateOnNewSB1.valrevexGrpIndex = 5
        '
        'UpdatePeriodicSB1
        '
        Me.UpdatePeriodicSB1.BackColor = System.Drawing.SystemColors.Window
        Me.UpdatePeriodicSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdatePeriodicSB1.ForeColor = System.Drawing.Color.Black
        Me.UpdatePeriodicSB1.Location = New System.Drawing.Point(224, 45)
        Me.UpdatePeriodicSB1.Name = "UpdatePeriodicSB1"
        Me.UpdatePeriodicSB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdatePeriodicSB1.Size = New System.Drawing.Size(96, 21)
        Me.UpdatePeriodicSB1.TabIndex = 230
        Me.UpdatePeriodicSB1.Text = " Periodically"
        Me.UpdatePeriodicSB1.valrevexDisableBackColor = False
        Me.UpdatePeriodicSB1.valrevexDisableText = False
        Me.UpdatePeriodicSB1.valrevexDpName = "UpdatePeriodic"
        Me.UpdatePeriodicSB1.valrevexGrpIndex = 5
        '
        'lblUpdateOnPollSB1
        '
        Me.lblUpdateOnPollSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateOnPollSB1.Location = New System.Drawing.Point(7, 44)
        Me.lblUpdateOnPollSB1.Name = "lblUpdateOnPollSB1"
        Me.lblUpdateOnPollSB1.Size = New System.Drawing.Size(121, 21)
        Me.lblUpdateOnPollSB1.TabIndex = 218
        Me.lblUpdateOnPollSB1.Text = "Updates"
        Me.lblUpdateOnPollSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUpdateOnPollSB1.valrevexDpName = "UpdateOnPoll"
        Me.lblUpdateOnPollSB1.valrevexGrpIndex = 5
        '
        'lblXTimeSB1
        '
        Me.lblXTimeSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTimeSB1.Location = New System.Drawing.Point(7, 19)
        Me.lblXTimeSB1.Name = "lblXTimeSB1"
        Me.lblXTimeSB1.Size = New System.Drawing.Size(121, 21)
        Me.lblXTimeSB1.TabIndex = 232
        Me.lblXTimeSB1.Text = "Deglitch Time"
        Me.lblXTimeSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTimeSB1.valrevexDpName = "XTime"
        Me.lblXTimeSB1.valrevexGrpIndex = 5
        '
        'grbInterfaceSB1
        '
        Me.grbInterfaceSB1.Controls.Add(Me.InterfaceTypeCIOSB1)
        Me.grbInterfaceSB1.Controls.Add(Me.lblInterfaceTypeCIOSB1)
        Me.grbInterfaceSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInterfaceSB1.Location = New System.Drawing.Point(1, 0)
        Me.grbInterfaceSB1.Name = "grbInterfaceSB1"
        Me.grbInterfaceSB1.Size = New System.Drawing.Size(453, 38)
        Me.grbInterfaceSB1.TabIndex = 287
        Me.grbInterfaceSB1.TabStop = False
        '
        'InterfaceTypeCIOSB1
        '
        Me.InterfaceTypeCIOSB1.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeCIOSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeCIOSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeCIOSB1.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeCIOSB1.FormatToType = valrevexLabel.FormatType.None
        Me.InterfaceTypeCIOSB1.Location = New System.Drawing.Point(224, 11)
        Me.InterfaceTypeCIOSB1.Name = "InterfaceTypeCIOSB1"
        Me.InterfaceTypeCIOSB1.Size = New System.Drawing.Size(100, 21)
        Me.InterfaceTypeCIOSB1.TabIndex = 237
        Me.InterfaceTypeCIOSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeCIOSB1.valrevexDisableBackColor = False
        Me.InterfaceTypeCIOSB1.valrevexDisableText = False
        Me.InterfaceTypeCIOSB1.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeCIOSB1.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeCIOSB1
        '
        Me.lblInterfaceTypeCIOSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeCIOSB1.Location = New System.Drawing.Point(112, 11)
        Me.lblInterfaceTypeCIOSB1.Name = "lblInterfaceTypeCIOSB1"
        Me.lblInterfaceTypeCIOSB1.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeCIOSB1.TabIndex = 236
        Me.lblInterfaceTypeCIOSB1.Text = "Interface"
        Me.lblInterfaceTypeCIOSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeCIOSB1.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeCIOSB1.valrevexGrpIndex = 4
        '
        'grbCctSetup1
        '
        Me.grbCctSetup1.Controls.Add(Me.CurrentInput1)
        Me.grbCctSetup1.Controls.Add(Me.CurrentInput2)
        Me.grbCctSetup1.Controls.Add(Me.CurrentInput3)
        Me.grbCctSetup1.Controls.Add(Me.CurrentInput4)
        Me.grbCctSetup1.Controls.Add(Me.CurrentOutput1)
        Me.grbCctSetup1.Controls.Add(Me.CurrentOutput2)
        Me.grbCctSetup1.Controls.Add(Me.CurrentOutput3)
        Me.grbCctSetup1.Controls.Add(Me.CurrentOutput4)
        Me.grbCctSetup1.Controls.Add(Me.AlarmCct1)
        Me.grbCctSetup1.Controls.Add(Me.AlarmCct2)
        Me.grbCctSetup1.Controls.Add(Me.AlarmCct3)
        Me.grbCctSetup1.Controls.Add(Me.AlarmCct4)
        Me.grbCctSetup1.Controls.Add(Me.ForceInCct1SB1)
        Me.grbCctSetup1.Controls.Add(Me.ForceInCct2SB1)
        Me.grbCctSetup1.Controls.Add(Me.ForceInCct4SB1)
        Me.grbCctSetup1.Controls.Add(Me.ForceOutCct1SB1)
        Me.grbCctSetup1.Controls.Add(Me.ForceOutCct2SB1)
        Me.grbCctSetup1.Controls.Add(Me.ForceOutCct4SB1)
        Me.grbCctSetup1.Controls.Add(Me.LOSState1SB1)
        Me.grbCctSetup1.Controls.Add(Me.LOSState2SB1)
        Me.grbCctSetup1.Controls.Add(Me.LOSState3SB1)
        Me.grbCctSetup1.Controls.Add(Me.LOSState4SB1)
        Me.grbCctSetup1.Controls.Add(Me.lblLOSStateSB1)
        Me.grbCctSetup1.Controls.Add(Me.lblCct4)
        Me.grbCctSetup1.Controls.Add(Me.lblCct3)
        Me.grbCctSetup1.Controls.Add(Me.lblCct2)
        Me.grbCctSetup1.Controls.Add(Me.lblCctSB1)
        Me.grbCctSetup1.Controls.Add(Me.lblCct1)
        Me.grbCctSetup1.Controls.Add(Me.lblAlarm1)
        Me.grbCctSetup1.Controls.Add(Me.lblCurrentOutput1)
        Me.grbCctSetup1.Controls.Add(Me.lblCurrentInput1)
        Me.grbCctSetup1.Controls.Add(Me.lblForce1)
        Me.grbCctSetup1.Controls.Add(Me.ForceInCct3SB1)
        Me.grbCctSetup1.Controls.Add(Me.ForceOutCct3SB1)
        Me.grbCctSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCctSetup1.Location = New System.Drawing.Point(1, 158)
        Me.grbCctSetup1.Name = "grbCctSetup1"
        Me.grbCctSetup1.Size = New System.Drawing.Size(453, 148)
        Me.grbCctSetup1.TabIndex = 149
        Me.grbCctSetup1.TabStop = False
        Me.grbCctSetup1.Text = " Contact Circuits"
        Me.grbCctSetup1.Visible = False
        '
        'CurrentInput1
        '
        Me.CurrentInput1.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput1.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput1.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentInput1.Location = New System.Drawing.Point(96, 32)
        Me.CurrentInput1.Name = "CurrentInput1"
        Me.CurrentInput1.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput1.TabIndex = 82
        Me.CurrentInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput1.valrevexDisableBackColor = False
        Me.CurrentInput1.valrevexDisableText = False
        Me.CurrentInput1.valrevexDpName = "CurrentInput"
        Me.CurrentInput1.valrevexGrpIndex = 5
        '
        'CurrentInput2
        '
        Me.CurrentInput2.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput2.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput2.FormatToType = valrevexLabel.FormatType.None
    End Sub
End Class
