Imports VALREVEX.Units
Partial Public Class Vid4
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()

        grbSBPacketStatus1.Controls.Add(AgeSBCio1)
        grbSBPacketStatus1.Controls.Add(EchoVportSBCio1)
        grbSBPacketStatus1.Controls.Add(EchoVnaSBCio1)
        grbSBPacketStatus1.Controls.Add(PeriodSBCio1)
        grbSBPacketStatus1.Controls.Add(lblLosDelaySB1)
        grbSBPacketStatus1.Controls.Add(lblPeriodSBCio1)
        grbSBPacketStatus1.Controls.Add(lblEchoVnaSBCio1)
        grbSBPacketStatus1.Controls.Add(lblAgeSBCio1)

        grbSBPacketStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbSBPacketStatus1.Location = New System.Drawing.Point(1, 52)
        grbSBPacketStatus1.Name = "grbSBPacketStatus1"
        grbSBPacketStatus1.Size = New System.Drawing.Size(453, 91)
        grbSBPacketStatus1.TabIndex = 286
        grbSBPacketStatus1.TabStop = False
        grbSBPacketStatus1.Text = "Packet Status"
        grbSBPacketStatus1.Visible = False
        '
        'LosDelaySB1
        '
        LosDelaySB1.BackColor = System.Drawing.SystemColors.Window
        LosDelaySB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        LosDelaySB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LosDelaySB1.ForeColor = System.Drawing.Color.Black
        LosDelaySB1.FormatToType = valrevexComboBox.FormatType.None
        LosDelaySB1.ItemHeight = 13
        LosDelaySB1.Location = New System.Drawing.Point(328, 40)
        LosDelaySB1.MaxDropDownItems = 30
        LosDelaySB1.Name = "LosDelaySB1"
        LosDelaySB1.Size = New System.Drawing.Size(100, 21)
        LosDelaySB1.TabIndex = 288
        LosDelaySB1.ValuesToDiscard = Nothing
        LosDelaySB1.ValuesToKeep = Nothing
        LosDelaySB1.valrevexDisableText = False
        LosDelaySB1.valrevexDpAdditionalValue = Nothing
        LosDelaySB1.valrevexDpMax = 0
        LosDelaySB1.valrevexDpMin = 0
        LosDelaySB1.valrevexDpName = "LosDelay"
        LosDelaySB1.valrevexGrpIndex = 5
        '
        'LOSAlertSB1
        '
        LOSAlertSB1.BackColor = System.Drawing.SystemColors.Control
        LOSAlertSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LOSAlertSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOSAlertSB1.ForeColor = System.Drawing.Color.Black
        LOSAlertSB1.FormatToType = valrevexLabel.FormatType.None
        LOSAlertSB1.Location = New System.Drawing.Point(328, 16)
        LOSAlertSB1.Name = "LOSAlertSB1"
        LOSAlertSB1.Size = New System.Drawing.Size(100, 21)
        LOSAlertSB1.TabIndex = 287
        LOSAlertSB1.Text = "-"
        LOSAlertSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LOSAlertSB1.valrevexDisableBackColor = False
        LOSAlertSB1.valrevexDisableText = False
        LOSAlertSB1.valrevexDpName = "LOSAlert"
        LOSAlertSB1.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB1
        '
        lblLOSAlertSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLOSAlertSB1.Location = New System.Drawing.Point(248, 16)
        lblLOSAlertSB1.Name = "lblLOSAlertSB1"
        lblLOSAlertSB1.Size = New System.Drawing.Size(88, 21)
        lblLOSAlertSB1.TabIndex = 286
        lblLOSAlertSB1.Text = "LOS Status"
        lblLOSAlertSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLOSAlertSB1.valrevexDpName = "LOSAlert"
        lblLOSAlertSB1.valrevexGrpIndex = 5
        '
        'AgeSBCio1
        '
        AgeSBCio1.BackColor = System.Drawing.SystemColors.Control
        AgeSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        AgeSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AgeSBCio1.ForeColor = System.Drawing.Color.Black
        AgeSBCio1.FormatToType = valrevexLabel.FormatType.None
        AgeSBCio1.Location = New System.Drawing.Point(96, 39)
        AgeSBCio1.Name = "AgeSBCio1"
        AgeSBCio1.Size = New System.Drawing.Size(100, 21)
        AgeSBCio1.TabIndex = 285
        AgeSBCio1.Text = "-"
        AgeSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AgeSBCio1.valrevexDisableBackColor = False
        AgeSBCio1.valrevexDisableText = False
        AgeSBCio1.valrevexDpArrayIndex = 2
        AgeSBCio1.valrevexDpName = "Age"
        AgeSBCio1.valrevexGrpIndex = 4
        '
        'EchoVportSBCio1
        '
        EchoVportSBCio1.BackColor = System.Drawing.SystemColors.Control
        EchoVportSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVportSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVportSBCio1.ForeColor = System.Drawing.Color.Black
        EchoVportSBCio1.FormatToType = valrevexLabel.FormatType.None
        EchoVportSBCio1.Location = New System.Drawing.Point(148, 16)
        EchoVportSBCio1.Name = "EchoVportSBCio1"
        EchoVportSBCio1.Size = New System.Drawing.Size(48, 21)
        EchoVportSBCio1.TabIndex = 283
        EchoVportSBCio1.Text = "-"
        EchoVportSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVportSBCio1.valrevexDisableBackColor = False
        EchoVportSBCio1.valrevexDisableText = False
        EchoVportSBCio1.valrevexDpArrayIndex = 2
        EchoVportSBCio1.valrevexDpName = "EchoVport"
        EchoVportSBCio1.valrevexGrpIndex = 4
        '
        'EchoVnaSBCio1
        '
        EchoVnaSBCio1.BackColor = System.Drawing.SystemColors.Control
        EchoVnaSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVnaSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVnaSBCio1.ForeColor = System.Drawing.Color.Black
        EchoVnaSBCio1.FormatToType = valrevexLabel.FormatType.None
        EchoVnaSBCio1.Location = New System.Drawing.Point(96, 16)
        EchoVnaSBCio1.Name = "EchoVnaSBCio1"
        EchoVnaSBCio1.Size = New System.Drawing.Size(48, 21)
        EchoVnaSBCio1.TabIndex = 282
        EchoVnaSBCio1.Text = "-"
        EchoVnaSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVnaSBCio1.valrevexDisableBackColor = False
        EchoVnaSBCio1.valrevexDisableText = False
        EchoVnaSBCio1.valrevexDpArrayIndex = 2
        EchoVnaSBCio1.valrevexDpName = "EchoVna"
        EchoVnaSBCio1.valrevexGrpIndex = 4
        '
        'PeriodSBCio1
        '
        PeriodSBCio1.BackColor = System.Drawing.SystemColors.Control
        PeriodSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PeriodSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PeriodSBCio1.ForeColor = System.Drawing.Color.Black
        PeriodSBCio1.FormatToType = valrevexLabel.FormatType.None
        PeriodSBCio1.Location = New System.Drawing.Point(96, 62)
        PeriodSBCio1.Name = "PeriodSBCio1"
        PeriodSBCio1.Size = New System.Drawing.Size(100, 21)
        PeriodSBCio1.TabIndex = 213
        PeriodSBCio1.Text = "-"
        PeriodSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PeriodSBCio1.valrevexDisableBackColor = False
        PeriodSBCio1.valrevexDisableText = False
        PeriodSBCio1.valrevexDpArrayIndex = 2
        PeriodSBCio1.valrevexDpName = "Period"
        PeriodSBCio1.valrevexGrpIndex = 4
        '
        'lblLosDelaySB1
        '
        lblLosDelaySB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLosDelaySB1.Location = New System.Drawing.Point(248, 40)
        lblLosDelaySB1.Name = "lblLosDelaySB1"
        lblLosDelaySB1.Size = New System.Drawing.Size(96, 21)
        lblLosDelaySB1.TabIndex = 69
        lblLosDelaySB1.Text = "LOS Delay"
        lblLosDelaySB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLosDelaySB1.valrevexDpName = "LosDelay"
        lblLosDelaySB1.valrevexGrpIndex = 5
        '
        'lblPeriodSBCio1
        '
        lblPeriodSBCio1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPeriodSBCio1.Location = New System.Drawing.Point(8, 62)
        lblPeriodSBCio1.Name = "lblPeriodSBCio1"
        lblPeriodSBCio1.Size = New System.Drawing.Size(83, 21)
        lblPeriodSBCio1.TabIndex = 68
        lblPeriodSBCio1.Text = "Period"
        lblPeriodSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblPeriodSBCio1.valrevexDpName = "Period"
        lblPeriodSBCio1.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio1
        '
        lblEchoVnaSBCio1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEchoVnaSBCio1.Location = New System.Drawing.Point(8, 16)
        lblEchoVnaSBCio1.Name = "lblEchoVnaSBCio1"
        lblEchoVnaSBCio1.Size = New System.Drawing.Size(97, 21)
        lblEchoVnaSBCio1.TabIndex = 281
        lblEchoVnaSBCio1.Text = "Last From"
        lblEchoVnaSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblEchoVnaSBCio1.valrevexDpName = "EchoVnaHeader"
        lblEchoVnaSBCio1.valrevexGrpIndex = 4
        '
        'lblAgeSBCio1
        '
        lblAgeSBCio1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAgeSBCio1.Location = New System.Drawing.Point(8, 39)
        lblAgeSBCio1.Name = "lblAgeSBCio1"
        lblAgeSBCio1.Size = New System.Drawing.Size(81, 21)
        lblAgeSBCio1.TabIndex = 284
        lblAgeSBCio1.Text = "Age"
        lblAgeSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblAgeSBCio1.valrevexDpName = "Age"
        lblAgeSBCio1.valrevexGrpIndex = 4
        '
        'tpCIOSB4
        '
        tpCIOSB4.Controls.Add(grbDeglitchSetup4)
        tpCIOSB4.Controls.Add(grbCctSetup4)
        tpCIOSB4.Controls.Add(grbInterfaceSB4)
        tpCIOSB4.Controls.Add(grbSBPacketStatus4)
        tpCIOSB4.Location = New System.Drawing.Point(4, 4)
        tpCIOSB4.Name = "tpCIOSB4"
        tpCIOSB4.Size = New System.Drawing.Size(456, 313)
        tpCIOSB4.TabIndex = 3
        tpCIOSB4.Text = "Sub Board 4"
        tpCIOSB4.Visible = False
        '
        'grbDeglitchSetup4
        '
        grbDeglitchSetup4.Controls.Add(grbUpdatePeriodSB4)
        grbDeglitchSetup4.Controls.Add(XTimeSB4)
        grbDeglitchSetup4.Controls.Add(UpdateOnNewSB4)
        grbDeglitchSetup4.Controls.Add(UpdateOnPollSB4)
        grbDeglitchSetup4.Controls.Add(UpdatePeriodicSB4)
        grbDeglitchSetup4.Controls.Add(lblXTimeSB4)
        grbDeglitchSetup4.Controls.Add(lblUpdateOnPollSB4)
        grbDeglitchSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grbDeglitchSetup4.Location = New System.Drawing.Point(1, 40)
        grbDeglitchSetup4.Name = "grbDeglitchSetup4"
        grbDeglitchSetup4.Size = New System.Drawing.Size(453, 114)
        grbDeglitchSetup4.TabIndex = 292
        grbDeglitchSetup4.TabStop = False
        grbDeglitchSetup4.Text = "Deglitch Setup"
        grbDeglitchSetup4.Visible = False
        '
        'grbUpdatePeriodSB4
        '
        grbUpdatePeriodSB4.Controls.Add(pUpdatePeriodSB4)
        grbUpdatePeriodSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbUpdatePeriodSB4.Location = New System.Drawing.Point(224, 64)
        grbUpdatePeriodSB4.Name = "grbUpdatePeriodSB4"
        grbUpdatePeriodSB4.Size = New System.Drawing.Size(224, 46)
        grbUpdatePeriodSB4.TabIndex = 289
        grbUpdatePeriodSB4.TabStop = False
        grbUpdatePeriodSB4.Visible = False
        '
        'pUpdatePeriodSB4
        '
        pUpdatePeriodSB4.Controls.Add(rb1SB4)
        pUpdatePeriodSB4.Controls.Add(rb2SB4)
        pUpdatePeriodSB4.Controls.Add(rb3SB4)
        pUpdatePeriodSB4.Controls.Add(rb4SB4)
        pUpdatePeriodSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pUpdatePeriodSB4.Location = New System.Drawing.Point(5, 8)
        pUpdatePeriodSB4.Name = "pUpdatePeriodSB4"
        pUpdatePeriodSB4.Size = New System.Drawing.Size(214, 36)
        pUpdatePeriodSB4.TabIndex = 287
        pUpdatePeriodSB4.valrevexDisableBackColor = True
        pUpdatePeriodSB4.valrevexDisableText = False
        pUpdatePeriodSB4.valrevexDpArrayIndex = 3
        pUpdatePeriodSB4.valrevexDpName = "UpdatePeriod"
        pUpdatePeriodSB4.valrevexGrpIndex = 5
        pUpdatePeriodSB4.valrevexShowValueAsLabel = False
        pUpdatePeriodSB4.valrevexUseOwnStatusColor = False
        '
        'rb1SB4
        '
        rb1SB4.CausesValidation = False
        rb1SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb1SB4.HiddenValue = Nothing
        rb1SB4.Location = New System.Drawing.Point(2, 2)
        rb1SB4.Name = "rb1SB4"
        rb1SB4.SetColor = System.Drawing.Color.Empty
        rb1SB4.SetNoCheck = False
        rb1SB4.SetReadOnly = False
        rb1SB4.Size = New System.Drawing.Size(98, 15)
        rb1SB4.StatusColor = System.Drawing.SystemColors.Window
        rb1SB4.TabIndex = 3
        rb1SB4.Text = "4 ms"
        '
        'rb2SB4
        '
        rb2SB4.CausesValidation = False
        rb2SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb2SB4.HiddenValue = Nothing
        rb2SB4.Location = New System.Drawing.Point(2, 18)
        rb2SB4.Name = "rb2SB4"
        rb2SB4.SetColor = System.Drawing.Color.Empty
        rb2SB4.SetNoCheck = False
        rb2SB4.SetReadOnly = False
        rb2SB4.Size = New System.Drawing.Size(98, 15)
        rb2SB4.StatusColor = System.Drawing.SystemColors.Window
        rb2SB4.TabIndex = 4
        rb2SB4.Text = "136 ms"
        '
        'rb3SB4
        '
        rb3SB4.CausesValidation = False
        rb3SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb3SB4.HiddenValue = Nothing
        rb3SB4.Location = New System.Drawing.Point(108, 2)
        rb3SB4.Name = "rb3SB4"
        rb3SB4.SetColor = System.Drawing.Color.Empty
        rb3SB4.SetNoCheck = False
        rb3SB4.SetReadOnly = False
        rb3SB4.Size = New System.Drawing.Size(98, 15)
        rb3SB4.StatusColor = System.Drawing.SystemColors.Window
        rb3SB4.TabIndex = 5
        rb3SB4.Text = "4 sec"
        '
        'rb4SB4
        '
        rb4SB4.CausesValidation = False
        rb4SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb4SB4.HiddenValue = Nothing
        rb4SB4.Location = New System.Drawing.Point(108, 18)
        rb4SB4.Name = "rb4SB4"
        rb4SB4.SetColor = System.Drawing.Color.Empty
        rb4SB4.SetNoCheck = False
        rb4SB4.SetReadOnly = False
        rb4SB4.Size = New System.Drawing.Size(98, 15)
        rb4SB4.StatusColor = System.Drawing.SystemColors.Window
        rb4SB4.TabIndex = 6
        rb4SB4.Text = "2.3 min"
        '
        'XTimeSB4
        '
        XTimeSB4.BackColor = System.Drawing.SystemColors.Window
        XTimeSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        XTimeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XTimeSB4.ForeColor = System.Drawing.Color.Black
        XTimeSB4.FormatToType = valrevexComboBox.FormatType.None
        XTimeSB4.ItemHeight = 13
        XTimeSB4.Location = New System.Drawing.Point(112, 19)
        XTimeSB4.MaxDropDownItems = 20
        XTimeSB4.Name = "XTimeSB4"
        XTimeSB4.Size = New System.Drawing.Size(100, 21)
        XTimeSB4.TabIndex = 233
        XTimeSB4.ValuesToDiscard = Nothing
        XTimeSB4.ValuesToKeep = Nothing
        XTimeSB4.valrevexDisableText = False
        XTimeSB4.valrevexDpAdditionalValue = Nothing
        XTimeSB4.valrevexDpArrayIndex = 3
        XTimeSB4.valrevexDpMax = 0
        XTimeSB4.valrevexDpMin = 0
        XTimeSB4.valrevexDpName = "XTime"
        XTimeSB4.valrevexGrpIndex = 5
        '
        'UpdateOnNewSB4
        '
        UpdateOnNewSB4.BackColor = System.Drawing.SystemColors.Window
        UpdateOnNewSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UpdateOnNewSB4.ForeColor = System.Drawing.Color.Black
        UpdateOnNewSB4.Location = New System.Drawing.Point(112, 70)
        UpdateOnNewSB4.Name = "UpdateOnNewSB4"
        UpdateOnNewSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        UpdateOnNewSB4.Size = New System.Drawing.Size(80, 21)
        UpdateOnNewSB4.TabIndex = 229
        UpdateOnNewSB4.Text = " On New"
        UpdateOnNewSB4.UseVisualStyleBackColor = False
        UpdateOnNewSB4.valrevexAllowCheckedWhenDisabled = False
        UpdateOnNewSB4.valrevexDisableBackColor = False
        UpdateOnNewSB4.valrevexDisableText = False
        UpdateOnNewSB4.valrevexDpArrayIndex = 3
        UpdateOnNewSB4.valrevexDpName = "UpdateOnNew"
        UpdateOnNewSB4.valrevexGrpIndex = 5
        '
        'UpdateOnPollSB4
        '
        UpdateOnPollSB4.BackColor = System.Drawing.SystemColors.Window
        UpdateOnPollSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UpdateOnPollSB4.ForeColor = System.Drawing.Color.Black
        UpdateOnPollSB4.Location = New System.Drawing.Point(112, 45)
        UpdateOnPollSB4.Name = "UpdateOnPollSB4"
        UpdateOnPollSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        UpdateOnPollSB4.Size = New System.Drawing.Size(96, 21)
        UpdateOnPollSB4.TabIndex = 227
        UpdateOnPollSB4.Text = " When Polled"
        UpdateOnPollSB4.UseVisualStyleBackColor = False
        UpdateOnPollSB4.valrevexAllowCheckedWhenDisabled = False
        UpdateOnPollSB4.valrevexDisableBackColor = False
        UpdateOnPollSB4.valrevexDisableText = False
        UpdateOnPollSB4.valrevexDpArrayIndex = 3
        UpdateOnPollSB4.valrevexDpName = "UpdateOnPoll"
        UpdateOnPollSB4.valrevexGrpIndex = 5
        '
        'UpdatePeriodicSB4
        '
        UpdatePeriodicSB4.BackColor = System.Drawing.SystemColors.Window
        UpdatePeriodicSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UpdatePeriodicSB4.ForeColor = System.Drawing.Color.Black
        UpdatePeriodicSB4.Location = New System.Drawing.Point(224, 45)
        UpdatePeriodicSB4.Name = "UpdatePeriodicSB4"
        UpdatePeriodicSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        UpdatePeriodicSB4.Size = New System.Drawing.Size(96, 21)
        UpdatePeriodicSB4.TabIndex = 230
        UpdatePeriodicSB4.Text = " Periodically"
        UpdatePeriodicSB4.UseVisualStyleBackColor = False
        UpdatePeriodicSB4.valrevexAllowCheckedWhenDisabled = False
        UpdatePeriodicSB4.valrevexDisableBackColor = False
        UpdatePeriodicSB4.valrevexDisableText = False
        UpdatePeriodicSB4.valrevexDpArrayIndex = 3
        UpdatePeriodicSB4.valrevexDpName = "UpdatePeriodic"
        UpdatePeriodicSB4.valrevexGrpIndex = 5
        '
        'lblXTimeSB4
        '
        lblXTimeSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblXTimeSB4.Location = New System.Drawing.Point(7, 19)
        lblXTimeSB4.Name = "lblXTimeSB4"
        lblXTimeSB4.Size = New System.Drawing.Size(121, 21)
        lblXTimeSB4.TabIndex = 232
        lblXTimeSB4.Text = "Deglitch Time"
        lblXTimeSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblXTimeSB4.valrevexDpArrayIndex = 3
        lblXTimeSB4.valrevexDpName = "XTime"
        lblXTimeSB4.valrevexGrpIndex = 5
        '
        'lblUpdateOnPollSB4
        '
        lblUpdateOnPollSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdateOnPollSB4.Location = New System.Drawing.Point(7, 44)
        lblUpdateOnPollSB4.Name = "lblUpdateOnPollSB4"
        lblUpdateOnPollSB4.Size = New System.Drawing.Size(121, 21)
        lblUpdateOnPollSB4.TabIndex = 218
        lblUpdateOnPollSB4.Text = "Updates"
        lblUpdateOnPollSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblUpdateOnPollSB4.valrevexDpArrayIndex = 3
        lblUpdateOnPollSB4.valrevexDpName = "UpdateOnPoll"
        lblUpdateOnPollSB4.valrevexGrpIndex = 5
        '
        'grbCctSetup4
        '
        grbCctSetup4.Controls.Add(LOSState4SB4)
        grbCctSetup4.Controls.Add(LOSState3SB4)
        grbCctSetup4.Controls.Add(LOSState2SB4)
        grbCctSetup4.Controls.Add(LOSState1SB4)
        grbCctSetup4.Controls.Add(lblLOSStateSB4)
        grbCctSetup4.Controls.Add(AlarmCct16)
        grbCctSetup4.Controls.Add(AlarmCct15)
        grbCctSetup4.Controls.Add(AlarmCct14)
        grbCctSetup4.Controls.Add(AlarmCct13)
        grbCctSetup4.Controls.Add(ForceInCct2SB4)
        grbCctSetup4.Controls.Add(ForceInCct1SB4)
        grbCctSetup4.Controls.Add(CurrentOutput16)
        grbCctSetup4.Controls.Add(CurrentOutput15)
        grbCctSetup4.Controls.Add(CurrentOutput14)
        grbCctSetup4.Controls.Add(CurrentOutput13)
        grbCctSetup4.Controls.Add(lblCct16)
        grbCctSetup4.Controls.Add(CurrentInput16)
        grbCctSetup4.Controls.Add(lblCct15)
        grbCctSetup4.Controls.Add(CurrentInput15)
        grbCctSetup4.Controls.Add(lblCct14)
        grbCctSetup4.Controls.Add(CurrentInput14)
        grbCctSetup4.Controls.Add(lblCctSB4)
        grbCctSetup4.Controls.Add(lblCct13)
        grbCctSetup4.Controls.Add(CurrentInput13)
        grbCctSetup4.Controls.Add(lblAlarm4)
        grbCctSetup4.Controls.Add(lblCurrentOutput4)
        grbCctSetup4.Controls.Add(lblCurrentInput4)
        grbCctSetup4.Controls.Add(ForceOutCct2SB4)
        grbCctSetup4.Controls.Add(ForceOutCct1SB4)
        grbCctSetup4.Controls.Add(lblForce4)
        grbCctSetup4.Controls.Add(ForceInCct3SB4)
        grbCctSetup4.Controls.Add(ForceInCct4SB4)
        grbCctSetup4.Controls.Add(ForceOutCct4SB4)
        grbCctSetup4.Controls.Add(ForceOutCct3SB4)
        grbCctSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbCctSetup4.Location = New System.Drawing.Point(1, 158)
        grbCctSetup4.Name = "grbCctSetup4"
        grbCctSetup4.Size = New System.Drawing.Size(453, 148)
        grbCctSetup4.TabIndex = 294
        grbCctSetup4.TabStop = False
        grbCctSetup4.Text = " Contact Circuits"
        grbCctSetup4.Visible = False
        '
        'LOSState4SB4
        '
        LOSState4SB4.BackColor = System.Drawing.SystemColors.Window
        LOSState4SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        LOSState4SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOSState4SB4.ForeColor = System.Drawing.Color.Black
        LOSState4SB4.FormatToType = valrevexComboBox.FormatType.None
        LOSState4SB4.ItemHeight = 13
        LOSState4SB4.Location = New System.Drawing.Point(360, 120)
        LOSState4SB4.MaxDropDownItems = 15
        LOSState4SB4.Name = "LOSState4SB4"
        LOSState4SB4.Size = New System.Drawing.Size(85, 21)
        LOSState4SB4.TabIndex = 216
        LOSState4SB4.ValuesToDiscard = Nothing
        LOSState4SB4.ValuesToKeep = Nothing
        LOSState4SB4.valrevexDisableText = False
        LOSState4SB4.valrevexDpAdditionalValue = Nothing
        LOSState4SB4.valrevexDpArrayIndex = 3
        LOSState4SB4.valrevexDpMax = 0
        LOSState4SB4.valrevexDpMin = 0
        LOSState4SB4.valrevexDpName = "LOSState4"
        LOSState4SB4.valrevexGrpIndex = 5
        LOSState4SB4.Visible = False
        '
        'LOSState3SB4
        '
        LOSState3SB4.BackColor = System.Drawing.SystemColors.Window
        LOSState3SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        LOSState3SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOSState3SB4.ForeColor = System.Drawing.Color.Black
        LOSState3SB4.FormatToType = valrevexComboBox.FormatType.None
        LOSState3SB4.ItemHeight = 13
        LOSState3SB4.Location = New System.Drawing.Point(272, 120)
        LOSState3SB4.MaxDropDownItems = 15
        LOSState3SB4.Name = "LOSState3SB4"
        LOSState3SB4.Size = New System.Drawing.Size(85, 21)
        LOSState3SB4.TabIndex = 215
        LOSState3SB4.ValuesToDiscard = Nothing
        LOSState3SB4.ValuesToKeep = Nothing
        LOSState3SB4.valrevexDisableText = False
        LOSState3SB4.valrevexDpAdditionalValue = Nothing
        LOSState3SB4.valrevexDpArrayIndex = 3
        LOSState3SB4.valrevexDpMax = 0
        LOSState3SB4.valrevexDpMin = 0
        LOSState3SB4.valrevexDpName = "LOSState3"
        LOSState3SB4.valrevexGrpIndex = 5
        LOSState3SB4.Visible = False
        '
        'LOSState2SB4
        '
        LOSState2SB4.BackColor = System.Drawing.SystemColors.Window
        LOSState2SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        LOSState2SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOSState2SB4.ForeColor = System.Drawing.Color.Black
        LOSState2SB4.FormatToType = valrevexComboBox.FormatType.None
        LOSState2SB4.ItemHeight = 13
        LOSState2SB4.Location = New System.Drawing.Point(184, 120)
        LOSState2SB4.MaxDropDownItems = 15
        LOSState2SB4.Name = "LOSState2SB4"
        LOSState2SB4.Size = New System.Drawing.Size(85, 21)
        LOSState2SB4.TabIndex = 214
        LOSState2SB4.ValuesToDiscard = Nothing
        LOSState2SB4.ValuesToKeep = Nothing
        LOSState2SB4.valrevexDisableText = False
        LOSState2SB4.valrevexDpAdditionalValue = Nothing
        LOSState2SB4.valrevexDpArrayIndex = 3
        LOSState2SB4.valrevexDpMax = 0
        LOSState2SB4.valrevexDpMin = 0
        LOSState2SB4.valrevexDpName = "LOSState2"
        LOSState2SB4.valrevexGrpIndex = 5
        LOSState2SB4.Visible = False
        '
        'LOSState1SB4
        '
        LOSState1SB4.BackColor = System.Drawing.SystemColors.Window
        LOSState1SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        LOSState1SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOSState1SB4.ForeColor = System.Drawing.Color.Black
        LOSState1SB4.FormatToType = valrevexComboBox.FormatType.None
        LOSState1SB4.ItemHeight = 13
        LOSState1SB4.Location = New System.Drawing.Point(96, 120)
        LOSState1SB4.MaxDropDownItems = 15
        LOSState1SB4.Name = "LOSState1SB4"
        LOSState1SB4.Size = New System.Drawing.Size(85, 21)
        LOSState1SB4.TabIndex = 213
        LOSState1SB4.ValuesToDiscard = Nothing
        LOSState1SB4.ValuesToKeep = Nothing
        LOSState1SB4.valrevexDisableText = False
        LOSState1SB4.valrevexDpAdditionalValue = Nothing
        LOSState1SB4.valrevexDpArrayIndex = 3
        LOSState1SB4.valrevexDpMax = 0
        LOSState1SB4.valrevexDpMin = 0
        LOSState1SB4.valrevexDpName = "LOSState1"
        LOSState1SB4.valrevexGrpIndex = 5
        LOSState1SB4.Visible = False
        '
        'lblLOSStateSB4
        '
        lblLOSStateSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLOSStateSB4.Location = New System.Drawing.Point(8, 120)
        lblLOSStateSB4.Name = "lblLOSStateSB4"
        lblLOSStateSB4.Size = New System.Drawing.Size(96, 21)
        lblLOSStateSB4.TabIndex = 212
        lblLOSStateSB4.Text = "LOS State"
        lblLOSStateSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLOSStateSB4.valrevexDpName = "LOSState1"
        lblLOSStateSB4.valrevexGrpIndex = 5
        lblLOSStateSB4.Visible = False
        '
        'AlarmCct16
        '
        AlarmCct16.BackColor = System.Drawing.SystemColors.Window
        AlarmCct16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        AlarmCct16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AlarmCct16.ForeColor = System.Drawing.Color.Black
        AlarmCct16.FormatToType = valrevexComboBox.FormatType.None
        AlarmCct16.ItemHeight = 13
        AlarmCct16.Location = New System.Drawing.Point(360, 76)
        AlarmCct16.MaxDropDownItems = 15
        AlarmCct16.Name = "AlarmCct16"
        AlarmCct16.Size = New System.Drawing.Size(85, 21)
        AlarmCct16.TabIndex = 160
        AlarmCct16.ValuesToDiscard = Nothing
        AlarmCct16.ValuesToKeep = Nothing
        AlarmCct16.valrevexDisableText = False
        AlarmCct16.valrevexDpAdditionalValue = Nothing
        AlarmCct16.valrevexDpArrayIndex = 3
        AlarmCct16.valrevexDpMax = 0
        AlarmCct16.valrevexDpMin = 0
        AlarmCct16.valrevexDpName = "AlarmEnableCct4"
        AlarmCct16.valrevexGrpIndex = 5
        '
        'AlarmCct15
        '
        AlarmCct15.BackColor = System.Drawing.SystemColors.Window
        AlarmCct15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        AlarmCct15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AlarmCct15.ForeColor = System.Drawing.Color.Black
        AlarmCct15.FormatToType = valrevexComboBox.FormatType.None
        AlarmCct15.ItemHeight = 13
        AlarmCct15.Location = New System.Drawing.Point(272, 76)
        AlarmCct15.MaxDropDownItems = 15
        AlarmCct15.Name = "AlarmCct15"
        AlarmCct15.Size = New System.Drawing.Size(85, 21)
        AlarmCct15.TabIndex = 159
        AlarmCct15.ValuesToDiscard = Nothing
        AlarmCct15.ValuesToKeep = Nothing
        AlarmCct15.valrevexDisableText = False
        AlarmCct15.valrevexDpAdditionalValue = Nothing
        AlarmCct15.valrevexDpArrayIndex = 3
        AlarmCct15.valrevexDpMax = 0
        AlarmCct15.valrevexDpMin = 0
        AlarmCct15.valrevexDpName = "AlarmEnableCct3"
        AlarmCct15.valrevexGrpIndex = 5
        '
        'AlarmCct14
        '
        AlarmCct14.BackColor = System.Drawing.SystemColors.Window
        AlarmCct14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        AlarmCct14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AlarmCct14.ForeColor = System.Drawing.Color.Black
        AlarmCct14.FormatToType = valrevexComboBox.FormatType.None
        AlarmCct14.ItemHeight = 13
        AlarmCct14.Location = New System.Drawing.Point(184, 76)
        AlarmCct14.MaxDropDownItems = 15
        AlarmCct14.Name = "AlarmCct14"
        AlarmCct14.Size = New System.Drawing.Size(85, 21)
        AlarmCct14.TabIndex = 158
        AlarmCct14.ValuesToDiscard = Nothing
        AlarmCct14.ValuesToKeep = Nothing
        AlarmCct14.valrevexDisableText = False
        AlarmCct14.valrevexDpAdditionalValue = Nothing
        AlarmCct14.valrevexDpArrayIndex = 3
        AlarmCct14.valrevexDpMax = 0
        AlarmCct14.valrevexDpMin = 0
        AlarmCct14.valrevexDpName = "AlarmEnableCct2"
        AlarmCct14.valrevexGrpIndex = 5
        '
        'AlarmCct13
        '
        AlarmCct13.BackColor = System.Drawing.SystemColors.Window
        AlarmCct13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        AlarmCct13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AlarmCct13.ForeColor = System.Drawing.Color.Black
        AlarmCct13.FormatToType = valrevexComboBox.FormatType.None
        AlarmCct13.ItemHeight = 13
        AlarmCct13.Location = New System.Drawing.Point(96, 76)
        AlarmCct13.MaxDropDownItems = 15
        AlarmCct13.Name = "AlarmCct13"
        AlarmCct13.Size = New System.Drawing.Size(85, 21)
        AlarmCct13.TabIndex = 157
        AlarmCct13.ValuesToDiscard = Nothing
        AlarmCct13.ValuesToKeep = Nothing
        AlarmCct13.valrevexDisableText = False
        AlarmCct13.valrevexDpAdditionalValue = Nothing
        AlarmCct13.valrevexDpArrayIndex = 3
        AlarmCct13.valrevexDpMax = 0
        AlarmCct13.valrevexDpMin = 0
        AlarmCct13.valrevexDpName = "AlarmEnableCct1"
        AlarmCct13.valrevexGrpIndex = 5
        '
        'ForceInCct2SB4
        '
        ForceInCct2SB4.BackColor = System.Drawing.SystemColors.Window
        ForceInCct2SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ForceInCct2SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForceInCct2SB4.ForeColor = System.Drawing.Color.Black
        ForceInCct2SB4.FormatToType = valrevexComboBox.FormatType.None
        ForceInCct2SB4.ItemHeight = 13
        ForceInCct2SB4.Location = New System.Drawing.Point(184, 98)
        ForceInCct2SB4.MaxDropDownItems = 15
        ForceInCct2SB4.Name = "ForceInCct2SB4"
        ForceInCct2SB4.Size = New System.Drawing.Size(85, 21)
        ForceInCct2SB4.TabIndex = 154
        ForceInCct2SB4.ValuesToDiscard = Nothing
        ForceInCct2SB4.ValuesToKeep = Nothing
        ForceInCct2SB4.valrevexDisableText = False
        ForceInCct2SB4.valrevexDpAdditionalValue = Nothing
        ForceInCct2SB4.valrevexDpArrayIndex = 3
        ForceInCct2SB4.valrevexDpMax = 0
        ForceInCct2SB4.valrevexDpMin = 0
        ForceInCct2SB4.valrevexDpName = "ForceInCct2"
        ForceInCct2SB4.valrevexGrpIndex = 5
        '
        'ForceInCct1SB4
        '
        ForceInCct1SB4.BackColor = System.Drawing.SystemColors.Window
        ForceInCct1SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ForceInCct1SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForceInCct1SB4.ForeColor = System.Drawing.Color.Black
        ForceInCct1SB4.FormatToType = valrevexComboBox.FormatType.None
        ForceInCct1SB4.ItemHeight = 13
        ForceInCct1SB4.Location = New System.Drawing.Point(96, 98)
        ForceInCct1SB4.MaxDropDownItems = 15
        ForceInCct1SB4.Name = "ForceInCct1SB4"
        ForceInCct1SB4.Size = New System.Drawing.Size(85, 21)
        ForceInCct1SB4.TabIndex = 153
        ForceInCct1SB4.ValuesToDiscard = Nothing
        ForceInCct1SB4.ValuesToKeep = Nothing
        ForceInCct1SB4.valrevexDisableText = False
        ForceInCct1SB4.valrevexDpAdditionalValue = Nothing
        ForceInCct1SB4.valrevexDpArrayIndex = 3
        ForceInCct1SB4.valrevexDpMax = 0
        ForceInCct1SB4.valrevexDpMin = 0
        ForceInCct1SB4.valrevexDpName = "ForceInCct1"
        ForceInCct1SB4.valrevexGrpIndex = 5
        '
        'CurrentOutput16
        '
        CurrentOutput16.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput16.ForeColor = System.Drawing.Color.Black
        CurrentOutput16.FormatToType = valrevexLabel.FormatType.None
        CurrentOutput16.Location = New System.Drawing.Point(360, 54)
        CurrentOutput16.Name = "CurrentOutput16"
        CurrentOutput16.Size = New System.Drawing.Size(85, 21)
        CurrentOutput16.TabIndex = 152
        CurrentOutput16.Text = "-"
        CurrentOutput16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput16.valrevexDisableBackColor = False
        CurrentOutput16.valrevexDisableText = False
        CurrentOutput16.valrevexDpArrayIndex = 3
        CurrentOutput16.valrevexDpName = "CurrOutputCct4"
        CurrentOutput16.valrevexGrpIndex = 5
        '
        'CurrentOutput15
        '
        CurrentOutput15.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput15.ForeColor = System.Drawing.Color.Black
        CurrentOutput15.FormatToType = valrevexLabel.FormatType.None
        CurrentOutput15.Location = New System.Drawing.Point(272, 54)
        CurrentOutput15.Name = "CurrentOutput15"
        CurrentOutput15.Size = New System.Drawing.Size(85, 21)
        CurrentOutput15.TabIndex = 151
        CurrentOutput15.Text = "-"
        CurrentOutput15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput15.valrevexDisableBackColor = False
        CurrentOutput15.valrevexDisableText = False
        CurrentOutput15.valrevexDpArrayIndex = 3
        CurrentOutput15.valrevexDpName = "CurrOutputCct3"
        CurrentOutput15.valrevexGrpIndex = 5
        '
        'CurrentOutput14
        '
        CurrentOutput14.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput14.ForeColor = System.Drawing.Color.Black
        CurrentOutput14.FormatToType = valrevexLabel.FormatType.None
        CurrentOutput14.Location = New System.Drawing.Point(184, 54)
        CurrentOutput14.Name = "CurrentOutput14"
        CurrentOutput14.Size = New System.Drawing.Size(85, 21)
        CurrentOutput14.TabIndex = 150
        CurrentOutput14.Text = "-"
        CurrentOutput14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput14.valrevexDisableBackColor = False
        CurrentOutput14.valrevexDisableText = False
        CurrentOutput14.valrevexDpArrayIndex = 3
        CurrentOutput14.valrevexDpName = "CurrOutputCct2"
        CurrentOutput14.valrevexGrpIndex = 5
        '
        'CurrentOutput13
        '
        CurrentOutput13.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput13.ForeColor = System.Drawing.Color.Black
        CurrentOutput13.FormatToType = valrevexLabel.FormatType.None
        CurrentOutput13.Location = New System.Drawing.Point(96, 54)
        CurrentOutput13.Name = "CurrentOutput13"
        CurrentOutput13.Size = New System.Drawing.Size(85, 21)
        CurrentOutput13.TabIndex = 149
        CurrentOutput13.Text = "-"
        CurrentOutput13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput13.valrevexDisableBackColor = False
        CurrentOutput13.valrevexDisableText = False
        CurrentOutput13.valrevexDpArrayIndex = 3
        CurrentOutput13.valrevexDpName = "CurrOutputCct1"
        CurrentOutput13.valrevexGrpIndex = 5
        '
        'lblCct16
        '
        lblCct16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
