Imports System.Math
Imports System.ComponentModel

Imports ValrevexBaseControls
Imports ValrevexControls
Imports ValrevexObjects

Partial Public Class Vid4
    Inherits UnitBaseControl
#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'rb1SB3
        '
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
        Me.XTimeSB3.MaxDropDownItems = 20
        Me.XTimeSB3.Name = "XTimeSB3"
        Me.XTimeSB3.Size = New System.Drawing.Size(100, 21)
        Me.XTimeSB3.TabIndex = 233
        Me.XTimeSB3.ValuesToDiscard = Nothing
        Me.XTimeSB3.ValuesToKeep = Nothing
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
        Me.UpdateOnPollSB3.UseVisualStyleBackColor = False
        Me.UpdateOnPollSB3.valrevexAllowCheckedWhenDisabled = False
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
        Me.UpdateOnNewSB3.UseVisualStyleBackColor = False
        Me.UpdateOnNewSB3.valrevexAllowCheckedWhenDisabled = False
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
        Me.UpdatePeriodicSB3.UseVisualStyleBackColor = False
        Me.UpdatePeriodicSB3.valrevexAllowCheckedWhenDisabled = False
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
        'grbInterfaceSB3
        '
        Me.grbInterfaceSB3.Controls.Add(Me.InterfaceTypeCIOSB3)
        Me.grbInterfaceSB3.Controls.Add(Me.lblInterfaceTypeCIOSB3)
        Me.grbInterfaceSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInterfaceSB3.Location = New System.Drawing.Point(1, 0)
        Me.grbInterfaceSB3.Name = "grbInterfaceSB3"
        Me.grbInterfaceSB3.Size = New System.Drawing.Size(453, 38)
        Me.grbInterfaceSB3.TabIndex = 291
        Me.grbInterfaceSB3.TabStop = False
        '
        'InterfaceTypeCIOSB3
        '
        Me.InterfaceTypeCIOSB3.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeCIOSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeCIOSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeCIOSB3.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeCIOSB3.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.InterfaceTypeCIOSB3.Location = New System.Drawing.Point(224, 11)
        Me.InterfaceTypeCIOSB3.Name = "InterfaceTypeCIOSB3"
        Me.InterfaceTypeCIOSB3.Size = New System.Drawing.Size(100, 21)
        Me.InterfaceTypeCIOSB3.TabIndex = 237
        Me.InterfaceTypeCIOSB3.Text = "-"
        Me.InterfaceTypeCIOSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeCIOSB3.valrevexDisableBackColor = False
        Me.InterfaceTypeCIOSB3.valrevexDisableText = False
        Me.InterfaceTypeCIOSB3.valrevexDpArrayIndex = 2
        Me.InterfaceTypeCIOSB3.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeCIOSB3.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeCIOSB3
        '
        Me.lblInterfaceTypeCIOSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeCIOSB3.Location = New System.Drawing.Point(112, 11)
        Me.lblInterfaceTypeCIOSB3.Name = "lblInterfaceTypeCIOSB3"
        Me.lblInterfaceTypeCIOSB3.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeCIOSB3.TabIndex = 236
        Me.lblInterfaceTypeCIOSB3.Text = "Interface"
        Me.lblInterfaceTypeCIOSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeCIOSB3.valrevexDpArrayIndex = 2
        Me.lblInterfaceTypeCIOSB3.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeCIOSB3.valrevexGrpIndex = 4
        '
        'grbSBPacketStatus3
        '
        Me.grbSBPacketStatus3.Controls.Add(Me.EchoVnaSBCio3)
        Me.grbSBPacketStatus3.Controls.Add(Me.lblEchoVnaSBCio3)
        Me.grbSBPacketStatus3.Controls.Add(Me.EchoVportSBCio3)
        Me.grbSBPacketStatus3.Controls.Add(Me.lblAgeSBCio3)
        Me.grbSBPacketStatus3.Controls.Add(Me.AgeSBCio3)
        Me.grbSBPacketStatus3.Controls.Add(Me.PeriodSBCio3)
        Me.grbSBPacketStatus3.Controls.Add(Me.lblPeriodSBCio3)
        Me.grbSBPacketStatus3.Controls.Add(Me.LosDelaySB3)
        Me.grbSBPacketStatus3.Controls.Add(Me.lblLosDelaySB3)
        Me.grbSBPacketStatus3.Controls.Add(Me.LOSAlertSB3)
        Me.grbSBPacketStatus3.Controls.Add(Me.lblLOSAlertSB3)
        Me.grbSBPacketStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSBPacketStatus3.Location = New System.Drawing.Point(1, 52)
        Me.grbSBPacketStatus3.Name = "grbSBPacketStatus3"
        Me.grbSBPacketStatus3.Size = New System.Drawing.Size(453, 91)
        Me.grbSBPacketStatus3.TabIndex = 293
        Me.grbSBPacketStatus3.TabStop = False
        Me.grbSBPacketStatus3.Text = "Packet Status"
        Me.grbSBPacketStatus3.Visible = False
        '
        'EchoVnaSBCio3
        '
        Me.EchoVnaSBCio3.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSBCio3.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSBCio3.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.EchoVnaSBCio3.Location = New System.Drawing.Point(96, 16)
        Me.EchoVnaSBCio3.Name = "EchoVnaSBCio3"
        Me.EchoVnaSBCio3.Size = New System.Drawing.Size(48, 21)
        Me.EchoVnaSBCio3.TabIndex = 282
        Me.EchoVnaSBCio3.Text = "-"
        Me.EchoVnaSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSBCio3.valrevexDisableBackColor = False
        Me.EchoVnaSBCio3.valrevexDisableText = False
        Me.EchoVnaSBCio3.valrevexDpArrayIndex = 4
        Me.EchoVnaSBCio3.valrevexDpName = "EchoVna"
        Me.EchoVnaSBCio3.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio3
        '
        Me.lblEchoVnaSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSBCio3.Location = New System.Drawing.Point(8, 16)
        Me.lblEchoVnaSBCio3.Name = "lblEchoVnaSBCio3"
        Me.lblEchoVnaSBCio3.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSBCio3.TabIndex = 281
        Me.lblEchoVnaSBCio3.Text = "Last From"
        Me.lblEchoVnaSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSBCio3.valrevexDpArrayIndex = 2
        Me.lblEchoVnaSBCio3.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSBCio3.valrevexGrpIndex = 4
        '
        'EchoVportSBCio3
        '
        Me.EchoVportSBCio3.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSBCio3.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSBCio3.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.EchoVportSBCio3.Location = New System.Drawing.Point(148, 16)
        Me.EchoVportSBCio3.Name = "EchoVportSBCio3"
        Me.EchoVportSBCio3.Size = New System.Drawing.Size(48, 21)
        Me.EchoVportSBCio3.TabIndex = 283
        Me.EchoVportSBCio3.Text = "-"
        Me.EchoVportSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSBCio3.valrevexDisableBackColor = False
        Me.EchoVportSBCio3.valrevexDisableText = False
        Me.EchoVportSBCio3.valrevexDpArrayIndex = 4
        Me.EchoVportSBCio3.valrevexDpName = "EchoVport"
        Me.EchoVportSBCio3.valrevexGrpIndex = 4
        '
        'lblAgeSBCio3
        '
        Me.lblAgeSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio3.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio3.Name = "lblAgeSBCio3"
        Me.lblAgeSBCio3.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio3.TabIndex = 284
        Me.lblAgeSBCio3.Text = "Age"
        Me.lblAgeSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSBCio3.valrevexDpArrayIndex = 2
        Me.lblAgeSBCio3.valrevexDpName = "Age"
        Me.lblAgeSBCio3.valrevexGrpIndex = 4
        '
        'AgeSBCio3
        '
        Me.AgeSBCio3.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSBCio3.ForeColor = System.Drawing.Color.Black
        Me.AgeSBCio3.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.AgeSBCio3.Location = New System.Drawing.Point(96, 39)
        Me.AgeSBCio3.Name = "AgeSBCio3"
        Me.AgeSBCio3.Size = New System.Drawing.Size(100, 21)
        Me.AgeSBCio3.TabIndex = 285
        Me.AgeSBCio3.Text = "-"
        Me.AgeSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSBCio3.valrevexDisableBackColor = False
        Me.AgeSBCio3.valrevexDisableText = False
        Me.AgeSBCio3.valrevexDpArrayIndex = 4
        Me.AgeSBCio3.valrevexDpName = "Age"
        Me.AgeSBCio3.valrevexGrpIndex = 4
        '
        'PeriodSBCio3
        '
        Me.PeriodSBCio3.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSBCio3.ForeColor = System.Drawing.Color.Black
        Me.PeriodSBCio3.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.PeriodSBCio3.Location = New System.Drawing.Point(96, 62)
        Me.PeriodSBCio3.Name = "PeriodSBCio3"
        Me.PeriodSBCio3.Size = New System.Drawing.Size(100, 21)
        Me.PeriodSBCio3.TabIndex = 213
        Me.PeriodSBCio3.Text = "-"
        Me.PeriodSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSBCio3.valrevexDisableBackColor = False
        Me.PeriodSBCio3.valrevexDisableText = False
        Me.PeriodSBCio3.valrevexDpArrayIndex = 4
        Me.PeriodSBCio3.valrevexDpName = "Period"
        Me.PeriodSBCio3.valrevexGrpIndex = 4
        '
        'lblPeriodSBCio3
        '
        Me.lblPeriodSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSBCio3.Location = New System.Drawing.Point(8, 62)
        Me.lblPeriodSBCio3.Name = "lblPeriodSBCio3"
        Me.lblPeriodSBCio3.Size = New System.Drawing.Size(121, 21)
        Me.lblPeriodSBCio3.TabIndex = 68
        Me.lblPeriodSBCio3.Text = "Period"
        Me.lblPeriodSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodSBCio3.valrevexDpArrayIndex = 2
        Me.lblPeriodSBCio3.valrevexDpName = "Period"
        Me.lblPeriodSBCio3.valrevexGrpIndex = 4
        '
        'LosDelaySB3
        '
        Me.LosDelaySB3.BackColor = System.Drawing.SystemColors.Window
        Me.LosDelaySB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LosDelaySB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LosDelaySB3.ForeColor = System.Drawing.Color.Black
        Me.LosDelaySB3.FormatToType = valrevexComboBox.FormatType.None
        Me.LosDelaySB3.ItemHeight = 13
        Me.LosDelaySB3.Location = New System.Drawing.Point(328, 40)
        Me.LosDelaySB3.MaxDropDownItems = 30
        Me.LosDelaySB3.Name = "LosDelaySB3"
        Me.LosDelaySB3.Size = New System.Drawing.Size(100, 21)
        Me.LosDelaySB3.TabIndex = 288
        Me.LosDelaySB3.ValuesToDiscard = Nothing
        Me.LosDelaySB3.ValuesToKeep = Nothing
        Me.LosDelaySB3.valrevexDisableText = False
        Me.LosDelaySB3.valrevexDpAdditionalValue = Nothing
        Me.LosDelaySB3.valrevexDpArrayIndex = 2
        Me.LosDelaySB3.valrevexDpMax = 0
        Me.LosDelaySB3.valrevexDpMin = 0
        Me.LosDelaySB3.valrevexDpName = "LosDelay"
        Me.LosDelaySB3.valrevexGrpIndex = 5
        '
        'lblLosDelaySB3
        '
        Me.lblLosDelaySB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLosDelaySB3.Location = New System.Drawing.Point(248, 40)
        Me.lblLosDelaySB3.Name = "lblLosDelaySB3"
        Me.lblLosDelaySB3.Size = New System.Drawing.Size(96, 21)
        Me.lblLosDelaySB3.TabIndex = 69
        Me.lblLosDelaySB3.Text = "LOS Delay"
        Me.lblLosDelaySB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLosDelaySB3.valrevexDpArrayIndex = 2
        Me.lblLosDelaySB3.valrevexDpName = "LosDelay"
        Me.lblLosDelaySB3.valrevexGrpIndex = 5
        '
        'LOSAlertSB3
        '
        Me.LOSAlertSB3.BackColor = System.Drawing.SystemColors.Control
        Me.LOSAlertSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LOSAlertSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSAlertSB3.ForeColor = System.Drawing.Color.Black
        Me.LOSAlertSB3.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.LOSAlertSB3.Location = New System.Drawing.Point(328, 16)
        Me.LOSAlertSB3.Name = "LOSAlertSB3"
        Me.LOSAlertSB3.Size = New System.Drawing.Size(100, 21)
        Me.LOSAlertSB3.TabIndex = 287
        Me.LOSAlertSB3.Text = "-"
        Me.LOSAlertSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LOSAlertSB3.valrevexDisableBackColor = False
        Me.LOSAlertSB3.valrevexDisableText = False
        Me.LOSAlertSB3.valrevexDpArrayIndex = 2
        Me.LOSAlertSB3.valrevexDpName = "LOSAlert"
        Me.LOSAlertSB3.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB3
        '
        Me.lblLOSAlertSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSAlertSB3.Location = New System.Drawing.Point(248, 16)
        Me.lblLOSAlertSB3.Name = "lblLOSAlertSB3"
        Me.lblLOSAlertSB3.Size = New System.Drawing.Size(88, 21)
        Me.lblLOSAlertSB3.TabIndex = 286
        Me.lblLOSAlertSB3.Text = "LOS Status"
        Me.lblLOSAlertSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSAlertSB3.valrevexDpArrayIndex = 2
        Me.lblLOSAlertSB3.valrevexDpName = "LOSAlert"
        Me.lblLOSAlertSB3.valrevexGrpIndex = 5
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
        Me.LOSState4SB3.ValuesToDiscard = Nothing
        Me.LOSState4SB3.ValuesToKeep = Nothing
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
        Me.LOSState3SB3.ValuesToDiscard = Nothing
        Me.LOSState3SB3.ValuesToKeep = Nothing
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
        Me.LOSState2SB3.ValuesToDiscard = Nothing
        Me.LOSState2SB3.ValuesToKeep = Nothing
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
        Me.LOSState1SB3.ValuesToDiscard = Nothing
        Me.LOSState1SB3.ValuesToKeep = Nothing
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
        Me.AlarmCct12.ValuesToDiscard = Nothing
        Me.AlarmCct12.ValuesToKeep = Nothing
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
        Me.AlarmCct11.ValuesToDiscard = Nothing
        Me.AlarmCct11.ValuesToKeep = Nothing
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
        Me.AlarmCct10.ValuesToDiscard = Nothing
        Me.AlarmCct10.ValuesToKeep = Nothing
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
        Me.AlarmCct9.ValuesToDiscard = Nothing
        Me.AlarmCct9.ValuesToKeep = Nothing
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
        Me.ForceInCct4SB3.ValuesToDiscard = Nothing
        Me.ForceInCct4SB3.ValuesToKeep = Nothing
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
        Me.ForceInCct2SB3.ValuesToDiscard = Nothing
        Me.ForceInCct2SB3.ValuesToKeep = Nothing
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
        Me.ForceInCct1SB3.ValuesToDiscard = Nothing
        Me.ForceInCct1SB3.ValuesToKeep = Nothing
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
        Me.CurrentOutput12.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.CurrentOutput12.Location = New System.Drawing.Point(360, 54)
        Me.CurrentOutput12.Name = "CurrentOutput12"
        Me.CurrentOutput12.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput12.TabIndex = 152
        Me.CurrentOutput12.Text = "-"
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
        Me.CurrentOutput11.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.CurrentOutput11.Location = New System.Drawing.Point(272, 54)
        Me.CurrentOutput11.Name = "CurrentOutput11"
        Me.CurrentOutput11.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput11.TabIndex = 151
        Me.CurrentOutput11.Text = "-"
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
        Me.CurrentOutput10.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.CurrentOutput10.Location = New System.Drawing.Point(184, 54)
        Me.CurrentOutput10.Name = "CurrentOutput10"
        Me.CurrentOutput10.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput10.TabIndex = 150
        Me.CurrentOutput10.Text = "-"
        Me.CurrentOutput10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput10.valrevexDisableBackColor = False
        Me.CurrentOutput10.valrevexDisableText = False
        Me.CurrentOutput10.valrevexDpArrayIndex = 2
        Me.CurrentOutput10.valrevexDpName = "CurrOutputCct2"
        Me.CurrentOutput10.valrevexGrpIndex = 5
        '
        'CurrentOutput9
        '
        Me.CurrentOutput9.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput9.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput9.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.CurrentOutput9.Location = New System.Drawing.Point(96, 54)
        Me.CurrentOutput9.Name = "CurrentOutput9"
        Me.CurrentOutput9.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput9.TabIndex = 149
    End Sub

#End Region
End Class
