Imports ValrevexControls

Partial Public Class Vid4
    Inherits UnitBaseControl

#Region "Component Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()


        lblCct16.Location = New System.Drawing.Point(360, 16)
        lblCct16.Name = "lblCct16"
        lblCct16.Size = New System.Drawing.Size(85, 16)
        lblCct16.TabIndex = 148
        lblCct16.Text = "16"
        lblCct16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        'CurrentInput16
        '
        Me.CurrentInput16.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput16.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput16.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput16.Location = New System.Drawing.Point(360, 32)
        Me.CurrentInput16.Name = "CurrentInput16"
        Me.CurrentInput16.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput16.TabIndex = 147
        Me.CurrentInput16.Text = "-"
        Me.CurrentInput16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput16.valrevexDisableBackColor = False
        Me.CurrentInput16.valrevexDisableText = False
        Me.CurrentInput16.valrevexDpArrayIndex = 15
        Me.CurrentInput16.valrevexDpName = "CurrentInput"
        Me.CurrentInput16.valrevexGrpIndex = 5


        lblCct15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCct15.Location = New System.Drawing.Point(272, 16)
        lblCct15.Name = "lblCct15"
        lblCct15.Size = New System.Drawing.Size(85, 16)
        lblCct15.TabIndex = 146
        lblCct15.Text = "15"
        lblCct15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        'CurrentInput15
        '
        Me.CurrentInput15.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput15.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput15.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput15.Location = New System.Drawing.Point(272, 32)
        Me.CurrentInput15.Name = "CurrentInput15"
        Me.CurrentInput15.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput15.TabIndex = 145
        Me.CurrentInput15.Text = "-"
        Me.CurrentInput15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput15.valrevexDisableBackColor = False
        Me.CurrentInput15.valrevexDisableText = False
        Me.CurrentInput15.valrevexDpArrayIndex = 14
        Me.CurrentInput15.valrevexDpName = "CurrentInput"
        Me.CurrentInput15.valrevexGrpIndex = 5


        'lblCct14
        '
        lblCct14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCct14.Location = New System.Drawing.Point(184, 16)
        lblCct14.Name = "lblCct14"
        lblCct14.Size = New System.Drawing.Size(85, 16)
        lblCct14.TabIndex = 144
        lblCct14.Text = "14"
        lblCct14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        'CurrentInput14
        '
        Me.CurrentInput14.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput14.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput14.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput14.Location = New System.Drawing.Point(184, 32)
        Me.CurrentInput14.Name = "CurrentInput14"
        Me.CurrentInput14.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput14.TabIndex = 143
        Me.CurrentInput14.Text = "-"
        Me.CurrentInput14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput14.valrevexDisableBackColor = False
        Me.CurrentInput14.valrevexDisableText = False
        Me.CurrentInput14.valrevexDpArrayIndex = 13
        Me.CurrentInput14.valrevexDpName = "CurrentInput"
        Me.CurrentInput14.valrevexGrpIndex = 5


        lblCctSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCctSB4.Location = New System.Drawing.Point(7, 16)
        lblCctSB4.Name = "lblCctSB4"
        lblCctSB4.Size = New System.Drawing.Size(97, 16)
        lblCctSB4.TabIndex = 142
        lblCctSB4.Text = "Circuit #"
        lblCctSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft


        'lblCct13
        '
        lblCct13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCct13.Location = New System.Drawing.Point(96, 16)
        lblCct13.Name = "lblCct13"
        lblCct13.Size = New System.Drawing.Size(85, 16)
        lblCct13.TabIndex = 141
        lblCct13.Text = "13"
        lblCct13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        'CurrentInput13
        '
        Me.CurrentInput13.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput13.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput13.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput13.Location = New System.Drawing.Point(96, 32)
        Me.CurrentInput13.Name = "CurrentInput13"
        Me.CurrentInput13.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput13.TabIndex = 82
        Me.CurrentInput13.Text = "-"
        Me.CurrentInput13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput13.valrevexDisableBackColor = False
        Me.CurrentInput13.valrevexDisableText = False
        Me.CurrentInput13.valrevexDpArrayIndex = 12
        Me.CurrentInput13.valrevexDpName = "CurrentInput"
        Me.CurrentInput13.valrevexGrpIndex = 5


        'lblAlarm4
        '
        lblAlarm4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAlarm4.Location = New System.Drawing.Point(7, 76)
        lblAlarm4.Name = "lblAlarm4"
        lblAlarm4.Size = New System.Drawing.Size(96, 21)
        lblAlarm4.TabIndex = 73
        lblAlarm4.Text = "Alarm"
        lblAlarm4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblAlarm4.valrevexDpName = "AlarmEnableCct1"
        lblAlarm4.valrevexGrpIndex = 5

        'lblCurrentOutput4
        '
        lblCurrentOutput4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCurrentOutput4.Location = New System.Drawing.Point(7, 54)
        lblCurrentOutput4.Name = "lblCurrentOutput4"
        lblCurrentOutput4.Size = New System.Drawing.Size(96, 21)
        lblCurrentOutput4.TabIndex = 72
        lblCurrentOutput4.Text = "Unit Output"
        lblCurrentOutput4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblCurrentOutput4.valrevexDpArrayIndex = 3
        lblCurrentOutput4.valrevexDpName = "CurrOutputCct1"
        lblCurrentOutput4.valrevexGrpIndex = 5


        'lblCurrentInput4
        '
        lblCurrentInput4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCurrentInput4.Location = New System.Drawing.Point(7, 32)
        lblCurrentInput4.Name = "lblCurrentInput4"
        lblCurrentInput4.Size = New System.Drawing.Size(96, 21)
        lblCurrentInput4.TabIndex = 71
        lblCurrentInput4.Text = "Unit Input"
        lblCurrentInput4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblCurrentInput4.valrevexDpName = "CurrentInput"
        lblCurrentInput4.valrevexGrpIndex = 5


        'ForceOutCct2SB4
        '
        Me.ForceOutCct2SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct2SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct2SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct2SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct2SB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct2SB4.ItemHeight = 13
        Me.ForceOutCct2SB4.Location = New System.Drawing.Point(184, 98)
        Me.ForceOutCct2SB4.MaxDropDownItems = 15
        Me.ForceOutCct2SB4.Name = "ForceOutCct2SB4"
        Me.ForceOutCct2SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct2SB4.TabIndex = 218
        Me.ForceOutCct2SB4.ValuesToDiscard = Nothing
        Me.ForceOutCct2SB4.ValuesToKeep = Nothing
        Me.ForceOutCct2SB4.valrevexDisableText = False
        Me.ForceOutCct2SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct2SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct2SB4.valrevexDpMax = 0
        Me.ForceOutCct2SB4.valrevexDpMin = 0
        Me.ForceOutCct2SB4.valrevexDpName = "ForceOutCct2"
        Me.ForceOutCct2SB4.valrevexGrpIndex = 5

        '
        'ForceOutCct1SB4
        '
        Me.ForceOutCct1SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct1SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct1SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct1SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct1SB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct1SB4.ItemHeight = 13
        Me.ForceOutCct1SB4.Location = New System.Drawing.Point(96, 98)
        Me.ForceOutCct1SB4.MaxDropDownItems = 15
        Me.ForceOutCct1SB4.Name = "ForceOutCct1SB4"
        Me.ForceOutCct1SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct1SB4.TabIndex = 217
        Me.ForceOutCct1SB4.ValuesToDiscard = Nothing
        Me.ForceOutCct1SB4.ValuesToKeep = Nothing
        Me.ForceOutCct1SB4.valrevexDisableText = False
        Me.ForceOutCct1SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct1SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct1SB4.valrevexDpMax = 0
        Me.ForceOutCct1SB4.valrevexDpMin = 0
        Me.ForceOutCct1SB4.valrevexDpName = "ForceOutCct1"
        Me.ForceOutCct1SB4.valrevexGrpIndex = 5


        'lblForce4
        '
        lblForce4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblForce4.Location = New System.Drawing.Point(7, 98)
        lblForce4.Name = "lblForce4"
        lblForce4.Size = New System.Drawing.Size(96, 21)
        lblForce4.TabIndex = 74
        lblForce4.Text = "Force"
        lblForce4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblForce4.valrevexDpName = "ForceInCct1"
        lblForce4.valrevexGrpIndex = 5

        'ForceInCct3SB4
        '
        Me.ForceInCct3SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct3SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct3SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct3SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct3SB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceInCct3SB4.ItemHeight = 13
        Me.ForceInCct3SB4.Location = New System.Drawing.Point(272, 98)
        Me.ForceInCct3SB4.MaxDropDownItems = 15
        Me.ForceInCct3SB4.Name = "ForceInCct3SB4"
        Me.ForceInCct3SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct3SB4.TabIndex = 155
        Me.ForceInCct3SB4.ValuesToDiscard = Nothing
        Me.ForceInCct3SB4.ValuesToKeep = Nothing
        Me.ForceInCct3SB4.valrevexDisableText = False
        Me.ForceInCct3SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct3SB4.valrevexDpArrayIndex = 3
        Me.ForceInCct3SB4.valrevexDpMax = 0
        Me.ForceInCct3SB4.valrevexDpMin = 0
        Me.ForceInCct3SB4.valrevexDpName = "ForceInCct3"
        Me.ForceInCct3SB4.valrevexGrpIndex = 5
        '
        'ForceInCct4SB4
        '
        Me.ForceInCct4SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct4SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct4SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct4SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct4SB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceInCct4SB4.ItemHeight = 13
        Me.ForceInCct4SB4.Location = New System.Drawing.Point(360, 98)
        Me.ForceInCct4SB4.MaxDropDownItems = 15
        Me.ForceInCct4SB4.Name = "ForceInCct4SB4"
        Me.ForceInCct4SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct4SB4.TabIndex = 156
        Me.ForceInCct4SB4.ValuesToDiscard = Nothing
        Me.ForceInCct4SB4.ValuesToKeep = Nothing
        Me.ForceInCct4SB4.valrevexDisableText = False
        Me.ForceInCct4SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct4SB4.valrevexDpArrayIndex = 3
        Me.ForceInCct4SB4.valrevexDpMax = 0
        Me.ForceInCct4SB4.valrevexDpMin = 0
        Me.ForceInCct4SB4.valrevexDpName = "ForceInCct4"
        Me.ForceInCct4SB4.valrevexGrpIndex = 5
        '
        'ForceOutCct4SB4
        '
        Me.ForceOutCct4SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct4SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct4SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct4SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct4SB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct4SB4.ItemHeight = 13
        Me.ForceOutCct4SB4.Location = New System.Drawing.Point(360, 98)
        Me.ForceOutCct4SB4.MaxDropDownItems = 15
        Me.ForceOutCct4SB4.Name = "ForceOutCct4SB4"
        Me.ForceOutCct4SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct4SB4.TabIndex = 220
        Me.ForceOutCct4SB4.ValuesToDiscard = Nothing
        Me.ForceOutCct4SB4.ValuesToKeep = Nothing
        Me.ForceOutCct4SB4.valrevexDisableText = False
        Me.ForceOutCct4SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct4SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct4SB4.valrevexDpMax = 0
        Me.ForceOutCct4SB4.valrevexDpMin = 0
        Me.ForceOutCct4SB4.valrevexDpName = "ForceOutCct4"
        Me.ForceOutCct4SB4.valrevexGrpIndex = 5
        '
        'ForceOutCct3SB4
        '
        Me.ForceOutCct3SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct3SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct3SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct3SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct3SB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct3SB4.ItemHeight = 13
        Me.ForceOutCct3SB4.Location = New System.Drawing.Point(272, 98)
        Me.ForceOutCct3SB4.MaxDropDownItems = 15
        Me.ForceOutCct3SB4.Name = "ForceOutCct3SB4"
        Me.ForceOutCct3SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct3SB4.TabIndex = 219
        Me.ForceOutCct3SB4.ValuesToDiscard = Nothing
        Me.ForceOutCct3SB4.ValuesToKeep = Nothing
        Me.ForceOutCct3SB4.valrevexDisableText = False
        Me.ForceOutCct3SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct3SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct3SB4.valrevexDpMax = 0
        Me.ForceOutCct3SB4.valrevexDpMin = 0
        Me.ForceOutCct3SB4.valrevexDpName = "ForceOutCct3"
        Me.ForceOutCct3SB4.valrevexGrpIndex = 5
        '
        'grbInterfaceSB4
        '
        Me.grbInterfaceSB4.Controls.Add(Me.InterfaceTypeCIOSB4)
        Me.grbInterfaceSB4.Controls.Add(Me.lblInterfaceTypeCIOSB4)
        Me.grbInterfaceSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInterfaceSB4.Location = New System.Drawing.Point(1, 0)
        Me.grbInterfaceSB4.Name = "grbInterfaceSB4"
        Me.grbInterfaceSB4.Size = New System.Drawing.Size(453, 38)
        Me.grbInterfaceSB4.TabIndex = 291
        Me.grbInterfaceSB4.TabStop = False
        '
        'InterfaceTypeCIOSB4
        '
        Me.InterfaceTypeCIOSB4.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeCIOSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeCIOSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeCIOSB4.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeCIOSB4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InterfaceTypeCIOSB4.Location = New System.Drawing.Point(224, 11)
        Me.InterfaceTypeCIOSB4.Name = "InterfaceTypeCIOSB4"
        Me.InterfaceTypeCIOSB4.Size = New System.Drawing.Size(100, 21)
        Me.InterfaceTypeCIOSB4.TabIndex = 237
        Me.InterfaceTypeCIOSB4.Text = "-"
        Me.InterfaceTypeCIOSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeCIOSB4.valrevexDisableBackColor = False
        Me.InterfaceTypeCIOSB4.valrevexDisableText = False
        Me.InterfaceTypeCIOSB4.valrevexDpArrayIndex = 3
        Me.InterfaceTypeCIOSB4.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeCIOSB4.valrevexGrpIndex = 4

        '
        'lblInterfaceTypeCIOSB4
        '
        Me.lblInterfaceTypeCIOSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeCIOSB4.Location = New System.Drawing.Point(112, 11)
        Me.lblInterfaceTypeCIOSB4.Name = "lblInterfaceTypeCIOSB4"
        Me.lblInterfaceTypeCIOSB4.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeCIOSB4.TabIndex = 236
        Me.lblInterfaceTypeCIOSB4.Text = "Interface"
        Me.lblInterfaceTypeCIOSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeCIOSB4.valrevexDpArrayIndex = 3
        Me.lblInterfaceTypeCIOSB4.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeCIOSB4.valrevexGrpIndex = 4

        'grbSBPacketStatus4
        '
        Me.grbSBPacketStatus4.Controls.Add(Me.EchoVportSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.EchoVnaSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblEchoVnaSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblAgeSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.AgeSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.PeriodSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblPeriodSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.LosDelaySB4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblLosDelaySB4)
        Me.grbSBPacketStatus4.Controls.Add(Me.LOSAlertSB4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblLOSAlertSB4)
        Me.grbSBPacketStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSBPacketStatus4.Location = New System.Drawing.Point(1, 52)
        Me.grbSBPacketStatus4.Name = "grbSBPacketStatus4"
        Me.grbSBPacketStatus4.Size = New System.Drawing.Size(453, 91)
        Me.grbSBPacketStatus4.TabIndex = 293
        Me.grbSBPacketStatus4.TabStop = False
        Me.grbSBPacketStatus4.Text = "Packet Status"
        Me.grbSBPacketStatus4.Visible = False
        '
        'EchoVportSBCio4
        '
        Me.EchoVportSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSBCio4.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSBCio4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportSBCio4.Location = New System.Drawing.Point(148, 16)
        Me.EchoVportSBCio4.Name = "EchoVportSBCio4"
        Me.EchoVportSBCio4.Size = New System.Drawing.Size(48, 21)
        Me.EchoVportSBCio4.TabIndex = 283
        Me.EchoVportSBCio4.Text = "-"
        Me.EchoVportSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSBCio4.valrevexDisableBackColor = False
        Me.EchoVportSBCio4.valrevexDisableText = False
        Me.EchoVportSBCio4.valrevexDpArrayIndex = 5
        Me.EchoVportSBCio4.valrevexDpName = "EchoVport"
        Me.EchoVportSBCio4.valrevexGrpIndex = 4

        '
        'EchoVnaSBCio4
        '
        Me.EchoVnaSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSBCio4.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSBCio4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaSBCio4.Location = New System.Drawing.Point(96, 16)
        Me.EchoVnaSBCio4.Name = "EchoVnaSBCio4"
        Me.EchoVnaSBCio4.Size = New System.Drawing.Size(48, 21)
        Me.EchoVnaSBCio4.TabIndex = 282
        Me.EchoVnaSBCio4.Text = "-"
        Me.EchoVnaSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSBCio4.valrevexDisableBackColor = False
        Me.EchoVnaSBCio4.valrevexDisableText = False
        Me.EchoVnaSBCio4.valrevexDpArrayIndex = 5
        Me.EchoVnaSBCio4.valrevexDpName = "EchoVna"
        Me.EchoVnaSBCio4.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio4
        '
        Me.lblEchoVnaSBCio4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSBCio4.Location = New System.Drawing.Point(8, 16)
        Me.lblEchoVnaSBCio4.Name = "lblEchoVnaSBCio4"
        Me.lblEchoVnaSBCio4.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSBCio4.TabIndex = 281
        Me.lblEchoVnaSBCio4.Text = "Last From"
        Me.lblEchoVnaSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSBCio4.valrevexDpArrayIndex = 3
        Me.lblEchoVnaSBCio4.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSBCio4.valrevexGrpIndex = 4

        '
        'lblAgeSBCio4
        '
        Me.lblAgeSBCio4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio4.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio4.Name = "lblAgeSBCio4"
        Me.lblAgeSBCio4.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio4.TabIndex = 284
        Me.lblAgeSBCio4.Text = "Age"
        Me.lblAgeSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSBCio4.valrevexDpArrayIndex = 3
        Me.lblAgeSBCio4.valrevexDpName = "Age"
        Me.lblAgeSBCio4.valrevexGrpIndex = 4

        'AgeSBCio4
        '
        Me.AgeSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSBCio4.ForeColor = System.Drawing.Color.Black
        Me.AgeSBCio4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeSBCio4.Location = New System.Drawing.Point(96, 39)
        Me.AgeSBCio4.Name = "AgeSBCio4"
        Me.AgeSBCio4.Size = New System.Drawing.Size(100, 21)
        Me.AgeSBCio4.TabIndex = 285
        Me.AgeSBCio4.Text = "-"
        Me.AgeSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSBCio4.valrevexDisableBackColor = False
        Me.AgeSBCio4.valrevexDisableText = False
        Me.AgeSBCio4.valrevexDpArrayIndex = 5
        Me.AgeSBCio4.valrevexDpName = "Age"
        Me.AgeSBCio4.valrevexGrpIndex = 4
        '
        'PeriodSBCio4
        '
        Me.PeriodSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSBCio4.ForeColor = System.Drawing.Color.Black
        Me.PeriodSBCio4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodSBCio4.Location = New System.Drawing.Point(96, 62)
        Me.PeriodSBCio4.Name = "PeriodSBCio4"
        Me.PeriodSBCio4.Size = New System.Drawing.Size(100, 21)
        Me.PeriodSBCio4.TabIndex = 213
        Me.PeriodSBCio4.Text = "-"
        Me.PeriodSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSBCio4.valrevexDisableBackColor = False
        Me.PeriodSBCio4.valrevexDisableText = False
        Me.PeriodSBCio4.valrevexDpArrayIndex = 5
        Me.PeriodSBCio4.valrevexDpName = "Period"
        Me.PeriodSBCio4.valrevexGrpIndex = 4
        '
        'lblPeriodSBCio4
        '
        Me.lblPeriodSBCio4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSBCio4.Location = New System.Drawing.Point(8, 62)
        Me.lblPeriodSBCio4.Name = "lblPeriodSBCio4"
        Me.lblPeriodSBCio4.Size = New System.Drawing.Size(121, 21)
        Me.lblPeriodSBCio4.TabIndex = 68
        Me.lblPeriodSBCio4.Text = "Period"
        Me.lblPeriodSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodSBCio4.valrevexDpArrayIndex = 3
        Me.lblPeriodSBCio4.valrevexDpName = "Period"
        Me.lblPeriodSBCio4.valrevexGrpIndex = 4

        '
        'LosDelaySB4
        '
        Me.LosDelaySB4.BackColor = System.Drawing.SystemColors.Window
        Me.LosDelaySB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LosDelaySB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LosDelaySB4.ForeColor = System.Drawing.Color.Black
        Me.LosDelaySB4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LosDelaySB4.ItemHeight = 13
        Me.LosDelaySB4.Location = New System.Drawing.Point(328, 40)
        Me.LosDelaySB4.MaxDropDownItems = 30
        Me.LosDelaySB4.Name = "LosDelaySB4"
        Me.LosDelaySB4.Size = New System.Drawing.Size(100, 21)
        Me.LosDelaySB4.TabIndex = 288
        Me.LosDelaySB4.ValuesToDiscard = Nothing
        Me.LosDelaySB4.ValuesToKeep = Nothing
        Me.LosDelaySB4.valrevexDisableText = False
        Me.LosDelaySB4.valrevexDpAdditionalValue = Nothing
        Me.LosDelaySB4.valrevexDpArrayIndex = 3
        Me.LosDelaySB4.valrevexDpMax = 0
        Me.LosDelaySB4.valrevexDpMin = 0
        Me.LosDelaySB4.valrevexDpName = "LosDelay"
        Me.LosDelaySB4.valrevexGrpIndex = 5

        '
        'lblLosDelaySB4
        '
        Me.lblLosDelaySB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLosDelaySB4.Location = New System.Drawing.Point(248, 40)
        Me.lblLosDelaySB4.Name = "lblLosDelaySB4"
        Me.lblLosDelaySB4.Size = New System.Drawing.Size(96, 21)
        Me.lblLosDelaySB4.TabIndex = 69
        Me.lblLosDelaySB4.Text = "LOS Delay"
        Me.lblLosDelaySB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLosDelaySB4.valrevexDpArrayIndex = 3
        Me.lblLosDelaySB4.valrevexDpName = "LosDelay"
        Me.lblLosDelaySB4.valrevexGrpIndex = 5

        '
        'LOSAlertSB4
        '
        Me.LOSAlertSB4.BackColor = System.Drawing.SystemColors.Control
        Me.LOSAlertSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LOSAlertSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSAlertSB4.ForeColor = System.Drawing.Color.Black
        Me.LOSAlertSB4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LOSAlertSB4.Location = New System.Drawing.Point(328, 16)
        Me.LOSAlertSB4.Name = "LOSAlertSB4"
        Me.LOSAlertSB4.Size = New System.Drawing.Size(100, 21)
        Me.LOSAlertSB4.TabIndex = 287
        Me.LOSAlertSB4.Text = "-"
        Me.LOSAlertSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LOSAlertSB4.valrevexDisableBackColor = False
        Me.LOSAlertSB4.valrevexDisableText = False
        Me.LOSAlertSB4.valrevexDpArrayIndex = 3
        Me.LOSAlertSB4.valrevexDpName = "LOSAlert"
        Me.LOSAlertSB4.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB4
        '
        Me.lblLOSAlertSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSAlertSB4.Location = New System.Drawing.Point(248, 16)
        Me.lblLOSAlertSB4.Name = "lblLOSAlertSB4"
        Me.lblLOSAlertSB4.Size = New System.Drawing.Size(88, 21)
        Me.lblLOSAlertSB4.TabIndex = 286
        Me.lblLOSAlertSB4.Text = "LOS Status"
        Me.lblLOSAlertSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSAlertSB4.valrevexDpArrayIndex = 3
        Me.lblLOSAlertSB4.valrevexDpName = "LOSAlert"
        Me.lblLOSAlertSB4.valrevexGrpIndex = 5

        'Vid4
        '
        Me.Controls.Add(Me.tabVIO4)
        Me.Name = "Vid4"
        Me.Size = New System.Drawing.Size(501, 484)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.tabVIO4, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.tabVIO4.ResumeLayout(False)
        Me.tabPageMain.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.LocalVNA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbVport.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbUnitLocation.ResumeLayout(False)
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOut.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FarVNANow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarVNAboot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVidOutLocal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tabIn.ResumeLayout(False)
        Me.grbUnitID.ResumeLayout(False)
        Me.grbUnitID.PerformLayout()
        Me.grbVideoSource.ResumeLayout(False)
        Me.tabMB.ResumeLayout(False)
        Me.tcMB.ResumeLayout(False)
        Me.tpBasicSetupMB.ResumeLayout(False)
        Me.grbBasicSetupMB1.ResumeLayout(False)
        Me.AssignedModeTypeMB1.ResumeLayout(False)
        Me.pAssignedModeTypeMB1.ResumeLayout(False)
        CType(Me.FarVnaNumMB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarVnaMultMB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbEchoMB1.ResumeLayout(False)
        CType(Me.EchoGroupMB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDynamicMB1.ResumeLayout(False)
        CType(Me.ESC1MB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESC2MB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBasicSetupMB2.ResumeLayout(False)
        Me.AssignedModeTypeMB2.ResumeLayout(False)
        Me.pAssignedModeTypeMB2.ResumeLayout(False)
        CType(Me.FarVnaNumMB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarVnaMultMB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbEchoMB2.ResumeLayout(False)
        CType(Me.EchoGroupMB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDynamicMB2.ResumeLayout(False)
        CType(Me.ESC1MB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESC2MB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpDataPortsMB.ResumeLayout(False)
        Me.grbDataPortsMB.ResumeLayout(False)
        Me.tabSB.ResumeLayout(False)
        Me.tcSB.ResumeLayout(False)
        Me.tpBasicSetupSB.ResumeLayout(False)
        Me.grbBasicSetupSB1.ResumeLayout(False)
        Me.AssignedModeTypeSB1.ResumeLayout(False)
        Me.pAssignedModeTypeSB1.ResumeLayout(False)
        CType(Me.FarVnaNumSB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarVnaMultSB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbEchoSB1.ResumeLayout(False)
        CType(Me.EchoGroupSB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDynamicSB1.ResumeLayout(False)
        CType(Me.ESC1SB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESC2SB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBasicSetupSB2.ResumeLayout(False)
        Me.AssignedModeTypeSB2.ResumeLayout(False)
        Me.pAssignedModeTypeSB2.ResumeLayout(False)
        CType(Me.FarVnaNumSB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarVnaMultSB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbEchoSB2.ResumeLayout(False)
        CType(Me.EchoGroupSB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDynamicSB2.ResumeLayout(False)
        CType(Me.ESC1SB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESC2SB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBasicSetupSB3.ResumeLayout(False)
        Me.AssignedModeTypeSB3.ResumeLayout(False)
        Me.pAssignedModeTypeSB3.ResumeLayout(False)
        CType(Me.FarVnaNumSB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarVnaMultSB3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbEchoSB3.ResumeLayout(False)
        CType(Me.EchoGroupSB3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDynamicSB3.ResumeLayout(False)
        CType(Me.ESC1SB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESC2SB3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBasicSetupSB4.ResumeLayout(False)
        Me.AssignedModeTypeSB4.ResumeLayout(False)
        Me.pAssignedModeTypeSB4.ResumeLayout(False)
        CType(Me.FarVnaNumSB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarVnaMultSB4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbEchoSB4.ResumeLayout(False)
        CType(Me.EchoGroupSB4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDynamicSB4.ResumeLayout(False)
        CType(Me.ESC1SB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ESC2SB4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpDataPortsSB.ResumeLayout(False)
        Me.grbDataPortsSB.ResumeLayout(False)
        CType(Me.HoldTimeSB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldTimeSB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldTimeSB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldTimeSB4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpCioSB.ResumeLayout(False)
        Me.tcCIO.ResumeLayout(False)
        Me.tpCIOSB3.ResumeLayout(False)
        Me.grbDeglitchSetup3.ResumeLayout(False)
        Me.grbUpdatePeriodSB3.ResumeLayout(False)
        Me.pUpdatePeriodSB3.ResumeLayout(False)
        Me.grbInterfaceSB3.ResumeLayout(False)
        Me.grbSBPacketStatus3.ResumeLayout(False)
        Me.grbCctSetup3.ResumeLayout(False)
        Me.tpCIOSB2.ResumeLayout(False)
        Me.grbDeglitchSetup2.ResumeLayout(False)
        Me.grbUpdatePeriodSB2.ResumeLayout(False)
        Me.pUpdatePeriodSB2.ResumeLayout(False)
        Me.grbCctSetup2.ResumeLayout(False)
        Me.grbInterfaceSB2.ResumeLayout(False)
        Me.grbSBPacketStatus2.ResumeLayout(False)
        Me.tpCIOSB1.ResumeLayout(False)
        Me.grbDeglitchSetup1.ResumeLayout(False)
        Me.grbUpdatePeriodSB1.ResumeLayout(False)
        Me.pUpdatePeriodSB1.ResumeLayout(False)
        Me.grbInterfaceSB1.ResumeLayout(False)
        Me.grbCctSetup1.ResumeLayout(False)
        Me.grbSBPacketStatus1.ResumeLayout(False)
        Me.tpCIOSB4.ResumeLayout(False)
        Me.grbDeglitchSetup4.ResumeLayout(False)
        Me.grbUpdatePeriodSB4.ResumeLayout(False)
        Me.pUpdatePeriodSB4.ResumeLayout(False)
        Me.grbCctSetup4.ResumeLayout(False)
        Me.grbInterfaceSB4.ResumeLayout(False)
        Me.grbSBPacketStatus4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
