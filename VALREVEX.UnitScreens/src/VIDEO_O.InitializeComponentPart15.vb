Imports System.ComponentModel
Imports VALREVEX
Imports valrevexObjects
Imports VALREVEX.Code
Imports VALREVEX.Commands
Imports VALREVEX.CommandAttribute
Imports ValrevexControls

Partial Public Class VIDEO_O
	Inherits UnitBaseControl

#Region "Designer Code — Imported Against Regeneration"
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart15()
        '
        'CurrentOutput12
        '
        CurrentOutput12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput12.ForeColor = System.Drawing.Color.Black
        CurrentOutput12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentOutput12.Location = New System.Drawing.Point(360, 54)
        CurrentOutput12.Name = "CurrentOutput12"
        CurrentOutput12.Size = New System.Drawing.Size(85, 21)
        CurrentOutput12.TabIndex = 152
        CurrentOutput12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput12.valrevexDisableBackColor = False
        CurrentOutput12.valrevexDisableText = False
        CurrentOutput12.valrevexDpArrayIndex = 2
        CurrentOutput12.valrevexDpName = "CurrOutputCct4"
        CurrentOutput12.valrevexGrpIndex = 5
        '
        'CurrentOutput11
        '
        CurrentOutput11.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput11.ForeColor = System.Drawing.Color.Black
        CurrentOutput11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentOutput11.Location = New System.Drawing.Point(272, 54)
        CurrentOutput11.Name = "CurrentOutput11"
        CurrentOutput11.Size = New System.Drawing.Size(85, 21)
        CurrentOutput11.TabIndex = 151
        CurrentOutput11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput11.valrevexDisableBackColor = False
        CurrentOutput11.valrevexDisableText = False
        CurrentOutput11.valrevexDpArrayIndex = 2
        CurrentOutput11.valrevexDpName = "CurrOutputCct3"
        CurrentOutput11.valrevexGrpIndex = 5
        '
        'CurrentOutput10
        '
        CurrentOutput10.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput10.ForeColor = System.Drawing.Color.Black
        CurrentOutput10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentOutput10.Location = New System.Drawing.Point(184, 54)
        CurrentOutput10.Name = "CurrentOutput10"
        CurrentOutput10.Size = New System.Drawing.Size(85, 21)
        CurrentOutput10.TabIndex = 150
        CurrentOutput10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput10.valrevexDisableBackColor = False
        CurrentOutput10.valrevexDisableText = False
        CurrentOutput10.valrevexDpArrayIndex = 2
        CurrentOutput10.valrevexDpName = "CurrOutputCct2"
        CurrentOutput10.valrevexGrpIndex = 5
        '
        'CurrentOutput9
        '
        CurrentOutput9.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput9.ForeColor = System.Drawing.Color.Black
        CurrentOutput9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentOutput9.Location = New System.Drawing.Point(96, 54)
        CurrentOutput9.Name = "CurrentOutput9"
        CurrentOutput9.Size = New System.Drawing.Size(85, 21)
        CurrentOutput9.TabIndex = 149
        CurrentOutput9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentOutput9.valrevexDisableBackColor = False
        CurrentOutput9.valrevexDisableText = False
        CurrentOutput9.valrevexDpArrayIndex = 2
        CurrentOutput9.valrevexDpName = "CurrOutputCct1"
        CurrentOutput9.valrevexGrpIndex = 5
        lblCct12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCct12.Location = New System.Drawing.Point(360, 16)
        lblCct12.Name = "lblCct12"
        lblCct12.Size = New System.Drawing.Size(85, 16)
        lblCct12.TabIndex = 148
        lblCct12.Text = "12"
        lblCct12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput12
        '
        CurrentInput12.BackColor = System.Drawing.SystemColors.Control
        CurrentInput12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput12.ForeColor = System.Drawing.Color.Black
        CurrentInput12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentInput12.Location = New System.Drawing.Point(360, 32)
        CurrentInput12.Name = "CurrentInput12"
        CurrentInput12.Size = New System.Drawing.Size(85, 21)
        CurrentInput12.TabIndex = 147
        CurrentInput12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentInput12.valrevexDisableBackColor = False
        CurrentInput12.valrevexDisableText = False
        CurrentInput12.valrevexDpArrayIndex = 11
        CurrentInput12.valrevexDpName = "CurrentInput"
        CurrentInput12.valrevexGrpIndex = 5
        lblCct11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCct11.Location = New System.Drawing.Point(272, 16)
        lblCct11.Name = "lblCct11"
        lblCct11.Size = New System.Drawing.Size(85, 16)
        lblCct11.TabIndex = 146
        lblCct11.Text = "11"
        lblCct11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput11
        '
        CurrentInput11.BackColor = System.Drawing.SystemColors.Control
        CurrentInput11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput11.ForeColor = System.Drawing.Color.Black
        CurrentInput11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentInput11.Location = New System.Drawing.Point(272, 32)
        CurrentInput11.Name = "CurrentInput11"
        CurrentInput11.Size = New System.Drawing.Size(85, 21)
        CurrentInput11.TabIndex = 145
        CurrentInput11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentInput11.valrevexDisableBackColor = False
        CurrentInput11.valrevexDisableText = False
        CurrentInput11.valrevexDpArrayIndex = 10
        CurrentInput11.valrevexDpName = "CurrentInput"
        CurrentInput11.valrevexGrpIndex = 5
        lblCct10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCct10.Location = New System.Drawing.Point(184, 16)
        lblCct10.Name = "lblCct10"
        lblCct10.Size = New System.Drawing.Size(85, 16)
        lblCct10.TabIndex = 144
        lblCct10.Text = "10"
        lblCct10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput10
        '
        CurrentInput10.BackColor = System.Drawing.SystemColors.Control
        CurrentInput10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput10.ForeColor = System.Drawing.Color.Black
        CurrentInput10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentInput10.Location = New System.Drawing.Point(184, 32)
        CurrentInput10.Name = "CurrentInput10"
        CurrentInput10.Size = New System.Drawing.Size(85, 21)
        CurrentInput10.TabIndex = 143
        CurrentInput10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentInput10.valrevexDisableBackColor = False
        CurrentInput10.valrevexDisableText = False
        CurrentInput10.valrevexDpArrayIndex = 9
        CurrentInput10.valrevexDpName = "CurrentInput"
        CurrentInput10.valrevexGrpIndex = 5
        lblCctSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCctSB3.Location = New System.Drawing.Point(7, 16)
        lblCctSB3.Name = "lblCctSB3"
        lblCctSB3.Size = New System.Drawing.Size(97, 16)
        lblCctSB3.TabIndex = 142
        lblCctSB3.Text = "Circuit #"
        lblCctSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblCct9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCct9.Location = New System.Drawing.Point(96, 16)
        lblCct9.Name = "lblCct9"
        lblCct9.Size = New System.Drawing.Size(85, 16)
        lblCct9.TabIndex = 141
        lblCct9.Text = "9"
        lblCct9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput9
        '
        CurrentInput9.BackColor = System.Drawing.SystemColors.Control
        CurrentInput9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput9.ForeColor = System.Drawing.Color.Black
        CurrentInput9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        CurrentInput9.Location = New System.Drawing.Point(96, 32)
        CurrentInput9.Name = "CurrentInput9"
        CurrentInput9.Size = New System.Drawing.Size(85, 21)
        CurrentInput9.TabIndex = 82
        CurrentInput9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CurrentInput9.valrevexDisableBackColor = False
        CurrentInput9.valrevexDisableText = False
        CurrentInput9.valrevexDpArrayIndex = 8
        CurrentInput9.valrevexDpName = "CurrentInput"
        CurrentInput9.valrevexGrpIndex = 5
        '
        'lblAlarm3
        '
        lblAlarm3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAlarm3.Location = New System.Drawing.Point(7, 76)
        lblAlarm3.Name = "lblAlarm3"
        lblAlarm3.Size = New System.Drawing.Size(96, 21)
        lblAlarm3.TabIndex = 73
        lblAlarm3.Text = "Alarm"
        lblAlarm3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblAlarm3.valrevexDpName = "AlarmEnableCct1"
        lblAlarm3.valrevexGrpIndex = 5
        '
        'lblCurrentOutput3
        '
        lblCurrentOutput3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCurrentOutput3.Location = New System.Drawing.Point(7, 54)
        lblCurrentOutput3.Name = "lblCurrentOutput3"
        lblCurrentOutput3.Size = New System.Drawing.Size(96, 21)
        lblCurrentOutput3.TabIndex = 72
        lblCurrentOutput3.Text = "Unit Output"
        lblCurrentOutput3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblCurrentOutput3.valrevexDpArrayIndex = 2
        lblCurrentOutput3.valrevexDpName = "CurrOutputCct1"
        lblCurrentOutput3.valrevexGrpIndex = 5
        '
        'lblCurrentInput3
        '
        lblCurrentInput3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCurrentInput3.Location = New System.Drawing.Point(7, 32)
        lblCurrentInput3.Name = "lblCurrentInput3"
        lblCurrentInput3.Size = New System.Drawing.Size(96, 21)
        lblCurrentInput3.TabIndex = 71
        lblCurrentInput3.Text = "Unit Input"
        lblCurrentInput3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblCurrentInput3.valrevexDpName = "CurrentInput"
        lblCurrentInput3.valrevexGrpIndex = 5
        '
        'ForceOutCct4SB3
        '
        ForceOutCct4SB3.BackColor = System.Drawing.SystemColors.Window
        ForceOutCct4SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ForceOutCct4SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForceOutCct4SB3.ForeColor = System.Drawing.Color.Black
        ForceOutCct4SB3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        ForceOutCct4SB3.ItemHeight = 13
        ForceOutCct4SB3.Location = New System.Drawing.Point(360, 98)
        ForceOutCct4SB3.MaxDropDownItems = 15
        ForceOutCct4SB3.Name = "ForceOutCct4SB3"
        ForceOutCct4SB3.Size = New System.Drawing.Size(85, 21)
        ForceOutCct4SB3.TabIndex = 220
        ForceOutCct4SB3.valrevexDisableText = False
        ForceOutCct4SB3.valrevexDpAdditionalValue = Nothing
        ForceOutCct4SB3.valrevexDpArrayIndex = 2
        ForceOutCct4SB3.valrevexDpMax = 0
        ForceOutCct4SB3.valrevexDpMin = 0
        ForceOutCct4SB3.valrevexDpName = "ForceOutCct4"
        ForceOutCct4SB3.valrevexGrpIndex = 5
        '
        'ForceOutCct2SB3
        '
        ForceOutCct2SB3.BackColor = System.Drawing.SystemColors.Window
        ForceOutCct2SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ForceOutCct2SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForceOutCct2SB3.ForeColor = System.Drawing.Color.Black
        ForceOutCct2SB3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        ForceOutCct2SB3.ItemHeight = 13
        ForceOutCct2SB3.Location = New System.Drawing.Point(184, 98)
        ForceOutCct2SB3.MaxDropDownItems = 15
        ForceOutCct2SB3.Name = "ForceOutCct2SB3"
        ForceOutCct2SB3.Size = New System.Drawing.Size(85, 21)
        ForceOutCct2SB3.TabIndex = 218
        ForceOutCct2SB3.valrevexDisableText = False
        ForceOutCct2SB3.valrevexDpAdditionalValue = Nothing
        ForceOutCct2SB3.valrevexDpArrayIndex = 2
        ForceOutCct2SB3.valrevexDpMax = 0
        ForceOutCct2SB3.valrevexDpMin = 0
        ForceOutCct2SB3.valrevexDpName = "ForceOutCct2"
        ForceOutCct2SB3.valrevexGrpIndex = 5
        '
        'ForceOutCct1SB3
        '
        ForceOutCct1SB3.BackColor = System.Drawing.SystemColors.Window
        ForceOutCct1SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ForceOutCct1SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForceOutCct1SB3.ForeColor = System.Drawing.Color.Black
        ForceOutCct1SB3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        ForceOutCct1SB3.ItemHeight = 13
        ForceOutCct1SB3.Location = New System.Drawing.Point(96, 98)
        ForceOutCct1SB3.MaxDropDownItems = 15
        ForceOutCct1SB3.Name = "ForceOutCct1SB3"
        ForceOutCct1SB3.Size = New System.Drawing.Size(85, 21)
        ForceOutCct1SB3.TabIndex = 217
        ForceOutCct1SB3.valrevexDisableText = False
        ForceOutCct1SB3.valrevexDpAdditionalValue = Nothing
        ForceOutCct1SB3.valrevexDpArrayIndex = 2
        ForceOutCct1SB3.valrevexDpMax = 0
        ForceOutCct1SB3.valrevexDpMin = 0
        ForceOutCct1SB3.valrevexDpName = "ForceOutCct1"
        ForceOutCct1SB3.valrevexGrpIndex = 5
        '
        'lblForce3
        '
        lblForce3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblForce3.Location = New System.Drawing.Point(7, 98)
        lblForce3.Name = "lblForce3"
        lblForce3.Size = New System.Drawing.Size(96, 21)
        lblForce3.TabIndex = 74
        lblForce3.Text = "Force"
        lblForce3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblForce3.valrevexDpName = "ForceInCct1"
        lblForce3.valrevexGrpIndex = 5
        '
        'ForceInCct3SB3
        '
        ForceInCct3SB3.BackColor = System.Drawing.SystemColors.Window
        ForceInCct3SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ForceInCct3SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForceInCct3SB3.ForeColor = System.Drawing.Color.Black
        ForceInCct3SB3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        ForceInCct3SB3.ItemHeight = 13
        ForceInCct3SB3.Location = New System.Drawing.Point(272, 98)
        ForceInCct3SB3.MaxDropDownItems = 15
        ForceInCct3SB3.Name = "ForceInCct3SB3"
        ForceInCct3SB3.Size = New System.Drawing.Size(85, 21)
        ForceInCct3SB3.TabIndex = 155
        ForceInCct3SB3.valrevexDisableText = False
        ForceInCct3SB3.valrevexDpAdditionalValue = Nothing
        ForceInCct3SB3.valrevexDpArrayIndex = 2
        ForceInCct3SB3.valrevexDpMax = 0
        ForceInCct3SB3.valrevexDpMin = 0
        ForceInCct3SB3.valrevexDpName = "ForceInCct3"
        ForceInCct3SB3.valrevexGrpIndex = 5
        '
        'ForceOutCct3SB3
        '
        ForceOutCct3SB3.BackColor = System.Drawing.SystemColors.Window
        ForceOutCct3SB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ForceOutCct3SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ForceOutCct3SB3.ForeColor = System.Drawing.Color.Black
        ForceOutCct3SB3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        ForceOutCct3SB3.ItemHeight = 13
        ForceOutCct3SB3.Location = New System.Drawing.Point(272, 98)
        ForceOutCct3SB3.MaxDropDownItems = 15
        ForceOutCct3SB3.Name = "ForceOutCct3SB3"
        ForceOutCct3SB3.Size = New System.Drawing.Size(85, 21)
        ForceOutCct3SB3.TabIndex = 219
        ForceOutCct3SB3.valrevexDisableText = False
        ForceOutCct3SB3.valrevexDpAdditionalValue = Nothing
        ForceOutCct3SB3.valrevexDpArrayIndex = 2
        ForceOutCct3SB3.valrevexDpMax = 0
        ForceOutCct3SB3.valrevexDpMin = 0
        ForceOutCct3SB3.valrevexDpName = "ForceOutCct3"
        ForceOutCct3SB3.valrevexGrpIndex = 5
        '
        'grbInterfaceSB3
        '
        grbInterfaceSB3.Controls.Add(InterfaceTypeCIOSB3)
        grbInterfaceSB3.Controls.Add(lblInterfaceTypeCIOSB3)
        grbInterfaceSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbInterfaceSB3.Location = New System.Drawing.Point(1, 0)
        grbInterfaceSB3.Name = "grbInterfaceSB3"
        grbInterfaceSB3.Size = New System.Drawing.Size(453, 38)
        grbInterfaceSB3.TabIndex = 291
        grbInterfaceSB3.TabStop = False
        '
        'InterfaceTypeCIOSB3
        '
        InterfaceTypeCIOSB3.BackColor = System.Drawing.SystemColors.Control
        InterfaceTypeCIOSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        InterfaceTypeCIOSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InterfaceTypeCIOSB3.ForeColor = System.Drawing.Color.Black
        InterfaceTypeCIOSB3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        InterfaceTypeCIOSB3.Location = New System.Drawing.Point(224, 11)
        InterfaceTypeCIOSB3.Name = "InterfaceTypeCIOSB3"
        InterfaceTypeCIOSB3.Size = New System.Drawing.Size(100, 21)
        InterfaceTypeCIOSB3.TabIndex = 237
        InterfaceTypeCIOSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InterfaceTypeCIOSB3.valrevexDisableBackColor = False
        InterfaceTypeCIOSB3.valrevexDisableText = False
        InterfaceTypeCIOSB3.valrevexDpArrayIndex = 2
        InterfaceTypeCIOSB3.valrevexDpName = "InterfaceType"
        InterfaceTypeCIOSB3.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeCIOSB3
        '
        lblInterfaceTypeCIOSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInterfaceTypeCIOSB3.Location = New System.Drawing.Point(112, 11)
        lblInterfaceTypeCIOSB3.Name = "lblInterfaceTypeCIOSB3"
        lblInterfaceTypeCIOSB3.Size = New System.Drawing.Size(121, 21)
        lblInterfaceTypeCIOSB3.TabIndex = 236
        lblInterfaceTypeCIOSB3.Text = "Interface"
        lblInterfaceTypeCIOSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblInterfaceTypeCIOSB3.valrevexDpArrayIndex = 2
        lblInterfaceTypeCIOSB3.valrevexDpName = "InterfaceType"
        lblInterfaceTypeCIOSB3.valrevexGrpIndex = 4
        '
        'grbSBPacketStatus3
        '
        grbSBPacketStatus3.Controls.Add(EchoVnaSBCio3)
        grbSBPacketStatus3.Controls.Add(lblEchoVnaSBCio3)
        grbSBPacketStatus3.Controls.Add(EchoVportSBCio3)
        grbSBPacketStatus3.Controls.Add(lblAgeSBCio3)
        grbSBPacketStatus3.Controls.Add(AgeSBCio3)
        grbSBPacketStatus3.Controls.Add(PeriodSBCio3)
        grbSBPacketStatus3.Controls.Add(lblPeriodSBCio3)
        grbSBPacketStatus3.Controls.Add(LosDelaySB3)
        grbSBPacketStatus3.Controls.Add(lblLosDelaySB3)
        grbSBPacketStatus3.Controls.Add(LOSAlertSB3)
        grbSBPacketStatus3.Controls.Add(lblLOSAlertSB3)
        grbSBPacketStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbSBPacketStatus3.Location = New System.Drawing.Point(1, 52)
        grbSBPacketStatus3.Name = "grbSBPacketStatus3"
        grbSBPacketStatus3.Size = New System.Drawing.Size(453, 91)
        grbSBPacketStatus3.TabIndex = 293
        grbSBPacketStatus3.TabStop = False
        grbSBPacketStatus3.Text = "Packet Status"
        grbSBPacketStatus3.Visible = False
        '
        'EchoVnaSBCio3
        '
        EchoVnaSBCio3.BackColor = System.Drawing.SystemColors.Control
        EchoVnaSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVnaSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVnaSBCio3.ForeColor = System.Drawing.Color.Black
        EchoVnaSBCio3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        EchoVnaSBCio3.Location = New System.Drawing.Point(96, 16)
        EchoVnaSBCio3.Name = "EchoVnaSBCio3"
        EchoVnaSBCio3.Size = New System.Drawing.Size(48, 21)
        EchoVnaSBCio3.TabIndex = 282
        EchoVnaSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVnaSBCio3.valrevexDisableBackColor = False
        EchoVnaSBCio3.valrevexDisableText = False
        EchoVnaSBCio3.valrevexDpArrayIndex = 4
        EchoVnaSBCio3.valrevexDpName = "EchoVna"
        EchoVnaSBCio3.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio3
        '
        lblEchoVnaSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEchoVnaSBCio3.Location = New System.Drawing.Point(8, 16)
        lblEchoVnaSBCio3.Name = "lblEchoVnaSBCio3"
        lblEchoVnaSBCio3.Size = New System.Drawing.Size(97, 21)
        lblEchoVnaSBCio3.TabIndex = 281
        lblEchoVnaSBCio3.Text = "Last From"
        lblEchoVnaSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblEchoVnaSBCio3.valrevexDpArrayIndex = 2
        lblEchoVnaSBCio3.valrevexDpName = "EchoVna"
        lblEchoVnaSBCio3.valrevexGrpIndex = 4
        '
        'EchoVportSBCio3
        '
        EchoVportSBCio3.BackColor = System.Drawing.SystemColors.Control
        EchoVportSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVportSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVportSBCio3.ForeColor = System.Drawing.Color.Black
        EchoVportSBCio3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        EchoVportSBCio3.Location = New System.Drawing.Point(148, 16)
        EchoVportSBCio3.Name = "EchoVportSBCio3"
        EchoVportSBCio3.Size = New System.Drawing.Size(48, 21)
        EchoVportSBCio3.TabIndex = 283
        EchoVportSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVportSBCio3.valrevexDisableBackColor = False
        EchoVportSBCio3.valrevexDisableText = False
        EchoVportSBCio3.valrevexDpArrayIndex = 4
        EchoVportSBCio3.valrevexDpName = "EchoVport"
        EchoVportSBCio3.valrevexGrpIndex = 4
        '
        'lblAgeSBCio3
        '
        lblAgeSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAgeSBCio3.Location = New System.Drawing.Point(8, 39)
        lblAgeSBCio3.Name = "lblAgeSBCio3"
        lblAgeSBCio3.Size = New System.Drawing.Size(81, 21)
        lblAgeSBCio3.TabIndex = 284
        lblAgeSBCio3.Text = "Age"
        lblAgeSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblAgeSBCio3.valrevexDpArrayIndex = 2
        lblAgeSBCio3.valrevexDpName = "Age"
        lblAgeSBCio3.valrevexGrpIndex = 4
        '
        'AgeSBCio3
        '
        AgeSBCio3.BackColor = System.Drawing.SystemColors.Control
        AgeSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        AgeSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AgeSBCio3.ForeColor = System.Drawing.Color.Black
        AgeSBCio3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        AgeSBCio3.Location = New System.Drawing.Point(96, 39)
        AgeSBCio3.Name = "AgeSBCio3"
        AgeSBCio3.Size = New System.Drawing.Size(100, 21)
        AgeSBCio3.TabIndex = 285
        AgeSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AgeSBCio3.valrevexDisableBackColor = False
        AgeSBCio3.valrevexDisableText = False
        AgeSBCio3.valrevexDpArrayIndex = 4
        AgeSBCio3.valrevexDpName = "Age"
        AgeSBCio3.valrevexGrpIndex = 4
        '
        'PeriodSBCio3
        '
        PeriodSBCio3.BackColor = System.Drawing.SystemColors.Control
        PeriodSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PeriodSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PeriodSBCio3.ForeColor = System.Drawing.Color.Black
        PeriodSBCio3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        PeriodSBCio3.Location = New System.Drawing.Point(96, 62)
        PeriodSBCio3.Name = "PeriodSBCio3"
        PeriodSBCio3.Size = New System.Drawing.Size(100, 21)
        PeriodSBCio3.TabIndex = 213
        PeriodSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PeriodSBCio3.valrevexDisableBackColor = False
        PeriodSBCio3.valrevexDisableText = False
        PeriodSBCio3.valrevexDpArrayIndex = 4
        PeriodSBCio3.valrevexDpName = "Period"
        PeriodSBCio3.valrevexGrpIndex = 4
        '
        'lblPeriodSBCio3
        '
        lblPeriodSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPeriodSBCio3.Location = New System.Drawing.Point(8, 62)
        lblPeriodSBCio3.Name = "lblPeriodSBCio3"
        lblPeriodSBCio3.Size = New System.Drawing.Size(121, 21)
        lblPeriodSBCio3.TabIndex = 68
        lblPeriodSBCio3.Text = "Period"
        lblPeriodSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblPeriodSBCio3.valrevexDpArrayIndex = 2
        lblPeriodSBCio3.valrevexDpName = "Period"
        lblPeriodSBCio3.valrevexGrpIndex = 4
        '
        'LosDelaySB3
        '
        LosDelaySB3.BackColor = System.Drawing.SystemColors.Window
        LosDelaySB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        LosDelaySB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LosDelaySB3.ForeColor = System.Drawing.Color.Black
        LosDelaySB3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        LosDelaySB3.ItemHeight = 13
        LosDelaySB3.Location = New System.Drawing.Point(328, 40)
        LosDelaySB3.MaxDropDownItems = 15
        LosDelaySB3.Name = "LosDelaySB3"
        LosDelaySB3.Size = New System.Drawing.Size(100, 21)
        LosDelaySB3.TabIndex = 288
        LosDelaySB3.valrevexDisableText = False
        LosDelaySB3.valrevexDpAdditionalValue = Nothing
        LosDelaySB3.valrevexDpArrayIndex = 2
        LosDelaySB3.valrevexDpMax = 0
        LosDelaySB3.valrevexDpMin = 0
        LosDelaySB3.valrevexDpName = "LosDelay"
        LosDelaySB3.valrevexGrpIndex = 5
        '
        'lblLosDelaySB3
        '
        lblLosDelaySB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLosDelaySB3.Location = New System.Drawing.Point(248, 40)
        lblLosDelaySB3.Name = "lblLosDelaySB3"
        lblLosDelaySB3.Size = New System.Drawing.Size(96, 21)
        lblLosDelaySB3.TabIndex = 69
        lblLosDelaySB3.Text = "LOS @"
        lblLosDelaySB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLosDelaySB3.valrevexDpArrayIndex = 2
        lblLosDelaySB3.valrevexDpName = "LosDelay"
        lblLosDelaySB3.valrevexGrpIndex = 5
        '
        'LOSAlertSB3
        '
        LOSAlertSB3.BackColor = System.Drawing.SystemColors.Control
        LOSAlertSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LOSAlertSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOSAlertSB3.ForeColor = System.Drawing.Color.Black
        LOSAlertSB3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        LOSAlertSB3.Location = New System.Drawing.Point(328, 16)
        LOSAlertSB3.Name = "LOSAlertSB3"
        LOSAlertSB3.Size = New System.Drawing.Size(100, 21)
        LOSAlertSB3.TabIndex = 287
        LOSAlertSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LOSAlertSB3.valrevexDisableBackColor = False
        LOSAlertSB3.valrevexDisableText = False
        LOSAlertSB3.valrevexDpArrayIndex = 2
        LOSAlertSB3.valrevexDpName = "LOSAlert"
        LOSAlertSB3.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB3
        '
        lblLOSAlertSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLOSAlertSB3.Location = New System.Drawing.Point(248, 16)
        lblLOSAlertSB3.Name = "lblLOSAlertSB3"
        lblLOSAlertSB3.Size = New System.Drawing.Size(88, 21)
        lblLOSAlertSB3.TabIndex = 286
        lblLOSAlertSB3.Text = "LOS Status"
        lblLOSAlertSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLOSAlertSB3.valrevexDpArrayIndex = 2
        lblLOSAlertSB3.valrevexDpName = "LOSAlert"
        lblLOSAlertSB3.valrevexGrpIndex = 5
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
        'XTimeSB4
        '
        XTimeSB4.BackColor = System.Drawing.SystemColors.Window
        XTimeSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        XTimeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XTimeSB4.ForeColor = System.Drawing.Color.Black
        XTimeSB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        XTimeSB4.ItemHeight = 13
        XTimeSB4.Location = New System.Drawing.Point(112, 19)
        XTimeSB4.MaxDropDownItems = 15
        XTimeSB4.Name = "XTimeSB4"
        XTimeSB4.Size = New System.Drawing.Size(100, 21)
        XTimeSB4.TabIndex = 233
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
        UpdatePeriodicSB4.valrevexDisableBackColor = False
        UpdatePeriodicSB4.valrevexDisableText = False
        UpdatePeriodicSB4.valrevexDpArrayIndex = 3
        UpdatePeriodicSB4.valrevexDpName = "UpdatePeriodic"
        UpdatePeriodicSB4.valrevexGrpIndex = 5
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

    End Sub
#End Region
End Class
