Partial Class VIDEO_O
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()

        '
        'grbDynamicSB3
        '
        Me.grbDynamicSB3.Controls.Add(Me.ESC1SB3)
        Me.grbDynamicSB3.Controls.Add(Me.ESC2SB3)
        Me.grbDynamicSB3.Controls.Add(Me.lblESC2SB3)
        Me.grbDynamicSB3.Controls.Add(Me.lblESC1SB3)
        Me.grbDynamicSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDynamicSB3.Location = New System.Drawing.Point(12, 66)
        Me.grbDynamicSB3.Name = "grbDynamicSB3"
        Me.grbDynamicSB3.Size = New System.Drawing.Size(208, 64)
        Me.grbDynamicSB3.TabIndex = 273
        Me.grbDynamicSB3.TabStop = False
        Me.grbDynamicSB3.Visible = False
        '
        'ESC1SB3
        '
        Me.ESC1SB3.BackColor = System.Drawing.SystemColors.Window
        Me.ESC1SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC1SB3.ForeColor = System.Drawing.Color.Black
        Me.ESC1SB3.Hexadecimal = True
        Me.ESC1SB3.Location = New System.Drawing.Point(124, 12)
        Me.ESC1SB3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC1SB3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC1SB3.Name = "ESC1SB3"
        Me.ESC1SB3.Size = New System.Drawing.Size(70, 21)
        Me.ESC1SB3.TabIndex = 233
        Me.ESC1SB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC1SB3.valrevexDpArrayIndex = 4
        Me.ESC1SB3.valrevexDpMax = 254
        Me.ESC1SB3.valrevexDpMin = 1
        Me.ESC1SB3.valrevexDpName = "ESC#1"
        Me.ESC1SB3.valrevexGrpIndex = 3
        '
        'ESC2SB3
        '
        Me.ESC2SB3.BackColor = System.Drawing.SystemColors.Window
        Me.ESC2SB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC2SB3.ForeColor = System.Drawing.Color.Black
        Me.ESC2SB3.Hexadecimal = True
        Me.ESC2SB3.Location = New System.Drawing.Point(124, 36)
        Me.ESC2SB3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC2SB3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC2SB3.Name = "ESC2SB3"
        Me.ESC2SB3.Size = New System.Drawing.Size(70, 21)
        Me.ESC2SB3.TabIndex = 234
        Me.ESC2SB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC2SB3.valrevexDpArrayIndex = 4
        Me.ESC2SB3.valrevexDpMax = 254
        Me.ESC2SB3.valrevexDpMin = 1
        Me.ESC2SB3.valrevexDpName = "ESC#2"
        Me.ESC2SB3.valrevexGrpIndex = 3
        '
        'lblESC2SB3
        '
        Me.lblESC2SB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC2SB3.Location = New System.Drawing.Point(8, 36)
        Me.lblESC2SB3.Name = "lblESC2SB3"
        Me.lblESC2SB3.Size = New System.Drawing.Size(112, 21)
        Me.lblESC2SB3.TabIndex = 230
        Me.lblESC2SB3.Text = "Byte  2"
        Me.lblESC2SB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC2SB3.valrevexDpArrayIndex = 4
        Me.lblESC2SB3.valrevexDpName = "ESC#2"
        Me.lblESC2SB3.valrevexGrpIndex = 3
        '
        'lblESC1SB3
        '
        Me.lblESC1SB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC1SB3.Location = New System.Drawing.Point(8, 12)
        Me.lblESC1SB3.Name = "lblESC1SB3"
        Me.lblESC1SB3.Size = New System.Drawing.Size(112, 21)
        Me.lblESC1SB3.TabIndex = 226
        Me.lblESC1SB3.Text = "Byte  1"
        Me.lblESC1SB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC1SB3.valrevexDpArrayIndex = 4
        Me.lblESC1SB3.valrevexDpName = "ESC#1"
        Me.lblESC1SB3.valrevexGrpIndex = 3
        '
        'grbBasicSetupSB4
        '
        Me.grbBasicSetupSB4.Controls.Add(Me.AssignedModeTypeSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.InterfaceTypeSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.AddressModeSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.AddressModeCinSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.AddressModeCoutSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.lblInterfaceTypeSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.lblAddressModeSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.grbEchoSB4)
        Me.grbBasicSetupSB4.Controls.Add(Me.grbDynamicSB4)
        Me.grbBasicSetupSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicSetupSB4.Location = New System.Drawing.Point(248, 180)
        Me.grbBasicSetupSB4.Name = "grbBasicSetupSB4"
        Me.grbBasicSetupSB4.Size = New System.Drawing.Size(232, 172)
        Me.grbBasicSetupSB4.TabIndex = 8
        Me.grbBasicSetupSB4.TabStop = False
        Me.grbBasicSetupSB4.Text = "SB #4"
        '
        'AssignedModeTypeSB4
        '
        Me.AssignedModeTypeSB4.Controls.Add(Me.pAssignedModeTypeSB4)
        Me.AssignedModeTypeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignedModeTypeSB4.Location = New System.Drawing.Point(6, 66)
        Me.AssignedModeTypeSB4.Name = "AssignedModeTypeSB4"
        Me.AssignedModeTypeSB4.Size = New System.Drawing.Size(219, 100)
        Me.AssignedModeTypeSB4.TabIndex = 35
        Me.AssignedModeTypeSB4.TabStop = False
        Me.AssignedModeTypeSB4.Visible = False
        '
        'pAssignedModeTypeSB4
        '
        Me.pAssignedModeTypeSB4.Controls.Add(Me.rbVnaSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.rbBroadcastSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.FarVnaNumSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.FarVportVnaSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.FarVnaMultSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.FarVportBrdcSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.lblFarVnaNumSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.lblFarVportVnaSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.lblFarVnaMultSB4)
        Me.pAssignedModeTypeSB4.Controls.Add(Me.lblFarVportBrdcSB4)
        Me.pAssignedModeTypeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pAssignedModeTypeSB4.Location = New System.Drawing.Point(3, 8)
        Me.pAssignedModeTypeSB4.Name = "pAssignedModeTypeSB4"
        Me.pAssignedModeTypeSB4.Size = New System.Drawing.Size(212, 90)
        Me.pAssignedModeTypeSB4.TabIndex = 272
        Me.pAssignedModeTypeSB4.valrevexDisableBackColor = True
        Me.pAssignedModeTypeSB4.valrevexDisableText = False
        Me.pAssignedModeTypeSB4.valrevexDpArrayIndex = 5
        Me.pAssignedModeTypeSB4.valrevexDpName = "AssignedModeType"
        Me.pAssignedModeTypeSB4.valrevexGrpIndex = 3
        Me.pAssignedModeTypeSB4.valrevexShowValueAsLabel = False
        Me.pAssignedModeTypeSB4.valrevexUseOwnStatusColor = False
        '
        'rbVnaSB4
        '
        Me.rbVnaSB4.CausesValidation = False
        Me.rbVnaSB4.Checked = True
        Me.rbVnaSB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbVnaSB4.HiddenValue = Nothing
        Me.rbVnaSB4.Location = New System.Drawing.Point(2, 2)
        Me.rbVnaSB4.Name = "rbVnaSB4"
        Me.rbVnaSB4.SetColor = System.Drawing.Color.Empty
        Me.rbVnaSB4.SetNoCheck = False
        Me.rbVnaSB4.SetReadOnly = False
        Me.rbVnaSB4.Size = New System.Drawing.Size(88, 18)
        Me.rbVnaSB4.StatusColor = System.Drawing.SystemColors.Window
        Me.rbVnaSB4.TabIndex = 0
        Me.rbVnaSB4.TabStop = True
        Me.rbVnaSB4.Text = "VNA"
        '
        'rbBroadcastSB4
        '
        Me.rbBroadcastSB4.CausesValidation = False
        Me.rbBroadcastSB4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbBroadcastSB4.HiddenValue = Nothing
        Me.rbBroadcastSB4.Location = New System.Drawing.Point(2, 47)
        Me.rbBroadcastSB4.Name = "rbBroadcastSB4"
        Me.rbBroadcastSB4.SetColor = System.Drawing.Color.Empty
        Me.rbBroadcastSB4.SetNoCheck = False
        Me.rbBroadcastSB4.SetReadOnly = False
        Me.rbBroadcastSB4.Size = New System.Drawing.Size(162, 18)
        Me.rbBroadcastSB4.StatusColor = System.Drawing.SystemColors.Window
        Me.rbBroadcastSB4.TabIndex = 1
        Me.rbBroadcastSB4.Text = "Broadcast/Multicast"
        '
        'FarVnaNumSB4
        '
        Me.FarVnaNumSB4.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaNumSB4.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaNumSB4.Location = New System.Drawing.Point(52, 23)
        Me.FarVnaNumSB4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaNumSB4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaNumSB4.Name = "FarVnaNumSB4"
        Me.FarVnaNumSB4.ReadOnly = True
        Me.FarVnaNumSB4.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaNumSB4.TabIndex = 199
        Me.FarVnaNumSB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaNumSB4.valrevexDisableText = True
        Me.FarVnaNumSB4.valrevexDpArrayIndex = 5
        Me.FarVnaNumSB4.valrevexDpMax = 6143
        Me.FarVnaNumSB4.valrevexDpMin = 1
        Me.FarVnaNumSB4.valrevexDpName = "FarVna"
        Me.FarVnaNumSB4.valrevexGrpIndex = 3
        '
        'FarVportVnaSB4
        '
        Me.FarVportVnaSB4.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportVnaSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportVnaSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportVnaSB4.ForeColor = System.Drawing.Color.Black
        Me.FarVportVnaSB4.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportVnaSB4.ItemHeight = 13
        Me.FarVportVnaSB4.Location = New System.Drawing.Point(144, 23)
        Me.FarVportVnaSB4.MaxDropDownItems = 15
        Me.FarVportVnaSB4.Name = "FarVportVnaSB4"
        Me.FarVportVnaSB4.Size = New System.Drawing.Size(65, 21)
        Me.FarVportVnaSB4.TabIndex = 209
        Me.FarVportVnaSB4.Text = "-"
        Me.FarVportVnaSB4.valrevexDisableText = True
        Me.FarVportVnaSB4.valrevexDpAdditionalValue = Nothing
        Me.FarVportVnaSB4.valrevexDpArrayIndex = 5
        Me.FarVportVnaSB4.valrevexDpMax = 0
        Me.FarVportVnaSB4.valrevexDpMin = 0
        Me.FarVportVnaSB4.valrevexDpName = "FarVport"
        Me.FarVportVnaSB4.valrevexGrpIndex = 3
        '
        'FarVnaMultSB4
        '
        Me.FarVnaMultSB4.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaMultSB4.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultSB4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaMultSB4.Location = New System.Drawing.Point(52, 67)
        Me.FarVnaMultSB4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaMultSB4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaMultSB4.Name = "FarVnaMultSB4"
        Me.FarVnaMultSB4.ReadOnly = True
        Me.FarVnaMultSB4.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaMultSB4.TabIndex = 220
        Me.FarVnaMultSB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaMultSB4.valrevexDisableText = True
        Me.FarVnaMultSB4.valrevexDpArrayIndex = 5
        Me.FarVnaMultSB4.valrevexDpMax = 255
        Me.FarVnaMultSB4.valrevexDpMin = 0
        Me.FarVnaMultSB4.valrevexDpName = "FarGroupNumber"
        Me.FarVnaMultSB4.valrevexGrpIndex = 3
        '
        'FarVportBrdcSB4
        '
        Me.FarVportBrdcSB4.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportBrdcSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportBrdcSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportBrdcSB4.ForeColor = System.Drawing.Color.Black
        Me.FarVportBrdcSB4.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportBrdcSB4.ItemHeight = 13
        Me.FarVportBrdcSB4.Location = New System.Drawing.Point(144, 67)
        Me.FarVportBrdcSB4.MaxDropDownItems = 15
        Me.FarVportBrdcSB4.Name = "FarVportBrdcSB4"
        Me.FarVportBrdcSB4.Size = New System.Drawing.Size(65, 21)
        Me.FarVportBrdcSB4.TabIndex = 211
        Me.FarVportBrdcSB4.Text = "-"
        Me.FarVportBrdcSB4.valrevexDisableText = True
        Me.FarVportBrdcSB4.valrevexDpAdditionalValue = Nothing
        Me.FarVportBrdcSB4.valrevexDpArrayIndex = 5
        Me.FarVportBrdcSB4.valrevexDpMax = 0
        Me.FarVportBrdcSB4.valrevexDpMin = 0
        Me.FarVportBrdcSB4.valrevexDpName = "FarVport"
        Me.FarVportBrdcSB4.valrevexGrpIndex = 3
        '
        'lblFarVnaNumSB4
        '
        Me.lblFarVnaNumSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaNumSB4.Location = New System.Drawing.Point(12, 23)
        Me.lblFarVnaNumSB4.Name = "lblFarVnaNumSB4"
        Me.lblFarVnaNumSB4.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVnaNumSB4.TabIndex = 284
        Me.lblFarVnaNumSB4.Text = "VNA #"
        Me.lblFarVnaNumSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaNumSB4.valrevexDpArrayIndex = 5
        Me.lblFarVnaNumSB4.valrevexDpName = "FarVna"
        Me.lblFarVnaNumSB4.valrevexGrpIndex = 3
        '
        'lblFarVportVnaSB4
        '
        Me.lblFarVportVnaSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportVnaSB4.Location = New System.Drawing.Point(116, 23)
        Me.lblFarVportVnaSB4.Name = "lblFarVportVnaSB4"
        Me.lblFarVportVnaSB4.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportVnaSB4.TabIndex = 286
        Me.lblFarVportVnaSB4.Text = "Port"
        Me.lblFarVportVnaSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportVnaSB4.valrevexDpArrayIndex = 5
        Me.lblFarVportVnaSB4.valrevexDpName = "FarVport"
        Me.lblFarVportVnaSB4.valrevexGrpIndex = 3
        '
        'lblFarVnaMultSB4
        '
        Me.lblFarVnaMultSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaMultSB4.Location = New System.Drawing.Point(4, 67)
        Me.lblFarVnaMultSB4.Name = "lblFarVnaMultSB4"
        Me.lblFarVnaMultSB4.Size = New System.Drawing.Size(56, 20)
        Me.lblFarVnaMultSB4.TabIndex = 285
        Me.lblFarVnaMultSB4.Text = "Group #"
        Me.lblFarVnaMultSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaMultSB4.valrevexDpArrayIndex = 5
        Me.lblFarVnaMultSB4.valrevexDpName = "FarGroupNumber"
        Me.lblFarVnaMultSB4.valrevexGrpIndex = 3
        '
        'lblFarVportBrdcSB4
        '
        Me.lblFarVportBrdcSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportBrdcSB4.Location = New System.Drawing.Point(116, 67)
        Me.lblFarVportBrdcSB4.Name = "lblFarVportBrdcSB4"
        Me.lblFarVportBrdcSB4.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportBrdcSB4.TabIndex = 287
        Me.lblFarVportBrdcSB4.Text = "Port"
        Me.lblFarVportBrdcSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportBrdcSB4.valrevexDpArrayIndex = 5
        Me.lblFarVportBrdcSB4.valrevexDpName = "FarVport"
        Me.lblFarVportBrdcSB4.valrevexGrpIndex = 3
        '
        'InterfaceTypeSB4
        '
        Me.InterfaceTypeSB4.BackColor = System.Drawing.SystemColors.Window
        Me.InterfaceTypeSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InterfaceTypeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeSB4.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeSB4.FormatToType = valrevexComboBox.FormatType.None
        Me.InterfaceTypeSB4.ItemHeight = 13
        Me.InterfaceTypeSB4.Location = New System.Drawing.Point(109, 16)
        Me.InterfaceTypeSB4.MaxDropDownItems = 15
        Me.InterfaceTypeSB4.Name = "InterfaceTypeSB4"
        Me.InterfaceTypeSB4.Size = New System.Drawing.Size(99, 21)
        Me.InterfaceTypeSB4.TabIndex = 144
        Me.InterfaceTypeSB4.valrevexDisableText = False
        Me.InterfaceTypeSB4.valrevexDpAdditionalValue = Nothing
        Me.InterfaceTypeSB4.valrevexDpArrayIndex = 3
        Me.InterfaceTypeSB4.valrevexDpMax = 0
        Me.InterfaceTypeSB4.valrevexDpMin = 0
        Me.InterfaceTypeSB4.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeSB4.valrevexGrpIndex = 3
        '
        'AddressModeSB4
        '
        Me.AddressModeSB4.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeSB4.ForeColor = System.Drawing.Color.Black
        Me.AddressModeSB4.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeSB4.ItemHeight = 13
        Me.AddressModeSB4.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeSB4.MaxDropDownItems = 15
        Me.AddressModeSB4.Name = "AddressModeSB4"
        Me.AddressModeSB4.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeSB4.TabIndex = 138
        Me.AddressModeSB4.valrevexDisableText = False
        Me.AddressModeSB4.valrevexDpAdditionalValue = Nothing
        Me.AddressModeSB4.valrevexDpArrayIndex = 5
        Me.AddressModeSB4.valrevexDpMax = 0
        Me.AddressModeSB4.valrevexDpMin = 0
        Me.AddressModeSB4.valrevexDpName = "AddressMode"
        Me.AddressModeSB4.valrevexGrpIndex = 3
        Me.AddressModeSB4.Visible = False
        '
        'AddressModeCinSB4
        '
        Me.AddressModeCinSB4.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCinSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCinSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCinSB4.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCinSB4.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCinSB4.ItemHeight = 13
        Me.AddressModeCinSB4.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCinSB4.MaxDropDownItems = 15
        Me.AddressModeCinSB4.Name = "AddressModeCinSB4"
        Me.AddressModeCinSB4.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCinSB4.TabIndex = 276
        Me.AddressModeCinSB4.valrevexDisableText = False
        Me.AddressModeCinSB4.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCinSB4.valrevexDpArrayIndex = 5
        Me.AddressModeCinSB4.valrevexDpMax = 0
        Me.AddressModeCinSB4.valrevexDpMin = 0
        Me.AddressModeCinSB4.valrevexDpName = "AddressModeCin"
        Me.AddressModeCinSB4.valrevexGrpIndex = 3
        Me.AddressModeCinSB4.Visible = False
        '
        'AddressModeCoutSB4
        '
        Me.AddressModeCoutSB4.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCoutSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCoutSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCoutSB4.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCoutSB4.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCoutSB4.ItemHeight = 13
        Me.AddressModeCoutSB4.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCoutSB4.MaxDropDownItems = 15
        Me.AddressModeCoutSB4.Name = "AddressModeCoutSB4"
        Me.AddressModeCoutSB4.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCoutSB4.TabIndex = 277
        Me.AddressModeCoutSB4.valrevexDisableText = False
        Me.AddressModeCoutSB4.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCoutSB4.valrevexDpArrayIndex = 5
        Me.AddressModeCoutSB4.valrevexDpMax = 0
        Me.AddressModeCoutSB4.valrevexDpMin = 0
        Me.AddressModeCoutSB4.valrevexDpName = "AddressModeCout"
        Me.AddressModeCoutSB4.valrevexGrpIndex = 3
        Me.AddressModeCoutSB4.Visible = False
        '
        'lblInterfaceTypeSB4
        '
        Me.lblInterfaceTypeSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeSB4.Location = New System.Drawing.Point(7, 16)
        Me.lblInterfaceTypeSB4.Name = "lblInterfaceTypeSB4"
        Me.lblInterfaceTypeSB4.Size = New System.Drawing.Size(121, 22)
        Me.lblInterfaceTypeSB4.TabIndex = 143
        Me.lblInterfaceTypeSB4.Text = "Interface"
        Me.lblInterfaceTypeSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeSB4.valrevexDpArrayIndex = 3
        Me.lblInterfaceTypeSB4.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeSB4.valrevexGrpIndex = 3
        '
        'lblAddressModeSB4
        '
        Me.lblAddressModeSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressModeSB4.Location = New System.Drawing.Point(7, 44)
        Me.lblAddressModeSB4.Name = "lblAddressModeSB4"
        Me.lblAddressModeSB4.Size = New System.Drawing.Size(121, 21)
        Me.lblAddressModeSB4.TabIndex = 137
        Me.lblAddressModeSB4.Text = "Address Mode"
        Me.lblAddressModeSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddressModeSB4.valrevexDpArrayIndex = 5
        Me.lblAddressModeSB4.valrevexDpName = "AddressMode"
        Me.lblAddressModeSB4.valrevexGrpIndex = 3
        '
        'grbEchoSB4
        '
        Me.grbEchoSB4.Controls.Add(Me.GroupEnabledSB4)
        Me.grbEchoSB4.Controls.Add(Me.EchoGroupSB4)
        Me.grbEchoSB4.Controls.Add(Me.lblEchoGroupSB4)
        Me.grbEchoSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEchoSB4.Location = New System.Drawing.Point(12, 66)
        Me.grbEchoSB4.Name = "grbEchoSB4"
        Me.grbEchoSB4.Size = New System.Drawing.Size(208, 72)
        Me.grbEchoSB4.TabIndex = 274
        Me.grbEchoSB4.TabStop = False
        Me.grbEchoSB4.Visible = False
        '
        'GroupEnabledSB4
        '
        Me.GroupEnabledSB4.BackColor = System.Drawing.SystemColors.Window
        Me.GroupEnabledSB4.Checked = True
        Me.GroupEnabledSB4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GroupEnabledSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEnabledSB4.ForeColor = System.Drawing.Color.Black
        Me.GroupEnabledSB4.Location = New System.Drawing.Point(8, 13)
        Me.GroupEnabledSB4.Name = "GroupEnabledSB4"
        Me.GroupEnabledSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupEnabledSB4.Size = New System.Drawing.Size(144, 22)
        Me.GroupEnabledSB4.TabIndex = 230
        Me.GroupEnabledSB4.Text = " Subcribe to a Group"
        Me.GroupEnabledSB4.valrevexDisableBackColor = False
        Me.GroupEnabledSB4.valrevexDisableText = False
        Me.GroupEnabledSB4.valrevexDpArrayIndex = 5
        Me.GroupEnabledSB4.valrevexDpName = "GroupEnabled"
        Me.GroupEnabledSB4.valrevexGrpIndex = 3
        '
        'EchoGroupSB4
        '
        Me.EchoGroupSB4.BackColor = System.Drawing.SystemColors.Window
        Me.EchoGroupSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoGroupSB4.ForeColor = System.Drawing.Color.Black
        Me.EchoGroupSB4.Location = New System.Drawing.Point(124, 39)
        Me.EchoGroupSB4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EchoGroupSB4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EchoGroupSB4.Name = "EchoGroupSB4"
        Me.EchoGroupSB4.Size = New System.Drawing.Size(70, 21)
        Me.EchoGroupSB4.TabIndex = 229
        Me.EchoGroupSB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EchoGroupSB4.valrevexDpArrayIndex = 5
        Me.EchoGroupSB4.valrevexDpMax = 255
        Me.EchoGroupSB4.valrevexDpMin = 1
        Me.EchoGroupSB4.valrevexDpName = "EchoGroupNumber"
        Me.EchoGroupSB4.valrevexGrpIndex = 3
        '
        'lblEchoGroupSB4
        '
        Me.lblEchoGroupSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoGroupSB4.Location = New System.Drawing.Point(80, 39)
        Me.lblEchoGroupSB4.Name = "lblEchoGroupSB4"
        Me.lblEchoGroupSB4.Size = New System.Drawing.Size(40, 21)
        Me.lblEchoGroupSB4.TabIndex = 228
        Me.lblEchoGroupSB4.Text = "Group"
        Me.lblEchoGroupSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoGroupSB4.valrevexDpArrayIndex = 5
        Me.lblEchoGroupSB4.valrevexDpName = "EchoGroupNumber"
        Me.lblEchoGroupSB4.valrevexGrpIndex = 3
        '
        'grbDynamicSB4
        '
        Me.grbDynamicSB4.Controls.Add(Me.ESC1SB4)
        Me.grbDynamicSB4.Controls.Add(Me.ESC2SB4)
        Me.grbDynamicSB4.Controls.Add(Me.lblESC2SB4)
        Me.grbDynamicSB4.Controls.Add(Me.lblESC1SB4)
        Me.grbDynamicSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDynamicSB4.Location = New System.Drawing.Point(12, 66)
        Me.grbDynamicSB4.Name = "grbDynamicSB4"
        Me.grbDynamicSB4.Size = New System.Drawing.Size(208, 64)
        Me.grbDynamicSB4.TabIndex = 275
        Me.grbDynamicSB4.TabStop = False
        Me.grbDynamicSB4.Visible = False
        '
        'ESC1SB4
        '
        Me.ESC1SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ESC1SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC1SB4.ForeColor = System.Drawing.Color.Black
        Me.ESC1SB4.Hexadecimal = True
        Me.ESC1SB4.Location = New System.Drawing.Point(124, 12)
        Me.ESC1SB4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC1SB4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC1SB4.Name = "ESC1SB4"
        Me.ESC1SB4.Size = New System.Drawing.Size(70, 21)
        Me.ESC1SB4.TabIndex = 233
        Me.ESC1SB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC1SB4.valrevexDpArrayIndex = 5
        Me.ESC1SB4.valrevexDpMax = 254
        Me.ESC1SB4.valrevexDpMin = 1
        Me.ESC1SB4.valrevexDpName = "ESC#1"
        Me.ESC1SB4.valrevexGrpIndex = 3
        '
        'ESC2SB4
        '
        Me.ESC2SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ESC2SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC2SB4.ForeColor = System.Drawing.Color.Black
        Me.ESC2SB4.Hexadecimal = True
        Me.ESC2SB4.Location = New System.Drawing.Point(124, 36)
        Me.ESC2SB4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC2SB4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC2SB4.Name = "ESC2SB4"
        Me.ESC2SB4.Size = New System.Drawing.Size(70, 21)
        Me.ESC2SB4.TabIndex = 234
        Me.ESC2SB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC2SB4.valrevexDpArrayIndex = 5
        Me.ESC2SB4.valrevexDpMax = 254
        Me.ESC2SB4.valrevexDpMin = 1
        Me.ESC2SB4.valrevexDpName = "ESC#2"
        Me.ESC2SB4.valrevexGrpIndex = 3
        '
        'lblESC2SB4
        '
        Me.lblESC2SB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC2SB4.Location = New System.Drawing.Point(8, 36)
        Me.lblESC2SB4.Name = "lblESC2SB4"
        Me.lblESC2SB4.Size = New System.Drawing.Size(112, 21)
        Me.lblESC2SB4.TabIndex = 230
        Me.lblESC2SB4.Text = "Byte  2"
        Me.lblESC2SB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC2SB4.valrevexDpArrayIndex = 5
        Me.lblESC2SB4.valrevexDpName = "ESC#2"
        Me.lblESC2SB4.valrevexGrpIndex = 3
        '
        'lblESC1SB4
        '
        Me.lblESC1SB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC1SB4.Location = New System.Drawing.Point(8, 12)
        Me.lblESC1SB4.Name = "lblESC1SB4"
        Me.lblESC1SB4.Size = New System.Drawing.Size(112, 21)
        Me.lblESC1SB4.TabIndex = 226
        Me.lblESC1SB4.Text = "Byte  1"
        Me.lblESC1SB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC1SB4.valrevexDpArrayIndex = 5
        Me.lblESC1SB4.valrevexDpName = "ESC#1"
        Me.lblESC1SB4.valrevexGrpIndex = 3
        '
        'tpDataPortsSB
        '
        Me.tpDataPortsSB.Controls.Add(Me.grbDataPortsSB)
        Me.tpDataPortsSB.Location = New System.Drawing.Point(4, 4)
        Me.tpDataPortsSB.Name = "tpDataPortsSB"
        Me.tpDataPortsSB.Size = New System.Drawing.Size(488, 357)
        Me.tpDataPortsSB.TabIndex = 3
        Me.tpDataPortsSB.Text = "Data Ports"
        '
        'grbDataPortsSB
        '
        Me.grbDataPortsSB.Controls.Add(Me.Label10)
        Me.grbDataPortsSB.Controls.Add(Me.ValrevexCheckBox3)
        Me.grbDataPortsSB.Controls.Add(Me.InterfaceTypeDataSB1)
        Me.grbDataPortsSB.Controls.Add(Me.InterfaceTypeDataSB2)
        Me.grbDataPortsSB.Controls.Add(Me.InterfaceTypeDataSB3)
        Me.grbDataPortsSB.Controls.Add(Me.InterfaceTypeDataSB4)
        Me.grbDataPortsSB.Controls.Add(Me.BitRateSB1)
        Me.grbDataPortsSB.Controls.Add(Me.BitRateSB2)
        Me.grbDataPortsSB.Controls.Add(Me.BitRateSB3)
        Me.grbDataPortsSB.Controls.Add(Me.BitRateSB4)
        Me.grbDataPortsSB.Controls.Add(Me.ParitySB1)
        Me.grbDataPortsSB.Controls.Add(Me.ParitySB3)
        Me.grbDataPortsSB.Controls.Add(Me.ParitySB2)
        Me.grbDataPortsSB.Controls.Add(Me.ParitySB4)
        Me.grbDataPortsSB.Controls.Add(Me.ParityStopBitsSB1)
        Me.grbDataPortsSB.Controls.Add(Me.ParityStopBitsSB2)
        Me.grbDataPortsSB.Controls.Add(Me.ParityStopBitsSB3)
        Me.grbDataPortsSB.Controls.Add(Me.ParityStopBitsSB4)
        Me.grbDataPortsSB.Controls.Add(Me.ParityErrorCountSB1)
        Me.grbDataPortsSB.Controls.Add(Me.ParityErrorCountSB2)
        Me.grbDataPortsSB.Controls.Add(Me.ParityErrorCountSB3)
        Me.grbDataPortsSB.Controls.Add(Me.ParityErrorCountSB4)
        Me.grbDataPortsSB.Controls.Add(Me.TimeoutSB1)
        Me.grbDataPortsSB.Controls.Add(Me.TimeoutSB2)
        Me.grbDataPortsSB.Controls.Add(Me.TimeoutSB3)
        Me.grbDataPortsSB.Controls.Add(Me.TimeoutSB4)
        Me.grbDataPortsSB.Controls.Add(Me.DataOutSB1)
        Me.grbDataPortsSB.Controls.Add(Me.DataOutSB2)
        Me.grbDataPortsSB.Controls.Add(Me.DataOutSB3)
        Me.grbDataPortsSB.Controls.Add(Me.DataOutSB4)
        Me.grbDataPortsSB.Controls.Add(Me.HoldTimeSB1)
        Me.grbDataPortsSB.Controls.Add(Me.HoldTimeSB2)
        Me.grbDataPortsSB.Controls.Add(Me.HoldTimeSB3)
        Me.grbDataPortsSB.Controls.Add(Me.HoldTimeSB4)
        Me.grbDataPortsSB.Controls.Add(Me.XmtTestSB1)
        Me.grbDataPortsSB.Controls.Add(Me.XmtTestSB2)
        Me.grbDataPortsSB.Controls.Add(Me.XmtTestSB3)
        Me.grbDataPortsSB.Controls.Add(Me.XmtTestSB4)
        Me.grbDataPortsSB.Controls.Add(Me.HeadersEnabledSB1)
        Me.grbDataPortsSB.Controls.Add(Me.HeadersEnabledSB2)
        Me.grbDataPortsSB.Controls.Add(Me.HeadersEnabledSB3)
        Me.grbDataPortsSB.Controls.Add(Me.HeadersEnabledSB4)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVnaSB1)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVportSB1)
        Me.grbDataPortsSB.Controls.Add(Me.AgeSB1)
        Me.grbDataPortsSB.Controls.Add(Me.PeriodSB1)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVnaSB2)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVportSB2)
        Me.grbDataPortsSB.Controls.Add(Me.AgeSB2)
        Me.grbDataPortsSB.Controls.Add(Me.PeriodSB2)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVnaSB3)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVportSB3)
        Me.grbDataPortsSB.Controls.Add(Me.AgeSB3)
        Me.grbDataPortsSB.Controls.Add(Me.PeriodSB3)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVnaSB4)
        Me.grbDataPortsSB.Controls.Add(Me.EchoVportSB4)
        Me.grbDataPortsSB.Controls.Add(Me.AgeSB4)
        Me.grbDataPortsSB.Controls.Add(Me.PeriodSB4)
        Me.grbDataPortsSB.Controls.Add(Me.Label9)
        Me.grbDataPortsSB.Controls.Add(Me.Label8)
        Me.grbDataPortsSB.Controls.Add(Me.Label7)
        Me.grbDataPortsSB.Controls.Add(Me.Label6)
        Me.grbDataPortsSB.Controls.Add(Me.Label5)
        Me.grbDataPortsSB.Controls.Add(Me.lblPeriodSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblAgeSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblEchoVnaSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblDataPortsSB4)
        Me.grbDataPortsSB.Controls.Add(Me.lblDataPortsSB3)
        Me.grbDataPortsSB.Controls.Add(Me.lblDataPortsSB2)
        Me.grbDataPortsSB.Controls.Add(Me.lblDataPortsSB1)
        Me.grbDataPortsSB.Controls.Add(Me.lblHeadersEnabledSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblXmtTestSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblHoldTimeSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblDataOutSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblTimeoutSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblParityErrorCountSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblBitRateSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblInterfaceTypeDataSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblParityStopBitsSB)
        Me.grbDataPortsSB.Controls.Add(Me.lblParitySB)
        Me.grbDataPortsSB.Controls.Add(Me.Label15)
        Me.grbDataPortsSB.Controls.Add(Me.Label14)
        Me.grbDataPortsSB.Controls.Add(Me.Label13)
        Me.grbDataPortsSB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDataPortsSB.Location = New System.Drawing.Point(4, -6)
        Me.grbDataPortsSB.Name = "grbDataPortsSB"
        Me.grbDataPortsSB.Size = New System.Drawing.Size(480, 358)
        Me.grbDataPortsSB.TabIndex = 63
        Me.grbDataPortsSB.TabStop = False
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(0, 333)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(480, 2)
        Me.Label10.TabIndex = 275
        '
        'ValrevexCheckBox3
        '
        Me.ValrevexCheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox3.Location = New System.Drawing.Point(376, 336)
        Me.ValrevexCheckBox3.Name = "ValrevexCheckBox3"
        Me.ValrevexCheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox3.Size = New System.Drawing.Size(96, 19)
        Me.ValrevexCheckBox3.TabIndex = 274
        Me.ValrevexCheckBox3.Text = "Clear Counts"
        Me.ValrevexCheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox3.valrevexDisableBackColor = False
        Me.ValrevexCheckBox3.valrevexDisableText = False
        Me.ValrevexCheckBox3.valrevexDpName = "ClrCvCount"
        Me.ValrevexCheckBox3.valrevexGrpIndex = 1
        '
        'InterfaceTypeDataSB1
        '
        Me.InterfaceTypeDataSB1.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeDataSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeDataSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeDataSB1.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeDataSB1.FormatToType = valrevexLabel.FormatType.None
        Me.InterfaceTypeDataSB1.Location = New System.Drawing.Point(80, 30)
        Me.InterfaceTypeDataSB1.Name = "InterfaceTypeDataSB1"
        Me.InterfaceTypeDataSB1.Size = New System.Drawing.Size(96, 21)
        Me.InterfaceTypeDataSB1.TabIndex = 206
        Me.InterfaceTypeDataSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeDataSB1.valrevexDisableBackColor = False
        Me.InterfaceTypeDataSB1.valrevexDisableText = False
        Me.InterfaceTypeDataSB1.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeDataSB1.valrevexGrpIndex = 4
        '
        'InterfaceTypeDataSB2
        '
        Me.InterfaceTypeDataSB2.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeDataSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeDataSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeDataSB2.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeDataSB2.FormatToType = valrevexLabel.FormatType.None
        Me.InterfaceTypeDataSB2.Location = New System.Drawing.Point(180, 30)
        Me.InterfaceTypeDataSB2.Name = "InterfaceTypeDataSB2"
        Me.InterfaceTypeDataSB2.Size = New System.Drawing.Size(96, 21)
        Me.InterfaceTypeDataSB2.TabIndex = 207
        Me.InterfaceTypeDataSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeDataSB2.valrevexDisableBackColor = False
        Me.InterfaceTypeDataSB2.valrevexDisableText = False
        Me.InterfaceTypeDataSB2.valrevexDpArrayIndex = 1
        Me.InterfaceTypeDataSB2.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeDataSB2.valrevexGrpIndex = 4
        '
        'InterfaceTypeDataSB3
        '
        Me.InterfaceTypeDataSB3.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeDataSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeDataSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeDataSB3.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeDataSB3.FormatToType = valrevexLabel.FormatType.None
        Me.InterfaceTypeDataSB3.Location = New System.Drawing.Point(280, 30)
    End Sub

End Class
