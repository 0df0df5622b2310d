Imports ValrevexBaseUnit
Imports valrevexLib
Imports Defs


Partial Public Class VIDEO_I
    Inherits UnitBaseControl

#Region " Component Designer generated code "


    '**********************************************************************************
    '   InitializeComponent
    '**********************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        '
        'CurrentOutput10
        '
        CurrentOutput10.valrevexGrpIndex = 5
        '
        'CurrentOutput9
        '
        CurrentOutput9.BackColor = System.Drawing.SystemColors.Control
        CurrentOutput9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentOutput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentOutput9.ForeColor = System.Drawing.Color.Black
        CurrentOutput9.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.CurrentOutput9.Location = New System.Drawing.Point(96, 54)
        Me.CurrentOutput9.Name = "CurrentOutput9"
        Me.CurrentOutput9.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput9.TabIndex = 149
        Me.CurrentOutput9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput9.valrevexDisableBackColor = False
        Me.CurrentOutput9.valrevexDisableText = False
        Me.CurrentOutput9.valrevexDpArrayIndex = 2
        Me.CurrentOutput9.valrevexDpName = "CurrOutputCct1"
        Me.CurrentOutput9.valrevexGrpIndex = 5
        '
        'lblCct12
        '
        Me.lblCct12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct12.Location = New System.Drawing.Point(360, 16)
        Me.lblCct12.Name = "lblCct12"
        Me.lblCct12.Size = New System.Drawing.Size(85, 16)
        Me.lblCct12.TabIndex = 148
        Me.lblCct12.Text = "12"
        Me.lblCct12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput12
        '
        CurrentInput12.BackColor = System.Drawing.SystemColors.Control
        CurrentInput12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput12.ForeColor = System.Drawing.Color.Black
        CurrentInput12.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.CurrentInput12.Location = New System.Drawing.Point(360, 32)
        Me.CurrentInput12.Name = "CurrentInput12"
        Me.CurrentInput12.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput12.TabIndex = 147
        Me.CurrentInput12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput12.valrevexDisableBackColor = False
        Me.CurrentInput12.valrevexDisableText = False
        Me.CurrentInput12.valrevexDpArrayIndex = 11
        Me.CurrentInput12.valrevexDpName = "CurrentInput"
        Me.CurrentInput12.valrevexGrpIndex = 5
        '
        'lblCct11
        '
        Me.lblCct11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct11.Location = New System.Drawing.Point(272, 16)
        Me.lblCct11.Name = "lblCct11"
        Me.lblCct11.Size = New System.Drawing.Size(85, 16)
        Me.lblCct11.TabIndex = 146
        Me.lblCct11.Text = "11"
        Me.lblCct11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput11
        '
        CurrentInput11.BackColor = System.Drawing.SystemColors.Control
        CurrentInput11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput11.ForeColor = System.Drawing.Color.Black
        CurrentInput11.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.CurrentInput11.Location = New System.Drawing.Point(272, 32)
        Me.CurrentInput11.Name = "CurrentInput11"
        Me.CurrentInput11.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput11.TabIndex = 145
        Me.CurrentInput11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput11.valrevexDisableBackColor = False
        Me.CurrentInput11.valrevexDisableText = False
        Me.CurrentInput11.valrevexDpArrayIndex = 10
        Me.CurrentInput11.valrevexDpName = "CurrentInput"
        Me.CurrentInput11.valrevexGrpIndex = 5
        '
        'lblCct10
        '
        Me.lblCct10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct10.Location = New System.Drawing.Point(184, 16)
        Me.lblCct10.Name = "lblCct10"
        Me.lblCct10.Size = New System.Drawing.Size(85, 16)
        Me.lblCct10.TabIndex = 144
        Me.lblCct10.Text = "10"
        Me.lblCct10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput10
        '
        CurrentInput10.BackColor = System.Drawing.SystemColors.Control
        CurrentInput10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput10.ForeColor = System.Drawing.Color.Black
        CurrentInput10.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.CurrentInput10.Location = New System.Drawing.Point(184, 32)
        Me.CurrentInput10.Name = "CurrentInput10"
        Me.CurrentInput10.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput10.TabIndex = 143
        Me.CurrentInput10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput10.valrevexDisableBackColor = False
        Me.CurrentInput10.valrevexDisableText = False
        Me.CurrentInput10.valrevexDpArrayIndex = 9
        Me.CurrentInput10.valrevexDpName = "CurrentInput"
        Me.CurrentInput10.valrevexGrpIndex = 5
        '
        'lblCctSB3
        '
        Me.lblCctSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctSB3.Location = New System.Drawing.Point(7, 16)
        Me.lblCctSB3.Name = "lblCctSB3"
        Me.lblCctSB3.Size = New System.Drawing.Size(97, 16)
        Me.lblCctSB3.TabIndex = 142
        Me.lblCctSB3.Text = "Circuit #"
        Me.lblCctSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCct9
        '
        Me.lblCct9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct9.Location = New System.Drawing.Point(96, 16)
        Me.lblCct9.Name = "lblCct9"
        Me.lblCct9.Size = New System.Drawing.Size(85, 16)
        Me.lblCct9.TabIndex = 141
        Me.lblCct9.Text = "9"
        Me.lblCct9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput9
        '
        CurrentInput9.BackColor = System.Drawing.SystemColors.Control
        CurrentInput9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        CurrentInput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CurrentInput9.ForeColor = System.Drawing.Color.Black
        CurrentInput9.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.CurrentInput9.Location = New System.Drawing.Point(96, 32)
        Me.CurrentInput9.Name = "CurrentInput9"
        Me.CurrentInput9.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput9.TabIndex = 82
        Me.CurrentInput9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput9.valrevexDisableBackColor = False
        Me.CurrentInput9.valrevexDisableText = False
        Me.CurrentInput9.valrevexDpArrayIndex = 8
        Me.CurrentInput9.valrevexDpName = "CurrentInput"
        Me.CurrentInput9.valrevexGrpIndex = 5
        '
        'lblAlarm3
        '
        lblAlarm3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarm3.Location = New System.Drawing.Point(7, 76)
        Me.lblAlarm3.Name = "lblAlarm3"
        Me.lblAlarm3.Size = New System.Drawing.Size(96, 21)
        Me.lblAlarm3.TabIndex = 73
        lblAlarm3.Text = "Alarm"
        lblAlarm3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblAlarm3.valrevexDpName = "AlarmEnableCct1"
        lblAlarm3.valrevexGrpIndex = 5
        '
        'lblCurrentOutput3
        '
        lblCurrentOutput3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentOutput3.Location = New System.Drawing.Point(7, 54)
        Me.lblCurrentOutput3.Name = "lblCurrentOutput3"
        Me.lblCurrentOutput3.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentOutput3.TabIndex = 72
        lblCurrentOutput3.Text = "Unit Output"
        lblCurrentOutput3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblCurrentOutput3.valrevexDpArrayIndex = 2
        lblCurrentOutput3.valrevexDpName = "CurrOutputCct1"
        lblCurrentOutput3.valrevexGrpIndex = 5
        '
        'lblCurrentInput3
        '
        lblCurrentInput3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentInput3.Location = New System.Drawing.Point(7, 32)
        Me.lblCurrentInput3.Name = "lblCurrentInput3"
        Me.lblCurrentInput3.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentInput3.TabIndex = 71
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
        ForceOutCct4SB3.FormatToType = valrevexComboBox.FormatType.None
        ForceOutCct4SB3.ItemHeight = 13
        Me.ForceOutCct4SB3.Location = New System.Drawing.Point(360, 98)
        Me.ForceOutCct4SB3.MaxDropDownItems = 15
        Me.ForceOutCct4SB3.Name = "ForceOutCct4SB3"
        Me.ForceOutCct4SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct4SB3.TabIndex = 220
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
        ForceOutCct2SB3.FormatToType = valrevexComboBox.FormatType.None
        ForceOutCct2SB3.ItemHeight = 13
        Me.ForceOutCct2SB3.Location = New System.Drawing.Point(184, 98)
        Me.ForceOutCct2SB3.MaxDropDownItems = 15
        Me.ForceOutCct2SB3.Name = "ForceOutCct2SB3"
        Me.ForceOutCct2SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct2SB3.TabIndex = 218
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
        ForceOutCct1SB3.FormatToType = valrevexComboBox.FormatType.None
        ForceOutCct1SB3.ItemHeight = 13
        Me.ForceOutCct1SB3.Location = New System.Drawing.Point(96, 98)
        Me.ForceOutCct1SB3.MaxDropDownItems = 15
        Me.ForceOutCct1SB3.Name = "ForceOutCct1SB3"
        Me.ForceOutCct1SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct1SB3.TabIndex = 217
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
        Me.lblForce3.Location = New System.Drawing.Point(7, 98)
        Me.lblForce3.Name = "lblForce3"
        Me.lblForce3.Size = New System.Drawing.Size(96, 21)
        Me.lblForce3.TabIndex = 74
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
        ForceInCct3SB3.FormatToType = valrevexComboBox.FormatType.None
        ForceInCct3SB3.ItemHeight = 13
        Me.ForceInCct3SB3.Location = New System.Drawing.Point(272, 98)
        Me.ForceInCct3SB3.MaxDropDownItems = 15
        Me.ForceInCct3SB3.Name = "ForceInCct3SB3"
        Me.ForceInCct3SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct3SB3.TabIndex = 155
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
        ForceOutCct3SB3.FormatToType = valrevexComboBox.FormatType.None
        ForceOutCct3SB3.ItemHeight = 13
        Me.ForceOutCct3SB3.Location = New System.Drawing.Point(272, 98)
        Me.ForceOutCct3SB3.MaxDropDownItems = 15
        Me.ForceOutCct3SB3.Name = "ForceOutCct3SB3"
        Me.ForceOutCct3SB3.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct3SB3.TabIndex = 219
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
        InterfaceTypeCIOSB3.BackColor = System.Drawing.SystemColors.Control
        InterfaceTypeCIOSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        InterfaceTypeCIOSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InterfaceTypeCIOSB3.ForeColor = System.Drawing.Color.Black
        InterfaceTypeCIOSB3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.InterfaceTypeCIOSB3.Location = New System.Drawing.Point(224, 11)
        Me.InterfaceTypeCIOSB3.Name = "InterfaceTypeCIOSB3"
        Me.InterfaceTypeCIOSB3.Size = New System.Drawing.Size(100, 21)
        Me.InterfaceTypeCIOSB3.TabIndex = 237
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
        lblInterfaceTypeCIOSB3.valrevexDpArrayIndex = 2
        lblInterfaceTypeCIOSB3.valrevexDpName = "InterfaceType"
        lblInterfaceTypeCIOSB3.valrevexGrpIndex = 4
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
        EchoVnaSBCio3.BackColor = System.Drawing.SystemColors.Control
        EchoVnaSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVnaSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVnaSBCio3.ForeColor = System.Drawing.Color.Black
        EchoVnaSBCio3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.EchoVnaSBCio3.Location = New System.Drawing.Point(96, 16)
        Me.EchoVnaSBCio3.Name = "EchoVnaSBCio3"
        Me.EchoVnaSBCio3.Size = New System.Drawing.Size(48, 21)
        Me.EchoVnaSBCio3.TabIndex = 282
        Me.EchoVnaSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSBCio3.valrevexDisableBackColor = False
        Me.EchoVnaSBCio3.valrevexDisableText = False
        Me.EchoVnaSBCio3.valrevexDpArrayIndex = 4
        Me.EchoVnaSBCio3.valrevexDpName = "EchoVna"
        Me.EchoVnaSBCio3.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio3
        '
        lblEchoVnaSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSBCio3.Location = New System.Drawing.Point(8, 16)
        Me.lblEchoVnaSBCio3.Name = "lblEchoVnaSBCio3"
        Me.lblEchoVnaSBCio3.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSBCio3.TabIndex = 281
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
        EchoVportSBCio3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.EchoVportSBCio3.Location = New System.Drawing.Point(148, 16)
        Me.EchoVportSBCio3.Name = "EchoVportSBCio3"
        Me.EchoVportSBCio3.Size = New System.Drawing.Size(48, 21)
        Me.EchoVportSBCio3.TabIndex = 283
        Me.EchoVportSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSBCio3.valrevexDisableBackColor = False
        Me.EchoVportSBCio3.valrevexDisableText = False
        Me.EchoVportSBCio3.valrevexDpArrayIndex = 4
        Me.EchoVportSBCio3.valrevexDpName = "EchoVport"
        Me.EchoVportSBCio3.valrevexGrpIndex = 4
        '
        'lblAgeSBCio3
        '
        lblAgeSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio3.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio3.Name = "lblAgeSBCio3"
        Me.lblAgeSBCio3.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio3.TabIndex = 284
        Me.lblAgeSBCio3.Text = "Age"
        Me.lblAgeSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        AgeSBCio3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.AgeSBCio3.Location = New System.Drawing.Point(96, 39)
        Me.AgeSBCio3.Name = "AgeSBCio3"
        Me.AgeSBCio3.Size = New System.Drawing.Size(100, 21)
        Me.AgeSBCio3.TabIndex = 285
        Me.AgeSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSBCio3.valrevexDisableBackColor = False
        Me.AgeSBCio3.valrevexDisableText = False
        Me.AgeSBCio3.valrevexDpArrayIndex = 4
        Me.AgeSBCio3.valrevexDpName = "Age"
        Me.AgeSBCio3.valrevexGrpIndex = 4
        '
        'PeriodSBCio3
        '
        PeriodSBCio3.BackColor = System.Drawing.SystemColors.Control
        PeriodSBCio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PeriodSBCio3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PeriodSBCio3.ForeColor = System.Drawing.Color.Black
        PeriodSBCio3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.PeriodSBCio3.Location = New System.Drawing.Point(96, 62)
        Me.PeriodSBCio3.Name = "PeriodSBCio3"
        Me.PeriodSBCio3.Size = New System.Drawing.Size(100, 21)
        Me.PeriodSBCio3.TabIndex = 213
        Me.PeriodSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSBCio3.valrevexDisableBackColor = False
        Me.PeriodSBCio3.valrevexDisableText = False
        Me.PeriodSBCio3.valrevexDpArrayIndex = 4
        Me.PeriodSBCio3.valrevexDpName = "Period"
        Me.PeriodSBCio3.valrevexGrpIndex = 4
        '
        'lblPeriodSBCio3
        '
        lblPeriodSBCio3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSBCio3.Location = New System.Drawing.Point(8, 62)
        Me.lblPeriodSBCio3.Name = "lblPeriodSBCio3"
        Me.lblPeriodSBCio3.Size = New System.Drawing.Size(121, 21)
        Me.lblPeriodSBCio3.TabIndex = 68
        Me.lblPeriodSBCio3.Text = "Period"
        Me.lblPeriodSBCio3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        LosDelaySB3.FormatToType = valrevexComboBox.FormatType.None
        LosDelaySB3.ItemHeight = 13
        Me.LosDelaySB3.Location = New System.Drawing.Point(328, 40)
        Me.LosDelaySB3.MaxDropDownItems = 15
        Me.LosDelaySB3.Name = "LosDelaySB3"
        Me.LosDelaySB3.Size = New System.Drawing.Size(100, 21)
        Me.LosDelaySB3.TabIndex = 288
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
        Me.lblLosDelaySB3.Location = New System.Drawing.Point(248, 40)
        Me.lblLosDelaySB3.Name = "lblLosDelaySB3"
        Me.lblLosDelaySB3.Size = New System.Drawing.Size(96, 21)
        Me.lblLosDelaySB3.TabIndex = 69
        Me.lblLosDelaySB3.Text = "LOS @"
        Me.lblLosDelaySB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        LOSAlertSB3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.LOSAlertSB3.Location = New System.Drawing.Point(328, 16)
        Me.LOSAlertSB3.Name = "LOSAlertSB3"
        Me.LOSAlertSB3.Size = New System.Drawing.Size(100, 21)
        Me.LOSAlertSB3.TabIndex = 287
        Me.LOSAlertSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LOSAlertSB3.valrevexDisableBackColor = False
        Me.LOSAlertSB3.valrevexDisableText = False
        Me.LOSAlertSB3.valrevexDpArrayIndex = 2
        Me.LOSAlertSB3.valrevexDpName = "LOSAlert"
        Me.LOSAlertSB3.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB3
        '
        lblLOSAlertSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSAlertSB3.Location = New System.Drawing.Point(248, 16)
        Me.lblLOSAlertSB3.Name = "lblLOSAlertSB3"
        Me.lblLOSAlertSB3.Size = New System.Drawing.Size(88, 21)
        Me.lblLOSAlertSB3.TabIndex = 286
        Me.lblLOSAlertSB3.Text = "LOS Status"
        Me.lblLOSAlertSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLOSAlertSB3.valrevexDpArrayIndex = 2
        lblLOSAlertSB3.valrevexDpName = "LOSAlert"
        lblLOSAlertSB3.valrevexGrpIndex = 5
        '
        'tpCIOSB4
        '
        Me.tpCIOSB4.Controls.Add(Me.grbDeglitchSetup4)
        Me.tpCIOSB4.Controls.Add(Me.grbCctSetup4)
        Me.tpCIOSB4.Controls.Add(Me.grbInterfaceSB4)
        Me.tpCIOSB4.Controls.Add(Me.grbSBPacketStatus4)
        Me.tpCIOSB4.Location = New System.Drawing.Point(4, 4)
        Me.tpCIOSB4.Name = "tpCIOSB4"
        Me.tpCIOSB4.Size = New System.Drawing.Size(456, 313)
        Me.tpCIOSB4.TabIndex = 3
        Me.tpCIOSB4.Text = "Sub Board 4"
        Me.tpCIOSB4.Visible = False
        '
        'grbDeglitchSetup4
        '
        Me.grbDeglitchSetup4.Controls.Add(Me.grbUpdatePeriodSB4)
        Me.grbDeglitchSetup4.Controls.Add(Me.XTimeSB4)
        Me.grbDeglitchSetup4.Controls.Add(Me.UpdateOnNewSB4)
        Me.grbDeglitchSetup4.Controls.Add(Me.UpdateOnPollSB4)
        Me.grbDeglitchSetup4.Controls.Add(Me.UpdatePeriodicSB4)
        Me.grbDeglitchSetup4.Controls.Add(Me.lblXTimeSB4)
        Me.grbDeglitchSetup4.Controls.Add(Me.lblUpdateOnPollSB4)
        Me.grbDeglitchSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeglitchSetup4.Location = New System.Drawing.Point(1, 40)
        Me.grbDeglitchSetup4.Name = "grbDeglitchSetup4"
        Me.grbDeglitchSetup4.Size = New System.Drawing.Size(453, 114)
        Me.grbDeglitchSetup4.TabIndex = 292
        Me.grbDeglitchSetup4.TabStop = False
        Me.grbDeglitchSetup4.Text = "Deglitch Setup"
        Me.grbDeglitchSetup4.Visible = False
        '
        'grbUpdatePeriodSB4
        '
        Me.grbUpdatePeriodSB4.Controls.Add(Me.pUpdatePeriodSB4)
        Me.grbUpdatePeriodSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUpdatePeriodSB4.Location = New System.Drawing.Point(224, 64)
        Me.grbUpdatePeriodSB4.Name = "grbUpdatePeriodSB4"
        Me.grbUpdatePeriodSB4.Size = New System.Drawing.Size(224, 46)
        Me.grbUpdatePeriodSB4.TabIndex = 289
        Me.grbUpdatePeriodSB4.TabStop = False
        Me.grbUpdatePeriodSB4.Visible = False
        '
        'pUpdatePeriodSB4
        '
        Me.pUpdatePeriodSB4.Controls.Add(Me.rb1SB4)
        Me.pUpdatePeriodSB4.Controls.Add(Me.rb2SB4)
        Me.pUpdatePeriodSB4.Controls.Add(Me.rb3SB4)
        Me.pUpdatePeriodSB4.Controls.Add(Me.rb4SB4)
        Me.pUpdatePeriodSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pUpdatePeriodSB4.Location = New System.Drawing.Point(5, 8)
        Me.pUpdatePeriodSB4.Name = "pUpdatePeriodSB4"
        Me.pUpdatePeriodSB4.Size = New System.Drawing.Size(214, 36)
        Me.pUpdatePeriodSB4.TabIndex = 287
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
        Me.rb1SB4.CausesValidation = False
        Me.rb1SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb1SB4.HiddenValue = Nothing
        Me.rb1SB4.Location = New System.Drawing.Point(2, 2)
        Me.rb1SB4.Name = "rb1SB4"
        rb1SB4.SetColor = System.Drawing.Color.Empty
        rb1SB4.SetNoCheck = False
        rb1SB4.SetReadOnly = False
        Me.rb1SB4.Size = New System.Drawing.Size(98, 15)
        rb1SB4.StatusColor = System.Drawing.SystemColors.Window
        Me.rb1SB4.TabIndex = 3
        Me.rb1SB4.Text = "4 ms"
        '
        'rb2SB4
        '
        Me.rb2SB4.CausesValidation = False
        Me.rb2SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb2SB4.HiddenValue = Nothing
        Me.rb2SB4.Location = New System.Drawing.Point(2, 18)
        Me.rb2SB4.Name = "rb2SB4"
        rb2SB4.SetColor = System.Drawing.Color.Empty
        rb2SB4.SetNoCheck = False
        rb2SB4.SetReadOnly = False
        Me.rb2SB4.Size = New System.Drawing.Size(98, 15)
        rb2SB4.StatusColor = System.Drawing.SystemColors.Window
        Me.rb2SB4.TabIndex = 4
        Me.rb2SB4.Text = "136 ms"
        '
        'rb3SB4
        '
        Me.rb3SB4.CausesValidation = False
        Me.rb3SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb3SB4.HiddenValue = Nothing
        Me.rb3SB4.Location = New System.Drawing.Point(108, 2)
        Me.rb3SB4.Name = "rb3SB4"
        rb3SB4.SetColor = System.Drawing.Color.Empty
        rb3SB4.SetNoCheck = False
        rb3SB4.SetReadOnly = False
        Me.rb3SB4.Size = New System.Drawing.Size(98, 15)
        rb3SB4.StatusColor = System.Drawing.SystemColors.Window
        Me.rb3SB4.TabIndex = 5
        Me.rb3SB4.Text = "4 sec"
        '
        'rb4SB4
        '
        Me.rb4SB4.CausesValidation = False
        Me.rb4SB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rb4SB4.HiddenValue = Nothing
        Me.rb4SB4.Location = New System.Drawing.Point(108, 18)
        Me.rb4SB4.Name = "rb4SB4"
        rb4SB4.SetColor = System.Drawing.Color.Empty
        rb4SB4.SetNoCheck = False
        rb4SB4.SetReadOnly = False
        Me.rb4SB4.Size = New System.Drawing.Size(98, 15)
        rb4SB4.StatusColor = System.Drawing.SystemColors.Window
        Me.rb4SB4.TabIndex = 6
        Me.rb4SB4.Text = "2.3 min"
        '
        'XTimeSB4
        '
        XTimeSB4.BackColor = System.Drawing.SystemColors.Window
        XTimeSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        XTimeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XTimeSB4.ForeColor = System.Drawing.Color.Black
        XTimeSB4.FormatToType = valrevexComboBox.FormatType.None
        XTimeSB4.ItemHeight = 13
        Me.XTimeSB4.Location = New System.Drawing.Point(112, 19)
        Me.XTimeSB4.MaxDropDownItems = 15
        Me.XTimeSB4.Name = "XTimeSB4"
        Me.XTimeSB4.Size = New System.Drawing.Size(100, 21)
        Me.XTimeSB4.TabIndex = 233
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
        Me.UpdateOnNewSB4.Location = New System.Drawing.Point(112, 70)
        Me.UpdateOnNewSB4.Name = "UpdateOnNewSB4"
        UpdateOnNewSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnNewSB4.Size = New System.Drawing.Size(80, 21)
        Me.UpdateOnNewSB4.TabIndex = 229
        Me.UpdateOnNewSB4.Text = " On New"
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
        Me.UpdateOnPollSB4.Location = New System.Drawing.Point(112, 45)
        Me.UpdateOnPollSB4.Name = "UpdateOnPollSB4"
        UpdateOnPollSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnPollSB4.Size = New System.Drawing.Size(96, 21)
        Me.UpdateOnPollSB4.TabIndex = 227
        Me.UpdateOnPollSB4.Text = " When Polled"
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
        Me.UpdatePeriodicSB4.Location = New System.Drawing.Point(224, 45)
        Me.UpdatePeriodicSB4.Name = "UpdatePeriodicSB4"
        UpdatePeriodicSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdatePeriodicSB4.Size = New System.Drawing.Size(96, 21)
        Me.UpdatePeriodicSB4.TabIndex = 230
        Me.UpdatePeriodicSB4.Text = " Periodically"
        UpdatePeriodicSB4.valrevexDisableBackColor = False
        UpdatePeriodicSB4.valrevexDisableText = False
        UpdatePeriodicSB4.valrevexDpArrayIndex = 3
        UpdatePeriodicSB4.valrevexDpName = "UpdatePeriodic"
        UpdatePeriodicSB4.valrevexGrpIndex = 5
        '
        'lblXTimeSB4
        '
        Me.lblXTimeSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTimeSB4.Location = New System.Drawing.Point(7, 19)
        Me.lblXTimeSB4.Name = "lblXTimeSB4"
        Me.lblXTimeSB4.Size = New System.Drawing.Size(121, 21)
        Me.lblXTimeSB4.TabIndex = 232
        Me.lblXTimeSB4.Text = "Deglitch Time"
        Me.lblXTimeSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblXTimeSB4.valrevexDpArrayIndex = 3
        lblXTimeSB4.valrevexDpName = "XTime"
        lblXTimeSB4.valrevexGrpIndex = 5
        '
        'lblUpdateOnPollSB4
        '
        Me.lblUpdateOnPollSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateOnPollSB4.Location = New System.Drawing.Point(7, 44)
        Me.lblUpdateOnPollSB4.Name = "lblUpdateOnPollSB4"
        Me.lblUpdateOnPollSB4.Size = New System.Drawing.Size(121, 21)
        Me.lblUpdateOnPollSB4.TabIndex = 218
        Me.lblUpdateOnPollSB4.Text = "Updates"
        Me.lblUpdateOnPollSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblUpdateOnPollSB4.valrevexDpArrayIndex = 3
        lblUpdateOnPollSB4.valrevexDpName = "UpdateOnPoll"
        lblUpdateOnPollSB4.valrevexGrpIndex = 5
        '
        'grbCctSetup4
        '
        Me.grbCctSetup4.Controls.Add(Me.LOSState4SB4)
        Me.grbCctSetup4.Controls.Add(Me.LOSState3SB4)
        Me.grbCctSetup4.Controls.Add(Me.LOSState2SB4)
        Me.grbCctSetup4.Controls.Add(Me.LOSState1SB4)
        Me.grbCctSetup4.Controls.Add(Me.lblLOSStateSB4)
        Me.grbCctSetup4.Controls.Add(Me.AlarmCct16)
        Me.grbCctSetup4.Controls.Add(Me.AlarmCct15)
        Me.grbCctSetup4.Controls.Add(Me.AlarmCct14)
        Me.grbCctSetup4.Controls.Add(Me.AlarmCct13)
        Me.grbCctSetup4.Controls.Add(Me.ForceInCct2SB4)
        Me.grbCctSetup4.Controls.Add(Me.ForceInCct1SB4)
        Me.grbCctSetup4.Controls.Add(Me.CurrentOutput16)
        Me.grbCctSetup4.Controls.Add(Me.CurrentOutput15)
        Me.grbCctSetup4.Controls.Add(Me.CurrentOutput14)
        Me.grbCctSetup4.Controls.Add(Me.CurrentOutput13)
        Me.grbCctSetup4.Controls.Add(Me.lblCct16)
        Me.grbCctSetup4.Controls.Add(Me.CurrentInput16)
        Me.grbCctSetup4.Controls.Add(Me.lblCct15)
        Me.grbCctSetup4.Controls.Add(Me.CurrentInput15)
        Me.grbCctSetup4.Controls.Add(Me.lblCct14)
        Me.grbCctSetup4.Controls.Add(Me.CurrentInput14)
        Me.grbCctSetup4.Controls.Add(Me.lblCctSB4)
        Me.grbCctSetup4.Controls.Add(Me.lblCct13)
        Me.grbCctSetup4.Controls.Add(Me.CurrentInput13)
        Me.grbCctSetup4.Controls.Add(Me.lblAlarm4)
        Me.grbCctSetup4.Controls.Add(Me.lblCurrentOutput4)
        Me.grbCctSetup4.Controls.Add(Me.lblCurrentInput4)
        Me.grbCctSetup4.Controls.Add(Me.ForceOutCct2SB4)
        Me.grbCctSetup4.Controls.Add(Me.ForceOutCct1SB4)
        Me.grbCctSetup4.Controls.Add(Me.lblForce4)
        Me.grbCctSetup4.Controls.Add(Me.ForceInCct3SB4)
        Me.grbCctSetup4.Controls.Add(Me.ForceInCct4SB4)
        Me.grbCctSetup4.Controls.Add(Me.ForceOutCct4SB4)
        Me.grbCctSetup4.Controls.Add(Me.ForceOutCct3SB4)
        Me.grbCctSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCctSetup4.Location = New System.Drawing.Point(1, 158)
        Me.grbCctSetup4.Name = "grbCctSetup4"
        Me.grbCctSetup4.Size = New System.Drawing.Size(453, 148)
        Me.grbCctSetup4.TabIndex = 294
        Me.grbCctSetup4.TabStop = False
        Me.grbCctSetup4.Text = " Contact Circuits"
        Me.grbCctSetup4.Visible = False
        '
        'LOSState4SB4
        '
        LOSState4SB4.BackColor = System.Drawing.SystemColors.Window
        LOSState4SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        LOSState4SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOSState4SB4.ForeColor = System.Drawing.Color.Black
        LOSState4SB4.FormatToType = valrevexComboBox.FormatType.None
        LOSState4SB4.ItemHeight = 13
        Me.LOSState4SB4.Location = New System.Drawing.Point(88, 19)
        Me.LOSState4SB4.MaxDropDownItems = 15
        Me.LOSState4SB4.Name = "LOSState4SB4"
        Me.LOSState4SB4.Size = New System.Drawing.Size(85, 21)
        Me.LOSState4SB4.TabIndex = 233
        LOSState4SB4.valrevexDisableText = False
        LOSState4SB4.valrevexDpAdditionalValue = Nothing
        LOSState4SB4.valrevexDpArrayIndex = 6
        LOSState4SB4.valrevexDpMax = 0
        LOSState4SB4.valrevexDpMin = 0
        LOSState4SB4.valrevexDpName = "LOSStateSB4"
        LOSState4SB4.valrevexGrpIndex = 5
    End Sub

#End Region


End Class
