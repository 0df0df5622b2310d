Partial Public Class VIDEO_I
    Inherits UnitBaseControl


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'grbInterfaceSB2
        '
        grbInterfaceSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInterfaceSB2.Location = New System.Drawing.Point(1, 0)
        Me.grbInterfaceSB2.Name = "grbInterfaceSB2"
        Me.grbInterfaceSB2.Size = New System.Drawing.Size(453, 38)
        Me.grbInterfaceSB2.TabIndex = 290
        Me.grbInterfaceSB2.TabStop = False
        '
        'InterfaceTypeCIOSB2
        '
        Me.InterfaceTypeCIOSB2.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeCIOSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeCIOSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeCIOSB2.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeCIOSB2.FormatToType = valrevexLabel.FormatType.None
        Me.InterfaceTypeCIOSB2.Location = New System.Drawing.Point(224, 11)
        Me.InterfaceTypeCIOSB2.Name = "InterfaceTypeCIOSB2"
        Me.InterfaceTypeCIOSB2.Size = New System.Drawing.Size(100, 21)
        Me.InterfaceTypeCIOSB2.TabIndex = 237
        Me.InterfaceTypeCIOSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeCIOSB2.valrevexDisableBackColor = False
        Me.InterfaceTypeCIOSB2.valrevexDisableText = False
        Me.InterfaceTypeCIOSB2.valrevexDpArrayIndex = 1
        Me.InterfaceTypeCIOSB2.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeCIOSB2.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeCIOSB2
        '
        Me.lblInterfaceTypeCIOSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeCIOSB2.Location = New System.Drawing.Point(112, 11)
        Me.lblInterfaceTypeCIOSB2.Name = "lblInterfaceTypeCIOSB2"
        Me.lblInterfaceTypeCIOSB2.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeCIOSB2.TabIndex = 236
        Me.lblInterfaceTypeCIOSB2.Text = "Interface"
        Me.lblInterfaceTypeCIOSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeCIOSB2.valrevexDpArrayIndex = 1
        Me.lblInterfaceTypeCIOSB2.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeCIOSB2.valrevexGrpIndex = 4
        '
        'grbSBPacketStatus2
        '
        Me.grbSBPacketStatus2.Controls.Add(Me.EchoVportSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.EchoVnaSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblEchoVnaSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.AgeSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblAgeSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.PeriodSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblPeriodSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.LosDelaySB2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblLosDelaySB2)
        Me.grbSBPacketStatus2.Controls.Add(Me.LOSAlertSB2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblLOSAlertSB2)
        Me.grbSBPacketStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSBPacketStatus2.Location = New System.Drawing.Point(1, 52)
        Me.grbSBPacketStatus2.Name = "grbSBPacketStatus2"
        Me.grbSBPacketStatus2.Size = New System.Drawing.Size(453, 91)
        Me.grbSBPacketStatus2.TabIndex = 292
        Me.grbSBPacketStatus2.TabStop = False
        Me.grbSBPacketStatus2.Text = "Packet Status"
        Me.grbSBPacketStatus2.Visible = False
        '
        'EchoVportSBCio2
        '
        Me.EchoVportSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSBCio2.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSBCio2.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVportSBCio2.Location = New System.Drawing.Point(148, 16)
        Me.EchoVportSBCio2.Name = "EchoVportSBCio2"
        Me.EchoVportSBCio2.Size = New System.Drawing.Size(48, 21)
        Me.EchoVportSBCio2.TabIndex = 283
        Me.EchoVportSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSBCio2.valrevexDisableBackColor = False
        Me.EchoVportSBCio2.valrevexDisableText = False
        Me.EchoVportSBCio2.valrevexDpArrayIndex = 3
        Me.EchoVportSBCio2.valrevexDpName = "EchoVport"
        Me.EchoVportSBCio2.valrevexGrpIndex = 4
        '
        'EchoVnaSBCio2
        '
        Me.EchoVnaSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSBCio2.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSBCio2.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVnaSBCio2.Location = New System.Drawing.Point(96, 16)
        Me.EchoVnaSBCio2.Name = "EchoVnaSBCio2"
        Me.EchoVnaSBCio2.Size = New System.Drawing.Size(48, 21)
        Me.EchoVnaSBCio2.TabIndex = 282
        Me.EchoVnaSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSBCio2.valrevexDisableBackColor = False
        Me.EchoVnaSBCio2.valrevexDisableText = False
        Me.EchoVnaSBCio2.valrevexDpArrayIndex = 3
        Me.EchoVnaSBCio2.valrevexDpName = "EchoVna"
        Me.EchoVnaSBCio2.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio2
        '
        Me.lblEchoVnaSBCio2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSBCio2.Location = New System.Drawing.Point(8, 16)
        Me.lblEchoVnaSBCio2.Name = "lblEchoVnaSBCio2"
        Me.lblEchoVnaSBCio2.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSBCio2.TabIndex = 281
        Me.lblEchoVnaSBCio2.Text = "Last From"
        Me.lblEchoVnaSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSBCio2.valrevexDpArrayIndex = 1
        Me.lblEchoVnaSBCio2.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSBCio2.valrevexGrpIndex = 4
        '
        'AgeSBCio2
        '
        Me.AgeSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSBCio2.ForeColor = System.Drawing.Color.Black
        Me.AgeSBCio2.FormatToType = valrevexLabel.FormatType.None
        Me.AgeSBCio2.Location = New System.Drawing.Point(96, 39)
        Me.AgeSBCio2.Name = "AgeSBCio2"
        Me.AgeSBCio2.Size = New System.Drawing.Size(100, 21)
        Me.AgeSBCio2.TabIndex = 285
        Me.AgeSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSBCio2.valrevexDisableBackColor = False
        Me.AgeSBCio2.valrevexDisableText = False
        Me.AgeSBCio2.valrevexDpArrayIndex = 3
        Me.AgeSBCio2.valrevexDpName = "Age"
        Me.AgeSBCio2.valrevexGrpIndex = 4
        '
        'lblAgeSBCio2
        '
        Me.lblAgeSBCio2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio2.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio2.Name = "lblAgeSBCio2"
        Me.lblAgeSBCio2.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio2.TabIndex = 284
        Me.lblAgeSBCio2.Text = "Age"
        Me.lblAgeSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSBCio2.valrevexDpArrayIndex = 1
        Me.lblAgeSBCio2.valrevexDpName = "Age"
        Me.lblAgeSBCio2.valrevexGrpIndex = 4
        '
        'PeriodSBCio2
        '
        Me.PeriodSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSBCio2.ForeColor = System.Drawing.Color.Black
        Me.PeriodSBCio2.FormatToType = valrevexLabel.FormatType.None
        Me.PeriodSBCio2.Location = New System.Drawing.Point(96, 62)
        Me.PeriodSBCio2.Name = "PeriodSBCio2"
        Me.PeriodSBCio2.Size = New System.Drawing.Size(100, 21)
        Me.PeriodSBCio2.TabIndex = 213
        Me.PeriodSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSBCio2.valrevexDisableBackColor = False
        Me.PeriodSBCio2.valrevexDisableText = False
        Me.PeriodSBCio2.valrevexDpArrayIndex = 3
        Me.PeriodSBCio2.valrevexDpName = "Period"
        Me.PeriodSBCio2.valrevexGrpIndex = 4
        '
        'lblPeriodSBCio2
        '
        Me.lblPeriodSBCio2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSBCio2.Location = New System.Drawing.Point(8, 62)
        Me.lblPeriodSBCio2.Name = "lblPeriodSBCio2"
        Me.lblPeriodSBCio2.Size = New System.Drawing.Size(121, 21)
        Me.lblPeriodSBCio2.TabIndex = 68
        Me.lblPeriodSBCio2.Text = "Period"
        Me.lblPeriodSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodSBCio2.valrevexDpArrayIndex = 1
        Me.lblPeriodSBCio2.valrevexDpName = "Period"
        Me.lblPeriodSBCio2.valrevexGrpIndex = 4
        '
        'LosDelaySB2
        '
        Me.LosDelaySB2.BackColor = System.Drawing.SystemColors.Window
        Me.LosDelaySB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LosDelaySB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LosDelaySB2.ForeColor = System.Drawing.Color.Black
        Me.LosDelaySB2.FormatToType = valrevexComboBox.FormatType.None
        Me.LosDelaySB2.ItemHeight = 13
        Me.LosDelaySB2.Location = New System.Drawing.Point(328, 40)
        Me.LosDelaySB2.MaxDropDownItems = 15
        Me.LosDelaySB2.Name = "LosDelaySB2"
        Me.LosDelaySB2.Size = New System.Drawing.Size(100, 21)
        Me.LosDelaySB2.TabIndex = 288
        Me.LosDelaySB2.valrevexDisableText = False
        Me.LosDelaySB2.valrevexDpAdditionalValue = Nothing
        Me.LosDelaySB2.valrevexDpArrayIndex = 1
        Me.LosDelaySB2.valrevexDpMax = 0
        Me.LosDelaySB2.valrevexDpMin = 0
        Me.LosDelaySB2.valrevexDpName = "LosDelay"
        Me.LosDelaySB2.valrevexGrpIndex = 5
        '
        'lblLosDelaySB2
        '
        Me.lblLosDelaySB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLosDelaySB2.Location = New System.Drawing.Point(248, 40)
        Me.lblLosDelaySB2.Name = "lblLosDelaySB2"
        Me.lblLosDelaySB2.Size = New System.Drawing.Size(96, 21)
        Me.lblLosDelaySB2.TabIndex = 69
        Me.lblLosDelaySB2.Text = "LOS @"
        Me.lblLosDelaySB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLosDelaySB2.valrevexDpArrayIndex = 1
        Me.lblLosDelaySB2.valrevexDpName = "LosDelay"
        Me.lblLosDelaySB2.valrevexGrpIndex = 5
        '
        'LOSAlertSB2
        '
        Me.LOSAlertSB2.BackColor = System.Drawing.SystemColors.Control
        Me.LOSAlertSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LOSAlertSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSAlertSB2.ForeColor = System.Drawing.Color.Black
        Me.LOSAlertSB2.FormatToType = valrevexLabel.FormatType.None
        Me.LOSAlertSB2.Location = New System.Drawing.Point(328, 16)
        Me.LOSAlertSB2.Name = "LOSAlertSB2"
        Me.LOSAlertSB2.Size = New System.Drawing.Size(100, 21)
        Me.LOSAlertSB2.TabIndex = 287
        Me.LOSAlertSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LOSAlertSB2.valrevexDisableBackColor = False
        Me.LOSAlertSB2.valrevexDisableText = False
        Me.LOSAlertSB2.valrevexDpArrayIndex = 1
        Me.LOSAlertSB2.valrevexDpName = "LOSAlert"
        Me.LOSAlertSB2.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB2
        '
        Me.lblLOSAlertSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSAlertSB2.Location = New System.Drawing.Point(248, 16)
        Me.lblLOSAlertSB2.Name = "lblLOSAlertSB2"
        Me.lblLOSAlertSB2.Size = New System.Drawing.Size(88, 21)
        Me.lblLOSAlertSB2.TabIndex = 286
        Me.lblLOSAlertSB2.Text = "LOS Status"
        Me.lblLOSAlertSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSAlertSB2.valrevexDpArrayIndex = 1
        Me.lblLOSAlertSB2.valrevexDpName = "LOSAlert"
        Me.lblLOSAlertSB2.valrevexGrpIndex = 5
        '
        'tpCIOSB3
        '
        Me.tpCIOSB3.Controls.Add(Me.grbDeglitchSetup3)
        Me.tpCIOSB3.Controls.Add(Me.grbCctSetup3)
        Me.tpCIOSB3.Controls.Add(Me.grbInterfaceSB3)
        Me.tpCIOSB3.Controls.Add(Me.grbSBPacketStatus3)
        Me.tpCIOSB3.Location = New System.Drawing.Point(4, 4)
        Me.tpCIOSB3.Name = "tpCIOSB3"
        Me.tpCIOSB3.Size = New System.Drawing.Size(456, 313)
        Me.tpCIOSB3.TabIndex = 2
        Me.tpCIOSB3.Text = "Sub Board 3"
        Me.tpCIOSB3.Visible = False
        '
        'grbDeglitchSetup3
        '
        Me.grbDeglitchSetup3.Controls.Add(Me.grbUpdatePeriodSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.XTimeSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.UpdateOnPollSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.UpdateOnNewSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.UpdatePeriodicSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.lblXTimeSB3)
        Me.grbDeglitchSetup3.Controls.Add(Me.lblUpdateOnPollSB3)
        Me.grbDeglitchSetup3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeglitchSetup3.Location = New System.Drawing.Point(1, 40)
        Me.grbDeglitchSetup3.Name = "grbDeglitchSetup3"
        Me.grbDeglitchSetup3.Size = New System.Drawing.Size(453, 114)
        Me.grbDeglitchSetup3.TabIndex = 292
        Me.grbDeglitchSetup3.TabStop = False
        Me.grbDeglitchSetup3.Text = "Deglitch Setup"
        Me.grbDeglitchSetup3.Visible = False
        '
        'grbUpdatePeriodSB3
        '
        Me.grbUpdatePeriodSB3.Controls.Add(Me.pUpdatePeriodSB3)
        Me.grbUpdatePeriodSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUpdatePeriodSB3.Location = New System.Drawing.Point(224, 64)
        Me.grbUpdatePeriodSB3.Name = "grbUpdatePeriodSB3"
        Me.grbUpdatePeriodSB3.Size = New System.Drawing.Size(224, 46)
        Me.grbUpdatePeriodSB3.TabIndex = 290
        Me.grbUpdatePeriodSB3.TabStop = False
        Me.grbUpdatePeriodSB3.Visible = False
        '
        'pUpdatePeriodSB3
        '
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb1SB3)
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb2SB3)
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb3SB3)
        Me.pUpdatePeriodSB3.Controls.Add(Me.rb4SB3)
        Me.pUpdatePeriodSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pUpdatePeriodSB3.Location = New System.Drawing.Point(5, 8)
        Me.pUpdatePeriodSB3.Name = "pUpdatePeriodSB3"
        Me.pUpdatePeriodSB3.Size = New System.Drawing.Size(214, 36)
        Me.pUpdatePeriodSB3.TabIndex = 287
        Me.pUpdatePeriodSB3.valrevexDisableBackColor = True
        Me.pUpdatePeriodSB3.valrevexDisableText = False
        Me.pUpdatePeriodSB3.valrevexDpArrayIndex = 2
        Me.pUpdatePeriodSB3.valrevexDpName = "UpdatePeriod"
        Me.pUpdatePeriodSB3.valrevexGrpIndex = 5
        Me.pUpdatePeriodSB3.valrevexShowValueAsLabel = False
        Me.pUpdatePeriodSB3.valrevexUseOwnStatusColor = False
        '
        'rb1SB3
        '
        Me.rb1SB3.CausesValidation = False
        Me.rb1SB3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb1SB3.HiddenValue = Nothing
        Me.rb1SB3.Location = New System.Drawing.Point(2, 2)
        Me.rb1SB3.Name = "rb1SB3"
        Me.rb1SB3.SetColor = System.Drawing.Color.Empty
        Me.rb1SB3.SetNoCheck = False
        Me.rb1SB3.SetReadOnly = False
        Me.rb1SB3.Size = New System.Drawing.Size(98, 15)
        Me.rb1SB3.StatusColor = System.Drawing.SystemColors.Window
        Me.rb1SB3.TabIndex = 3
        Me.rb1SB3.Text = "4 ms"
        '
        'rb2SB3
        '
        Me.rb2SB3.CausesValidation = False
        Me.rb2SB3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb2SB3.HiddenValue = Nothing
        Me.rb2SB3.Location = New System.Drawing.Point(2, 18)
        Me.rb2SB3.Name = "rb2SB3"
        Me.rb2SB3.SetColor = System.Drawing.Color.Empty
        Me.rb2SB3.SetNoCheck = False
        Me.rb2SB3.SetReadOnly = False
        Me.rb2SB3.Size = New System.Drawing.Size(98, 15)
        Me.rb2SB3.StatusColor = System.Drawing.SystemColors.Window
        Me.rb2SB3.TabIndex = 4
        Me.rb2SB3.Text = "136 ms"
        '
        'rb3SB3
        '
        Me.rb3SB3.CausesValidation = False
        Me.rb3SB3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb3SB3.HiddenValue = Nothing
        Me.rb3SB3.Location = New System.Drawing.Point(108, 2)
        Me.rb3SB3.Name = "rb3SB3"
        Me.rb3SB3.SetColor = System.Drawing.Color.Empty
        Me.rb3SB3.SetNoCheck = False
        Me.rb3SB3.SetReadOnly = False
        Me.rb3SB3.Size = New System.Drawing.Size(98, 15)
        Me.rb3SB3.StatusColor = System.Drawing.SystemColors.Window
        Me.rb3SB3.TabIndex = 5
        Me.rb3SB3.Text = "4 sec"
        '
        'rb4SB3
        '
        Me.rb4SB3.CausesValidation = False
        Me.rb4SB3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb4SB3.HiddenValue = Nothing
        Me.rb4SB3.Location = New System.Drawing.Point(108, 18)
        Me.rb4SB3.Name = "rb4SB3"
        Me.rb4SB3.SetColor = System.Drawing.Color.Empty
        Me.rb4SB3.SetNoCheck = False
        Me.rb4SB3.SetReadOnly = False
        Me.rb4SB3.Size = New System.Drawing.Size(98, 15)
        Me.rb4SB3.StatusColor = System.Drawing.SystemColors.Window
        Me.rb4SB3.TabIndex = 6
        Me.rb4SB3.Text = "2.3 min"
        '
        'XTimeSB3
        '
        Me.XTimeSB3.BackColor = System.Drawing.SystemColors.Window
        Me.XTimeSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XTimeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XTimeSB3.ForeColor = System.Drawing.Color.Black
        Me.XTimeSB3.FormatToType = valrevexComboBox.FormatType.None
        Me.XTimeSB3.ItemHeight = 13
        Me.XTimeSB3.Location = New System.Drawing.Point(112, 19)
        Me.XTimeSB3.MaxDropDownItems = 15
        Me.XTimeSB3.Name = "XTimeSB3"
        Me.XTimeSB3.Size = New System.Drawing.Size(100, 21)
        Me.XTimeSB3.TabIndex = 233
        Me.XTimeSB3.valrevexDisableText = False
        Me.XTimeSB3.valrevexDpAdditionalValue = Nothing
        Me.XTimeSB3.valrevexDpArrayIndex = 2
        Me.XTimeSB3.valrevexDpMax = 0
        Me.XTimeSB3.valrevexDpMin = 0
        Me.XTimeSB3.valrevexDpName = "XTime"
        Me.XTimeSB3.valrevexGrpIndex = 5
        '
        'UpdateOnPollSB3
        '
        Me.UpdateOnPollSB3.BackColor = System.Drawing.SystemColors.Window
        Me.UpdateOnPollSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateOnPollSB3.ForeColor = System.Drawing.Color.Black
        Me.UpdateOnPollSB3.Location = New System.Drawing.Point(112, 45)
        Me.UpdateOnPollSB3.Name = "UpdateOnPollSB3"
        Me.UpdateOnPollSB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnPollSB3.Size = New System.Drawing.Size(96, 21)
        Me.UpdateOnPollSB3.TabIndex = 227
        Me.UpdateOnPollSB3.Text = " When Polled"
        Me.UpdateOnPollSB3.valrevexDisableBackColor = False
        Me.UpdateOnPollSB3.valrevexDisableText = False
        Me.UpdateOnPollSB3.valrevexDpArrayIndex = 2
        Me.UpdateOnPollSB3.valrevexDpName = "UpdateOnPoll"
        Me.UpdateOnPollSB3.valrevexGrpIndex = 5
        '
        'UpdateOnNewSB3
        '
        Me.UpdateOnNewSB3.BackColor = System.Drawing.SystemColors.Window
        Me.UpdateOnNewSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateOnNewSB3.ForeColor = System.Drawing.Color.Black
        Me.UpdateOnNewSB3.Location = New System.Drawing.Point(112, 70)
        Me.UpdateOnNewSB3.Name = "UpdateOnNewSB3"
        Me.UpdateOnNewSB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnNewSB3.Size = New System.Drawing.Size(80, 21)
        Me.UpdateOnNewSB3.TabIndex = 229
        Me.UpdateOnNewSB3.Text = " On New"
        Me.UpdateOnNewSB3.valrevexDisableBackColor = False
        Me.UpdateOnNewSB3.valrevexDisableText = False
        Me.UpdateOnNewSB3.valrevexDpArrayIndex = 2
        Me.UpdateOnNewSB3.valrevexDpName = "UpdateOnNew"
        Me.UpdateOnNewSB3.valrevexGrpIndex = 5
        '
        'UpdatePeriodicSB3
        '
        Me.UpdatePeriodicSB3.BackColor = System.Drawing.SystemColors.Window
        Me.UpdatePeriodicSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdatePeriodicSB3.ForeColor = System.Drawing.Color.Black
        Me.UpdatePeriodicSB3.Location = New System.Drawing.Point(224, 45)
        Me.UpdatePeriodicSB3.Name = "UpdatePeriodicSB3"
        Me.UpdatePeriodicSB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdatePeriodicSB3.Size = New System.Drawing.Size(96, 21)
        Me.UpdatePeriodicSB3.TabIndex = 230
        Me.UpdatePeriodicSB3.Text = " Periodically"
        Me.UpdatePeriodicSB3.valrevexDisableBackColor = False
        Me.UpdatePeriodicSB3.valrevexDisableText = False
        Me.UpdatePeriodicSB3.valrevexDpArrayIndex = 2
        Me.UpdatePeriodicSB3.valrevexDpName = "UpdatePeriodic"
        Me.UpdatePeriodicSB3.valrevexGrpIndex = 5
        '
        'lblXTimeSB3
        '
        Me.lblXTimeSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTimeSB3.Location = New System.Drawing.Point(7, 19)
        Me.lblXTimeSB3.Name = "lblXTimeSB3"
        Me.lblXTimeSB3.Size = New System.Drawing.Size(121, 21)
        Me.lblXTimeSB3.TabIndex = 232
        Me.lblXTimeSB3.Text = "Deglitch Time"
        Me.lblXTimeSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTimeSB3.valrevexDpArrayIndex = 2
        Me.lblXTimeSB3.valrevexDpName = "XTime"
        Me.lblXTimeSB3.valrevexGrpIndex = 5
        '
        'lblUpdateOnPollSB3
        '
        Me.lblUpdateOnPollSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateOnPollSB3.Location = New System.Drawing.Point(7, 44)
        Me.lblUpdateOnPollSB3.Name = "lblUpdateOnPollSB3"
        Me.lblUpdateOnPollSB3.Size = New System.Drawing.Size(121, 21)
        Me.lblUpdateOnPollSB3.TabIndex = 218
        Me.lblUpdateOnPollSB3.Text = "Updates"
        Me.lblUpdateOnPollSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUpdateOnPollSB3.valrevexDpArrayIndex = 2
        Me.lblUpdateOnPollSB3.valrevexDpName = "UpdateOnPoll"
        Me.lblUpdateOnPollSB3.valrevexGrpIndex = 5
        '
        'grbCctSetup3
        '
        Me.grbCctSetup3.Controls.Add(Me.LOSState4SB3)
        Me.grbCctSetup3.Controls.Add(Me.LOSState3SB3)
        Me.grbCctSetup3.Controls.Add(Me.LOSState2SB3)
        Me.grbCctSetup3.Controls.Add(Me.LOSState1SB3)
        Me.grbCctSetup3.Controls.Add(Me.lblLOSStateSB3)
        Me.grbCctSetup3.Controls.Add(Me.AlarmCct12)
        Me.grbCctSetup3.Controls.Add(Me.AlarmCct11)
        Me.grbCctSetup3.Controls.Add(Me.AlarmCct10)
        Me.grbCctSetup3.Controls.Add(Me.AlarmCct9)
        Me.grbCctSetup3.Controls.Add(Me.ForceInCct4SB3)
        Me.grbCctSetup3.Controls.Add(Me.ForceInCct2SB3)
        Me.grbCctSetup3.Controls.Add(Me.ForceInCct1SB3)
        Me.grbCctSetup3.Controls.Add(Me.CurrentOutput12)
        Me.grbCctSetup3.Controls.Add(Me.CurrentOutput11)
        Me.grbCctSetup3.Controls.Add(Me.CurrentOutput10)
        Me.grbCctSetup3.Controls.Add(Me.CurrentOutput9)
        Me.grbCctSetup3.Controls.Add(Me.lblCct12)
        Me.grbCctSetup3.Controls.Add(Me.CurrentInput12)
        Me.grbCctSetup3.Controls.Add(Me.lblCct11)
        Me.grbCctSetup3.Controls.Add(Me.CurrentInput11)
        Me.grbCctSetup3.Controls.Add(Me.lblCct10)
        Me.grbCctSetup3.Controls.Add(Me.CurrentInput10)
        Me.grbCctSetup3.Controls.Add(Me.lblCctSB3)
        Me.grbCctSetup3.Controls.Add(Me.lblCct9)
        Me.grbCctSetup3.Controls.Add(Me.CurrentInput9)
        Me.grbCctSetup3.Controls.Add(Me.lblAlarm3)
        Me.grbCctSetup3.Controls.Add(Me.lblCurrentOutput3)
        Me.grbCctSetup3.Controls.Add(Me.lblCurrentInput3)
        Me.grbCctSetup3.Controls.Add(Me.ForceOutCct4SB3)
        Me.grbCctSetup3.Controls.Add(Me.ForceOutCct2SB3)
        Me.grbCctSetup3.Controls.Add(Me.ForceOutCct1SB3)
        Me.grbCctSetup3.Controls.Add(Me.lblForce3)
        Me.grbCctSetup3.Controls.Add(Me.ForceInCct3SB3)
        Me.grbCctSetup3.Controls.Add(Me.ForceOutCct3SB3)
        Me.grbCctSetup3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCctSetup3.Location = New System.Drawing.Point(1, 158)
        Me.grbCctSetup3.Name = "grbCctSetup3"
        Me.grbCctSetup3.Size = New System.Drawing.Size(453, 148)
        Me.grbCctSetup3.TabIndex = 294
        Me.grbCctSetup3.TabStop = False
        Me.grbCctSetup3.Text = " Contact Circuits"
        Me.grbCctSetup3.Visible = False
        '
        'LOSState4SB3
        '
        Me.LOSState4SB3.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState4SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState4SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState4SB3.ForeColor = System.Drawing.Color.Black
        Me.LOSState4SB3.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState4SB3.ItemHeight = 13
        Me.LOSState4SB3.Location = New System.Drawing.Point(360, 120)
        Me.LOSState4SB3.MaxDropDownItems = 15
        Me.LOSState4SB3.Name = "LOSState4SB3"
        Me.LOSState4SB3.Size = New System.Drawing.Size(85, 21)
        Me.LOSState4SB3.TabIndex = 216
        Me.LOSState4SB3.valrevexDisableText = False
        Me.LOSState4SB3.valrevexDpAdditionalValue = Nothing
        Me.LOSState4SB3.valrevexDpArrayIndex = 2
        Me.LOSState4SB3.valrevexDpMax = 0
        Me.LOSState4SB3.valrevexDpMin = 0
        Me.LOSState4SB3.valrevexDpName = "LOSState4"
        Me.LOSState4SB3.valrevexGrpIndex = 5
        Me.LOSState4SB3.Visible = False
        '
        'LOSState3SB3
        '
        Me.LOSState3SB3.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState3SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState3SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState3SB3.ForeColor = System.Drawing.Color.Black
        Me.LOSState3SB3.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState3SB3.ItemHeight = 13
        Me.LOSState3SB3.Location = New System.Drawing.Point(272, 120)
        Me.LOSState3SB3.MaxDropDownItems = 15
        Me.LOSState3SB3.Name = "LOSState3SB3"
        Me.LOSState3SB3.Size = New System.Drawing.Size(85, 21)
        Me.LOSState3SB3.TabIndex = 215
        Me.LOSState3SB3.valrevexDisableText = False
        Me.LOSState3SB3.valrevexDpAdditionalValue = Nothing
        Me.LOSState3SB3.valrevexDpArrayIndex = 2
        Me.LOSState3SB3.valrevexDpMax = 0
        Me.LOSState3SB3.valrevexDpMin = 0
        Me.LOSState3SB3.valrevexDpName = "LOSState3"
        Me.LOSState3SB3.valrevexGrpIndex = 5
        Me.LOSState3SB3.Visible = False
        '
        'LOSState2SB3
        '
        Me.LOSState2SB3.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState2SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState2SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState2SB3.ForeColor = System.Drawing.Color.Black
        Me.LOSState2SB3.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState2SB3.ItemHeight = 13
        Me.LOSState2SB3.Location = New System.Drawing.Point(184, 120)
        Me.LOSState2SB3.MaxDropDownItems = 15
        Me.LOSState2SB3.Name = "LOSState2SB3"
        Me.LOSState2SB3.Size = New System.Drawing.Size(85, 21)
        Me.LOSState2SB3.TabIndex = 214
        Me.LOSState2SB3.valrevexDisableText = False
        Me.LOSState2SB3.valrevexDpAdditionalValue = Nothing
        Me.LOSState2SB3.valrevexDpArrayIndex = 2
        Me.LOSState2SB3.valrevexDpMax = 0
        Me.LOSState2SB3.valrevexDpMin = 0
        Me.LOSState2SB3.valrevexDpName = "LOSState2"
        Me.LOSState2SB3.valrevexGrpIndex = 5
        Me.LOSState2SB3.Visible = False
        '
        'LOSState1SB3
        '
        Me.LOSState1SB3.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState1SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState1SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState1SB3.ForeColor = System.Drawing.Color.Black
        Me.LOSState1SB3.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState1SB3.ItemHeight = 13
        Me.LOSState1SB3.Location = New System.Drawing.Point(96, 120)
        Me.LOSState1SB3.MaxDropDownItems = 15
        Me.LOSState1SB3.Name = "LOSState1SB3"
        Me.LOSState1SB3.Size = New System.Drawing.Size(85, 21)
        Me.LOSState1SB3.TabIndex = 213
        Me.LOSState1SB3.valrevexDisableText = False
        Me.LOSState1SB3.valrevexDpAdditionalValue = Nothing
        Me.LOSState1SB3.valrevexDpArrayIndex = 2
        Me.LOSState1SB3.valrevexDpMax = 0
        Me.LOSState1SB3.valrevexDpMin = 0
        Me.LOSState1SB3.valrevexDpName = "LOSState1"
        Me.LOSState1SB3.valrevexGrpIndex = 5
        Me.LOSState1SB3.Visible = False
        '
        'lblLOSStateSB3
        '
        Me.lblLOSStateSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSStateSB3.Location = New System.Drawing.Point(8, 120)
        Me.lblLOSStateSB3.Name = "lblLOSStateSB3"
        Me.lblLOSStateSB3.Size = New System.Drawing.Size(96, 21)
        Me.lblLOSStateSB3.TabIndex = 212
        Me.lblLOSStateSB3.Text = "LOS State"
        Me.lblLOSStateSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSStateSB3.valrevexDpName = "LOSState1"
        Me.lblLOSStateSB3.valrevexGrpIndex = 5
        Me.lblLOSStateSB3.Visible = False
        '
        'AlarmCct12
        '
        Me.AlarmCct12.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct12.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct12.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct12.ItemHeight = 13
        Me.AlarmCct12.Location = New System.Drawing.Point(360, 76)
        Me.AlarmCct12.MaxDropDownItems = 15
        Me.AlarmCct12.Name = "AlarmCct12"
        Me.AlarmCct12.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct12.TabIndex = 160
        Me.AlarmCct12.valrevexDisableText = False
        Me.AlarmCct12.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct12.valrevexDpArrayIndex = 2
        Me.AlarmCct12.valrevexDpMax = 0
        Me.AlarmCct12.valrevexDpMin = 0
        Me.AlarmCct12.valrevexDpName = "AlarmEnableCct4"
        Me.AlarmCct12.valrevexGrpIndex = 5
        '
        'AlarmCct11
        '
        Me.AlarmCct11.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct11.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct11.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct11.ItemHeight = 13
        Me.AlarmCct11.Location = New System.Drawing.Point(272, 76)
        Me.AlarmCct11.MaxDropDownItems = 15
        Me.AlarmCct11.Name = "AlarmCct11"
        Me.AlarmCct11.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct11.TabIndex = 159
        Me.AlarmCct11.valrevexDisableText = False
        Me.AlarmCct11.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct11.valrevexDpArrayIndex = 2
        Me.AlarmCct11.valrevexDpMax = 0
        Me.AlarmCct11.valrevexDpMin = 0
        Me.AlarmCct11.valrevexDpName = "AlarmEnableCct3"
        Me.AlarmCct11.valrevexGrpIndex = 5
        '
        'AlarmCct10
        '
        Me.AlarmCct10.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct10.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct10.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct10.ItemHeight = 13
        Me.AlarmCct10.Location = New System.Drawing.Point(184, 76)
        Me.AlarmCct10.MaxDropDownItems = 15
        Me.AlarmCct10.Name = "AlarmCct10"
        Me.AlarmCct10.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct10.TabIndex = 158
        Me.AlarmCct10.valrevexDisableText = False
        Me.AlarmCct10.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct10.valrevexDpArrayIndex = 2
        Me.AlarmCct10.valrevexDpMax = 0
        Me.AlarmCct10.valrevexDpMin = 0
        Me.AlarmCct10.valrevexDpName = "AlarmEnableCct2"
        Me.AlarmCct10.valrevexGrpIndex = 5
        '
        'AlarmCct9
        '
        Me.AlarmCct9.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct9.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct9.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct9.ItemHeight = 13
        Me.AlarmCct9.Location = New System.Drawing.Point(96, 76)
        Me.AlarmCct9.MaxDropDownItems = 15
        Me.AlarmCct9.Name = "AlarmCct9"
        Me.AlarmCct9.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct9.TabIndex = 157
        Me.AlarmCct9.valrevexDisableText = False
        Me.AlarmCct9.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct9.valrevexDpArrayIndex = 2
        Me.AlarmCct9.valrevexDpMax = 0
        Me.AlarmCct9.valrevexDpMin = 0
        Me.AlarmCct9.valrevexDpName = "AlarmEnableCct1"
        Me.AlarmCct9.valrevexGrpIndex = 5
        '
        'ForceInCct4SB3
        '
        Me.ForceInCct4SB3.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct4SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct4SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct4SB3.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct4SB3.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct4SB3.ItemHeight = 13
        Me.ForceInCct4SB3.Location = New System.Drawing.Point(360, 98)
        Me.ForceInCct4SB3.MaxDropDownItems = 15
        Me.ForceInCct4SB3.Name = "ForceInCct4SB3"
        Me.ForceInCct4SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct4SB3.TabIndex = 156
        Me.ForceInCct4SB3.valrevexDisableText = False
        Me.ForceInCct4SB3.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct4SB3.valrevexDpArrayIndex = 2
        Me.ForceInCct4SB3.valrevexDpMax = 0
        Me.ForceInCct4SB3.valrevexDpMin = 0
        Me.ForceInCct4SB3.valrevexDpName = "ForceInCct4"
        Me.ForceInCct4SB3.valrevexGrpIndex = 5
        '
        'ForceInCct2SB3
        '
        Me.ForceInCct2SB3.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct2SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct2SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct2SB3.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct2SB3.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct2SB3.ItemHeight = 13
        Me.ForceInCct2SB3.Location = New System.Drawing.Point(184, 98)
        Me.ForceInCct2SB3.MaxDropDownItems = 15
        Me.ForceInCct2SB3.Name = "ForceInCct2SB3"
        Me.ForceInCct2SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct2SB3.TabIndex = 154
        Me.ForceInCct2SB3.valrevexDisableText = False
        Me.ForceInCct2SB3.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct2SB3.valrevexDpArrayIndex = 2
        Me.ForceInCct2SB3.valrevexDpMax = 0
        Me.ForceInCct2SB3.valrevexDpMin = 0
        Me.ForceInCct2SB3.valrevexDpName = "ForceInCct2"
        Me.ForceInCct2SB3.valrevexGrpIndex = 5
        '
        'ForceInCct1SB3
        '
        Me.ForceInCct1SB3.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct1SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct1SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct1SB3.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct1SB3.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct1SB3.ItemHeight = 13
        Me.ForceInCct1SB3.Location = New System.Drawing.Point(96, 98)
        Me.ForceInCct1SB3.MaxDropDownItems = 15
        Me.ForceInCct1SB3.Name = "ForceInCct1SB3"
        Me.ForceInCct1SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct1SB3.TabIndex = 153
        Me.ForceInCct1SB3.valrevexDisableText = False
        Me.ForceInCct1SB3.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct1SB3.valrevexDpArrayIndex = 2
        Me.ForceInCct1SB3.valrevexDpMax = 0
        Me.ForceInCct1SB3.valrevexDpMin = 0
        Me.ForceInCct1SB3.valrevexDpName = "ForceInCct1"
        Me.ForceInCct1SB3.valrevexGrpIndex = 5
        '
        'CurrentOutput12
        '
        Me.CurrentOutput12.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput12.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput12.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput12.Location = New System.Drawing.Point(360, 54)
        Me.CurrentOutput12.Name = "CurrentOutput12"
        Me.CurrentOutput12.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput12.TabIndex = 152
        Me.CurrentOutput12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput12.valrevexDisableBackColor = False
        Me.CurrentOutput12.valrevexDisableText = False
        Me.CurrentOutput12.valrevexDpArrayIndex = 2
        Me.CurrentOutput12.valrevexDpName = "CurrOutputCct4"
        Me.CurrentOutput12.valrevexGrpIndex = 5
        '
        'CurrentOutput11
        '
        Me.CurrentOutput11.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput11.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput11.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput11.Location = New System.Drawing.Point(272, 54)
        Me.CurrentOutput11.Name = "CurrentOutput11"
        Me.CurrentOutput11.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput11.TabIndex = 151
        Me.CurrentOutput11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput11.valrevexDisableBackColor = False
        Me.CurrentOutput11.valrevexDisableText = False
        Me.CurrentOutput11.valrevexDpArrayIndex = 2
        Me.CurrentOutput11.valrevexDpName = "CurrOutputCct3"
        Me.CurrentOutput11.valrevexGrpIndex = 5
        '
        'CurrentOutput10
        '
        Me.CurrentOutput10.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput10.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput10.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput10.Location = New System.Drawing.Point(184, 54)
        Me.CurrentOutput10.Name = "CurrentOutput10"
        Me.CurrentOutput10.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput10.TabIndex = 150
        Me.CurrentOutput10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput10.valrevexDisableBackColor = False
        Me.CurrentOutput10.valrevexDisableText = False
        Me.CurrentOutput10.valrevexDpArrayIndex = 2
        Me.CurrentOutput10.valrevexDpName = "CurrOutputCct2"

    End Sub

End Class
