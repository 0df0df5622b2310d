Imports ValrevexControls.ValrevexControl
Partial Public Class VIDEO_I
    Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'lblFarVportVnaSB2
        '
        Me.lblFarVportVnaSB2.TabIndex = 282
        Me.lblFarVportVnaSB2.Text = "Port"
        Me.lblFarVportVnaSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportVnaSB2.valrevexDpArrayIndex = 3
        Me.lblFarVportVnaSB2.valrevexDpName = "FarVport"
        Me.lblFarVportVnaSB2.valrevexGrpIndex = 3
        '
        'lblFarVnaMultSB2
        '
        Me.lblFarVnaMultSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaMultSB2.Location = New System.Drawing.Point(4, 67)
        Me.lblFarVnaMultSB2.Name = "lblFarVnaMultSB2"
        Me.lblFarVnaMultSB2.Size = New System.Drawing.Size(56, 20)
        Me.lblFarVnaMultSB2.TabIndex = 281
        Me.lblFarVnaMultSB2.Text = "Group #"
        Me.lblFarVnaMultSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaMultSB2.valrevexDpArrayIndex = 3
        Me.lblFarVnaMultSB2.valrevexDpName = "FarGroupNumber"
        Me.lblFarVnaMultSB2.valrevexGrpIndex = 3
        '
        'lblFarVportBrdcSB2
        '
        Me.lblFarVportBrdcSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportBrdcSB2.Location = New System.Drawing.Point(116, 67)
        Me.lblFarVportBrdcSB2.Name = "lblFarVportBrdcSB2"
        Me.lblFarVportBrdcSB2.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportBrdcSB2.TabIndex = 283
        Me.lblFarVportBrdcSB2.Text = "Port"
        Me.lblFarVportBrdcSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportBrdcSB2.valrevexDpArrayIndex = 3
        Me.lblFarVportBrdcSB2.valrevexDpName = "FarVport"
        Me.lblFarVportBrdcSB2.valrevexGrpIndex = 3
        '
        'InterfaceTypeSB2
        '
        Me.InterfaceTypeSB2.BackColor = System.Drawing.SystemColors.Window
        Me.InterfaceTypeSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InterfaceTypeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeSB2.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeSB2.FormatToType = valrevexComboBox.FormatType.None
        Me.InterfaceTypeSB2.ItemHeight = 13
        Me.InterfaceTypeSB2.Location = New System.Drawing.Point(109, 16)
        Me.InterfaceTypeSB2.MaxDropDownItems = 15
        Me.InterfaceTypeSB2.Name = "InterfaceTypeSB2"
        Me.InterfaceTypeSB2.Size = New System.Drawing.Size(99, 21)
        Me.InterfaceTypeSB2.TabIndex = 144
        Me.InterfaceTypeSB2.valrevexDisableText = False
        Me.InterfaceTypeSB2.valrevexDpAdditionalValue = Nothing
        Me.InterfaceTypeSB2.valrevexDpArrayIndex = 1
        Me.InterfaceTypeSB2.valrevexDpMax = 0
        Me.InterfaceTypeSB2.valrevexDpMin = 0
        Me.InterfaceTypeSB2.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeSB2.valrevexGrpIndex = 3
        '
        'AddressModeSB2
        '
        Me.AddressModeSB2.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeSB2.ForeColor = System.Drawing.Color.Black
        Me.AddressModeSB2.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeSB2.ItemHeight = 13
        Me.AddressModeSB2.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeSB2.MaxDropDownItems = 15
        Me.AddressModeSB2.Name = "AddressModeSB2"
        Me.AddressModeSB2.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeSB2.TabIndex = 138
        Me.AddressModeSB2.valrevexDisableText = False
        Me.AddressModeSB2.valrevexDpAdditionalValue = Nothing
        Me.AddressModeSB2.valrevexDpArrayIndex = 3
        Me.AddressModeSB2.valrevexDpMax = 0
        Me.AddressModeSB2.valrevexDpMin = 0
        Me.AddressModeSB2.valrevexDpName = "AddressMode"
        Me.AddressModeSB2.valrevexGrpIndex = 3
        Me.AddressModeSB2.Visible = False
        '
        'AddressModeCinSB2
        '
        Me.AddressModeCinSB2.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCinSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCinSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCinSB2.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCinSB2.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCinSB2.ItemHeight = 13
        Me.AddressModeCinSB2.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCinSB2.MaxDropDownItems = 15
        Me.AddressModeCinSB2.Name = "AddressModeCinSB2"
        Me.AddressModeCinSB2.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCinSB2.TabIndex = 276
        Me.AddressModeCinSB2.valrevexDisableText = False
        Me.AddressModeCinSB2.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCinSB2.valrevexDpArrayIndex = 3
        Me.AddressModeCinSB2.valrevexDpMax = 0
        Me.AddressModeCinSB2.valrevexDpMin = 0
        Me.AddressModeCinSB2.valrevexDpName = "AddressModeCin"
        Me.AddressModeCinSB2.valrevexGrpIndex = 3
        Me.AddressModeCinSB2.Visible = False
        '
        'AddressModeCoutSB2
        '
        Me.AddressModeCoutSB2.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCoutSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCoutSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCoutSB2.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCoutSB2.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCoutSB2.ItemHeight = 13
        Me.AddressModeCoutSB2.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCoutSB2.MaxDropDownItems = 15
        Me.AddressModeCoutSB2.Name = "AddressModeCoutSB2"
        Me.AddressModeCoutSB2.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCoutSB2.TabIndex = 277
        Me.AddressModeCoutSB2.valrevexDisableText = False
        Me.AddressModeCoutSB2.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCoutSB2.valrevexDpArrayIndex = 3
        Me.AddressModeCoutSB2.valrevexDpMax = 0
        Me.AddressModeCoutSB2.valrevexDpMin = 0
        Me.AddressModeCoutSB2.valrevexDpName = "AddressModeCout"
        Me.AddressModeCoutSB2.valrevexGrpIndex = 3
        Me.AddressModeCoutSB2.Visible = False
        '
        'lblInterfaceTypeSB2
        '
        Me.lblInterfaceTypeSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeSB2.Location = New System.Drawing.Point(7, 16)
        Me.lblInterfaceTypeSB2.Name = "lblInterfaceTypeSB2"
        Me.lblInterfaceTypeSB2.Size = New System.Drawing.Size(121, 22)
        Me.lblInterfaceTypeSB2.TabIndex = 143
        Me.lblInterfaceTypeSB2.Text = "Interface"
        Me.lblInterfaceTypeSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeSB2.valrevexDpArrayIndex = 1
        Me.lblInterfaceTypeSB2.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeSB2.valrevexGrpIndex = 3
        '
        'lblAddressModeSB2
        '
        Me.lblAddressModeSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressModeSB2.Location = New System.Drawing.Point(7, 44)
        Me.lblAddressModeSB2.Name = "lblAddressModeSB2"
        Me.lblAddressModeSB2.Size = New System.Drawing.Size(121, 21)
        Me.lblAddressModeSB2.TabIndex = 137
        Me.lblAddressModeSB2.Text = "Address Mode"
        Me.lblAddressModeSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddressModeSB2.valrevexDpArrayIndex = 3
        Me.lblAddressModeSB2.valrevexDpName = "AddressMode"
        Me.lblAddressModeSB2.valrevexGrpIndex = 3
        '
        'grbEchoSB2
        '
        Me.grbEchoSB2.Controls.Add(Me.GroupEnabledSB2)
        Me.grbEchoSB2.Controls.Add(Me.EchoGroupSB2)
        Me.grbEchoSB2.Controls.Add(Me.lblEchoGroupSB2)
        Me.grbEchoSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEchoSB2.Location = New System.Drawing.Point(12, 66)
        Me.grbEchoSB2.Name = "grbEchoSB2"
        Me.grbEchoSB2.Size = New System.Drawing.Size(208, 72)
        Me.grbEchoSB2.TabIndex = 274
        Me.grbEchoSB2.TabStop = False
        Me.grbEchoSB2.Visible = False
        '
        'GroupEnabledSB2
        '
        Me.GroupEnabledSB2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupEnabledSB2.Checked = True
        Me.GroupEnabledSB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GroupEnabledSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEnabledSB2.ForeColor = System.Drawing.Color.Black
        Me.GroupEnabledSB2.Location = New System.Drawing.Point(8, 13)
        Me.GroupEnabledSB2.Name = "GroupEnabledSB2"
        Me.GroupEnabledSB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupEnabledSB2.Size = New System.Drawing.Size(144, 22)
        Me.GroupEnabledSB2.TabIndex = 230
        Me.GroupEnabledSB2.Text = " Subcribe to a Group"
        Me.GroupEnabledSB2.valrevexDisableBackColor = False
        Me.GroupEnabledSB2.valrevexDisableText = False
        Me.GroupEnabledSB2.valrevexDpArrayIndex = 3
        Me.GroupEnabledSB2.valrevexDpName = "GroupEnabled"
        Me.GroupEnabledSB2.valrevexGrpIndex = 3
        '
        'EchoGroupSB2
        '
        Me.EchoGroupSB2.BackColor = System.Drawing.SystemColors.Window
        Me.EchoGroupSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoGroupSB2.ForeColor = System.Drawing.Color.Black
        Me.EchoGroupSB2.Location = New System.Drawing.Point(124, 39)
        Me.EchoGroupSB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EchoGroupSB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EchoGroupSB2.Name = "EchoGroupSB2"
        Me.EchoGroupSB2.Size = New System.Drawing.Size(70, 21)
        Me.EchoGroupSB2.TabIndex = 229
        Me.EchoGroupSB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EchoGroupSB2.valrevexDpArrayIndex = 3
        Me.EchoGroupSB2.valrevexDpMax = 255
        Me.EchoGroupSB2.valrevexDpMin = 1
        Me.EchoGroupSB2.valrevexDpName = "EchoGroupNumber"
        Me.EchoGroupSB2.valrevexGrpIndex = 3
        '
        'lblEchoGroupSB2
        '
        Me.lblEchoGroupSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoGroupSB2.Location = New System.Drawing.Point(80, 39)
        Me.lblEchoGroupSB2.Name = "lblEchoGroupSB2"
        Me.lblEchoGroupSB2.Size = New System.Drawing.Size(40, 21)
        Me.lblEchoGroupSB2.TabIndex = 228
        Me.lblEchoGroupSB2.Text = "Group"
        Me.lblEchoGroupSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoGroupSB2.valrevexDpArrayIndex = 3
        Me.lblEchoGroupSB2.valrevexDpName = "EchoGroupNumber"
        Me.lblEchoGroupSB2.valrevexGrpIndex = 3
        '
        'grbDynamicSB2
        '
        Me.grbDynamicSB2.Controls.Add(Me.ESC1SB2)
        Me.grbDynamicSB2.Controls.Add(Me.ESC2SB2)
        Me.grbDynamicSB2.Controls.Add(Me.lblESC2SB2)
        Me.grbDynamicSB2.Controls.Add(Me.lblESC1SB2)
        Me.grbDynamicSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDynamicSB2.Location = New System.Drawing.Point(12, 66)
        Me.grbDynamicSB2.Name = "grbDynamicSB2"
        Me.grbDynamicSB2.Size = New System.Drawing.Size(208, 64)
        Me.grbDynamicSB2.TabIndex = 275
        Me.grbDynamicSB2.TabStop = False
        Me.grbDynamicSB2.Visible = False
        '
        'ESC1SB2
        '
        Me.ESC1SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ESC1SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC1SB2.ForeColor = System.Drawing.Color.Black
        Me.ESC1SB2.Hexadecimal = True
        Me.ESC1SB2.Location = New System.Drawing.Point(124, 12)
        Me.ESC1SB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC1SB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC1SB2.Name = "ESC1SB2"
        Me.ESC1SB2.Size = New System.Drawing.Size(70, 21)
        Me.ESC1SB2.TabIndex = 233
        Me.ESC1SB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC1SB2.valrevexDpArrayIndex = 3
        Me.ESC1SB2.valrevexDpMax = 254
        Me.ESC1SB2.valrevexDpMin = 1
        Me.ESC1SB2.valrevexDpName = "ESC#1"
        Me.ESC1SB2.valrevexGrpIndex = 3
        '
        'ESC2SB2
        '
        Me.ESC2SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ESC2SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC2SB2.ForeColor = System.Drawing.Color.Black
        Me.ESC2SB2.Hexadecimal = True
        Me.ESC2SB2.Location = New System.Drawing.Point(124, 36)
        Me.ESC2SB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC2SB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC2SB2.Name = "ESC2SB2"
        Me.ESC2SB2.Size = New System.Drawing.Size(70, 21)
        Me.ESC2SB2.TabIndex = 234
        Me.ESC2SB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC2SB2.valrevexDpArrayIndex = 3
        Me.ESC2SB2.valrevexDpMax = 254
        Me.ESC2SB2.valrevexDpMin = 1
        Me.ESC2SB2.valrevexDpName = "ESC#2"
        Me.ESC2SB2.valrevexGrpIndex = 3
        '
        'lblESC2SB2
        '
        Me.lblESC2SB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC2SB2.Location = New System.Drawing.Point(8, 36)
        Me.lblESC2SB2.Name = "lblESC2SB2"
        Me.lblESC2SB2.Size = New System.Drawing.Size(112, 21)
        Me.lblESC2SB2.TabIndex = 230
        Me.lblESC2SB2.Text = "Byte  2"
        Me.lblESC2SB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC2SB2.valrevexDpArrayIndex = 3
        Me.lblESC2SB2.valrevexDpName = "ESC#2"
        Me.lblESC2SB2.valrevexGrpIndex = 3
        '
        'lblESC1SB2
        '
        Me.lblESC1SB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC1SB2.Location = New System.Drawing.Point(8, 12)
        Me.lblESC1SB2.Name = "lblESC1SB2"
        Me.lblESC1SB2.Size = New System.Drawing.Size(112, 21)
        Me.lblESC1SB2.TabIndex = 226
        Me.lblESC1SB2.Text = "Byte  1"
        Me.lblESC1SB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC1SB2.valrevexDpArrayIndex = 3
        Me.lblESC1SB2.valrevexDpName = "ESC#1"
        Me.lblESC1SB2.valrevexGrpIndex = 3
        '
        'grbBasicSetupSB3
        '
        Me.grbBasicSetupSB3.Controls.Add(Me.AssignedModeTypeSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.InterfaceTypeSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.AddressModeSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.AddressModeCinSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.AddressModeCoutSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.lblInterfaceTypeSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.lblAddressModeSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.grbEchoSB3)
        Me.grbBasicSetupSB3.Controls.Add(Me.grbDynamicSB3)
        Me.grbBasicSetupSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicSetupSB3.Location = New System.Drawing.Point(8, 180)
        Me.grbBasicSetupSB3.Name = "grbBasicSetupSB3"
        Me.grbBasicSetupSB3.Size = New System.Drawing.Size(232, 172)
        Me.grbBasicSetupSB3.TabIndex = 11
        Me.grbBasicSetupSB3.TabStop = False
        Me.grbBasicSetupSB3.Text = "SB #3"
        '
        'AssignedModeTypeSB3
        '
        Me.AssignedModeTypeSB3.Controls.Add(Me.pAssignedModeTypeSB3)
        Me.AssignedModeTypeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignedModeTypeSB3.Location = New System.Drawing.Point(6, 66)
        Me.AssignedModeTypeSB3.Name = "AssignedModeTypeSB3"
        Me.AssignedModeTypeSB3.Size = New System.Drawing.Size(219, 100)
        Me.AssignedModeTypeSB3.TabIndex = 34
        Me.AssignedModeTypeSB3.TabStop = False
        Me.AssignedModeTypeSB3.Visible = False
        '
        'pAssignedModeTypeSB3
        '
        Me.pAssignedModeTypeSB3.Controls.Add(Me.rbVnaSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.rbBroadcastSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.FarVnaNumSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.FarVportVnaSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.FarVnaMultSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.FarVportBrdcSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.lblFarVnaNumSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.lblFarVportVnaSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.lblFarVportBrdcSB3)
        Me.pAssignedModeTypeSB3.Controls.Add(Me.lblFarVnaMultSB3)
        Me.pAssignedModeTypeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pAssignedModeTypeSB3.Location = New System.Drawing.Point(3, 8)
        Me.pAssignedModeTypeSB3.Name = "pAssignedModeTypeSB3"
        Me.pAssignedModeTypeSB3.Size = New System.Drawing.Size(214, 88)
        Me.pAssignedModeTypeSB3.TabIndex = 271
        Me.pAssignedModeTypeSB3.valrevexDisableBackColor = True
        Me.pAssignedModeTypeSB3.valrevexDisableText = False
        Me.pAssignedModeTypeSB3.valrevexDpArrayIndex = 4
        Me.pAssignedModeTypeSB3.valrevexDpName = "AssignedModeType"
        Me.pAssignedModeTypeSB3.valrevexGrpIndex = 3
        Me.pAssignedModeTypeSB3.valrevexShowValueAsLabel = False
        Me.pAssignedModeTypeSB3.valrevexUseOwnStatusColor = False
        '
        'rbVnaSB3
        '
        Me.rbVnaSB3.CausesValidation = False
        Me.rbVnaSB3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbVnaSB3.HiddenValue = Nothing
        Me.rbVnaSB3.Location = New System.Drawing.Point(2, 2)
        Me.rbVnaSB3.Name = "rbVnaSB3"
        Me.rbVnaSB3.SetColor = System.Drawing.Color.Empty
        Me.rbVnaSB3.SetNoCheck = False
        Me.rbVnaSB3.SetReadOnly = False
        Me.rbVnaSB3.Size = New System.Drawing.Size(88, 18)
        Me.rbVnaSB3.StatusColor = System.Drawing.SystemColors.Window
        Me.rbVnaSB3.TabIndex = 0
        Me.rbVnaSB3.Text = "VNA"
        '
        'rbBroadcastSB3
        '
        Me.rbBroadcastSB3.CausesValidation = False
        Me.rbBroadcastSB3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbBroadcastSB3.HiddenValue = Nothing
        Me.rbBroadcastSB3.Location = New System.Drawing.Point(2, 45)
        Me.rbBroadcastSB3.Name = "rbBroadcastSB3"
        Me.rbBroadcastSB3.SetColor = System.Drawing.Color.Empty
        Me.rbBroadcastSB3.SetNoCheck = False
        Me.rbBroadcastSB3.SetReadOnly = False
        Me.rbBroadcastSB3.Size = New System.Drawing.Size(162, 18)
        Me.rbBroadcastSB3.StatusColor = System.Drawing.SystemColors.Window
        Me.rbBroadcastSB3.TabIndex = 1
        Me.rbBroadcastSB3.Text = "Broadcast/Multicast"
        '
        'FarVnaNumSB3
        '
        Me.FarVnaNumSB3.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaNumSB3.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaNumSB3.Location = New System.Drawing.Point(52, 23)
        Me.FarVnaNumSB3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaNumSB3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaNumSB3.Name = "FarVnaNumSB3"
        Me.FarVnaNumSB3.ReadOnly = True
        Me.FarVnaNumSB3.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaNumSB3.TabIndex = 199
        Me.FarVnaNumSB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaNumSB3.valrevexDisableText = True
        Me.FarVnaNumSB3.valrevexDpArrayIndex = 4
        Me.FarVnaNumSB3.valrevexDpMax = 6143
        Me.FarVnaNumSB3.valrevexDpMin = 1
        Me.FarVnaNumSB3.valrevexDpName = "FarVna"
        Me.FarVnaNumSB3.valrevexGrpIndex = 3
        '
        'FarVportVnaSB3
        '
        Me.FarVportVnaSB3.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportVnaSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportVnaSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportVnaSB3.ForeColor = System.Drawing.Color.Black
        Me.FarVportVnaSB3.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportVnaSB3.ItemHeight = 13
        Me.FarVportVnaSB3.Location = New System.Drawing.Point(144, 23)
        Me.FarVportVnaSB3.MaxDropDownItems = 15
        Me.FarVportVnaSB3.Name = "FarVportVnaSB3"
        Me.FarVportVnaSB3.Size = New System.Drawing.Size(65, 21)
        Me.FarVportVnaSB3.TabIndex = 209
        Me.FarVportVnaSB3.Text = "-"
        Me.FarVportVnaSB3.valrevexDisableText = True
        Me.FarVportVnaSB3.valrevexDpAdditionalValue = Nothing
        Me.FarVportVnaSB3.valrevexDpArrayIndex = 4
        Me.FarVportVnaSB3.valrevexDpMax = 0
        Me.FarVportVnaSB3.valrevexDpMin = 0
        Me.FarVportVnaSB3.valrevexDpName = "FarVport"
        Me.FarVportVnaSB3.valrevexGrpIndex = 3
        '
        'FarVnaMultSB3
        '
        Me.FarVnaMultSB3.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaMultSB3.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultSB3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaMultSB3.Location = New System.Drawing.Point(52, 67)
        Me.FarVnaMultSB3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaMultSB3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaMultSB3.Name = "FarVnaMultSB3"
        Me.FarVnaMultSB3.ReadOnly = True
        Me.FarVnaMultSB3.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaMultSB3.TabIndex = 220
        Me.FarVnaMultSB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaMultSB3.valrevexDisableText = True
        Me.FarVnaMultSB3.valrevexDpArrayIndex = 4
        Me.FarVnaMultSB3.valrevexDpMax = 255
        Me.FarVnaMultSB3.valrevexDpMin = 0
        Me.FarVnaMultSB3.valrevexDpName = "FarGroupNumber"
        Me.FarVnaMultSB3.valrevexGrpIndex = 3
        '
        'FarVportBrdcSB3
        '
        Me.FarVportBrdcSB3.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportBrdcSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportBrdcSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportBrdcSB3.ForeColor = System.Drawing.Color.Black
        Me.FarVportBrdcSB3.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportBrdcSB3.ItemHeight = 13
        Me.FarVportBrdcSB3.Location = New System.Drawing.Point(144, 67)
        Me.FarVportBrdcSB3.MaxDropDownItems = 15
        Me.FarVportBrdcSB3.Name = "FarVportBrdcSB3"
        Me.FarVportBrdcSB3.Size = New System.Drawing.Size(65, 21)
        Me.FarVportBrdcSB3.TabIndex = 211
        Me.FarVportBrdcSB3.Text = "-"
        Me.FarVportBrdcSB3.valrevexDisableText = True
        Me.FarVportBrdcSB3.valrevexDpAdditionalValue = Nothing
        Me.FarVportBrdcSB3.valrevexDpArrayIndex = 4
        Me.FarVportBrdcSB3.valrevexDpMax = 0
        Me.FarVportBrdcSB3.valrevexDpMin = 0
        Me.FarVportBrdcSB3.valrevexDpName = "FarVport"
        Me.FarVportBrdcSB3.valrevexGrpIndex = 3
        '
        'lblFarVnaNumSB3
        '
        Me.lblFarVnaNumSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaNumSB3.Location = New System.Drawing.Point(12, 23)
        Me.lblFarVnaNumSB3.Name = "lblFarVnaNumSB3"
        Me.lblFarVnaNumSB3.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVnaNumSB3.TabIndex = 280
        Me.lblFarVnaNumSB3.Text = "VNA #"
        Me.lblFarVnaNumSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaNumSB3.valrevexDpArrayIndex = 4
        Me.lblFarVnaNumSB3.valrevexDpName = "FarVna"
        Me.lblFarVnaNumSB3.valrevexGrpIndex = 3
        '
        'lblFarVportVnaSB3
        '
        Me.lblFarVportVnaSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportVnaSB3.Location = New System.Drawing.Point(116, 23)
        Me.lblFarVportVnaSB3.Name = "lblFarVportVnaSB3"
        Me.lblFarVportVnaSB3.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportVnaSB3.TabIndex = 282
        Me.lblFarVportVnaSB3.Text = "Port"
        Me.lblFarVportVnaSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportVnaSB3.valrevexDpArrayIndex = 4
        Me.lblFarVportVnaSB3.valrevexDpName = "FarVport"
        Me.lblFarVportVnaSB3.valrevexGrpIndex = 3
        '
        'lblFarVportBrdcSB3
        '
        Me.lblFarVportBrdcSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportBrdcSB3.Location = New System.Drawing.Point(116, 67)
        Me.lblFarVportBrdcSB3.Name = "lblFarVportBrdcSB3"
        Me.lblFarVportBrdcSB3.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportBrdcSB3.TabIndex = 283
        Me.lblFarVportBrdcSB3.Text = "Port"
        Me.lblFarVportBrdcSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportBrdcSB3.valrevexDpArrayIndex = 4
        Me.lblFarVportBrdcSB3.valrevexDpName = "FarVport"
        Me.lblFarVportBrdcSB3.valrevexGrpIndex = 3
        '
        'lblFarVnaMultSB3
        '
        Me.lblFarVnaMultSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaMultSB3.Location = New System.Drawing.Point(4, 67)
        Me.lblFarVnaMultSB3.Name = "lblFarVnaMultSB3"
        Me.lblFarVnaMultSB3.Size = New System.Drawing.Size(56, 20)
        Me.lblFarVnaMultSB3.TabIndex = 281
        Me.lblFarVnaMultSB3.Text = "Group #"
        Me.lblFarVnaMultSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaMultSB3.valrevexDpArrayIndex = 4
        Me.lblFarVnaMultSB3.valrevexDpName = "FarGroupNumber"
        Me.lblFarVnaMultSB3.valrevexGrpIndex = 3
        '
        'InterfaceTypeSB3
        '
        Me.InterfaceTypeSB3.BackColor = System.Drawing.SystemColors.Window
        Me.InterfaceTypeSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InterfaceTypeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeSB3.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeSB3.FormatToType = valrevexComboBox.FormatType.None
        Me.InterfaceTypeSB3.ItemHeight = 13
        Me.InterfaceTypeSB3.Location = New System.Drawing.Point(109, 16)
        Me.InterfaceTypeSB3.MaxDropDownItems = 15
        Me.InterfaceTypeSB3.Name = "InterfaceTypeSB3"
        Me.InterfaceTypeSB3.Size = New System.Drawing.Size(99, 21)
        Me.InterfaceTypeSB3.TabIndex = 144
        Me.InterfaceTypeSB3.valrevexDisableText = False
        Me.InterfaceTypeSB3.valrevexDpAdditionalValue = Nothing
        Me.InterfaceTypeSB3.valrevexDpArrayIndex = 2
        Me.InterfaceTypeSB3.valrevexDpMax = 0
        Me.InterfaceTypeSB3.valrevexDpMin = 0
        Me.InterfaceTypeSB3.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeSB3.valrevexGrpIndex = 3
        '
        'AddressModeSB3
        '
        Me.AddressModeSB3.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeSB3.ForeColor = System.Drawing.Color.Black
        Me.AddressModeSB3.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeSB3.ItemHeight = 13
        Me.AddressModeSB3.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeSB3.MaxDropDownItems = 15
        Me.AddressModeSB3.Name = "AddressModeSB3"
        Me.AddressModeSB3.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeSB3.TabIndex = 138
        Me.AddressModeSB3.valrevexDisableText = False
        Me.AddressModeSB3.valrevexDpAdditionalValue = Nothing
        Me.AddressModeSB3.valrevexDpArrayIndex = 4
        Me.AddressModeSB3.valrevexDpMax = 0
        Me.AddressModeSB3.valrevexDpMin = 0
        Me.AddressModeSB3.valrevexDpName = "AddressMode"
        Me.AddressModeSB3.valrevexGrpIndex = 3
        Me.AddressModeSB3.Visible = False
        '
        'AddressModeCinSB3
        '
        Me.AddressModeCinSB3.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCinSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCinSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCinSB3.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCinSB3.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCinSB3.ItemHeight = 13
        Me.AddressModeCinSB3.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCinSB3.MaxDropDownItems = 15
        Me.AddressModeCinSB3.Name = "AddressModeCinSB3"
        Me.AddressModeCinSB3.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCinSB3.TabIndex = 274
        Me.AddressModeCinSB3.valrevexDisableText = False
        Me.AddressModeCinSB3.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCinSB3.valrevexDpArrayIndex = 4
        Me.AddressModeCinSB3.valrevexDpMax = 0
        Me.AddressModeCinSB3.valrevexDpMin = 0
        Me.AddressModeCinSB3.valrevexDpName = "AddressModeCin"
        Me.AddressModeCinSB3.valrevexGrpIndex = 3
        Me.AddressModeCinSB3.Visible = False
        '
        'AddressModeCoutSB3
        '
        Me.AddressModeCoutSB3.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCoutSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCoutSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCoutSB3.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCoutSB3.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCoutSB3.ItemHeight = 13
        Me.AddressModeCoutSB3.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCoutSB3.MaxDropDownItems = 15
        Me.AddressModeCoutSB3.Name = "AddressModeCoutSB3"
        Me.AddressModeCoutSB3.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCoutSB3.TabIndex = 275
        Me.AddressModeCoutSB3.valrevexDisableText = False
        Me.AddressModeCoutSB3.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCoutSB3.valrevexDpArrayIndex = 4
        Me.AddressModeCoutSB3.valrevexDpMax = 0
        Me.AddressModeCoutSB3.valrevexDpMin = 0
        Me.AddressModeCoutSB3.valrevexDpName = "AddressModeCout"
        Me.AddressModeCoutSB3.valrevexGrpIndex = 3
        Me.AddressModeCoutSB3.Visible = False
        '
        'lblInterfaceTypeSB3
        '
        Me.lblInterfaceTypeSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeSB3.Location = New System.Drawing.Point(7, 16)
        Me.lblInterfaceTypeSB3.Name = "lblInterfaceTypeSB3"
        Me.lblInterfaceTypeSB3.Size = New System.Drawing.Size(121, 22)
        Me.lblInterfaceTypeSB3.TabIndex = 143
        Me.lblInterfaceTypeSB3.Text = "Interface"
        Me.lblInterfaceTypeSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeSB3.valrevexDpArrayIndex = 2
        Me.lblInterfaceTypeSB3.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeSB3.valrevexGrpIndex = 3
        '
        'lblAddressModeSB3
        '
        Me.lblAddressModeSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressModeSB3.Location = New System.Drawing.Point(7, 44)
        Me.lblAddressModeSB3.Name = "lblAddressModeSB3"
        Me.lblAddressModeSB3.Size = New System.Drawing.Size(121, 21)
        Me.lblAddressModeSB3.TabIndex = 137
        Me.lblAddressModeSB3.Text = "Address Mode"
        Me.lblAddressModeSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddressModeSB3.valrevexDpArrayIndex = 4
        Me.lblAddressModeSB3.valrevexDpName = "AddressMode"
        Me.lblAddressModeSB3.valrevexGrpIndex = 3
        '
        'grbEchoSB3
        '
        Me.grbEchoSB3.Controls.Add(Me.GroupEnabledSB3)
        Me.grbEchoSB3.Controls.Add(Me.EchoGroupSB3)
        Me.grbEchoSB3.Controls.Add(Me.lblEchoGroupSB3)
        Me.grbEchoSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEchoSB3.Location = New System.Drawing.Point(12, 66)
        Me.grbEchoSB3.Name = "grbEchoSB3"
        Me.grbEchoSB3.Size = New System.Drawing.Size(208, 72)
        Me.grbEchoSB3.TabIndex = 272
        Me.grbEchoSB3.TabStop = False
        Me.grbEchoSB3.Visible = False
        '
        'GroupEnabledSB3
        '
        Me.GroupEnabledSB3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupEnabledSB3.Checked = True
        Me.GroupEnabledSB3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GroupEnabledSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEnabledSB3.ForeColor = System.Drawing.Color.Black
        Me.GroupEnabledSB3.Location = New System.Drawing.Point(8, 13)
        Me.GroupEnabledSB3.Name = "GroupEnabledSB3"
        Me.GroupEnabledSB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupEnabledSB3.Size = New System.Drawing.Size(144, 22)
        Me.GroupEnabledSB3.TabIndex = 230
        Me.GroupEnabledSB3.Text = " Subcribe to a Group"
        Me.GroupEnabledSB3.valrevexDisableBackColor = False
        Me.GroupEnabledSB3.valrevexDisableText = False
        Me.GroupEnabledSB3.valrevexDpArrayIndex = 4
        Me.GroupEnabledSB3.valrevexDpName = "GroupEnabled"
        Me.GroupEnabledSB3.valrevexGrpIndex = 3
        '
        'EchoGroupSB3
        '
        Me.EchoGroupSB3.BackColor = System.Drawing.SystemColors.Window
        Me.EchoGroupSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoGroupSB3.ForeColor = System.Drawing.Color.Black
        Me.EchoGroupSB3.Location = New System.Drawing.Point(124, 39)
        Me.EchoGroupSB3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EchoGroupSB3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EchoGroupSB3.Name = "EchoGroupSB3"
        Me.EchoGroupSB3.Size = New System.Drawing.Size(70, 21)
        Me.EchoGroupSB3.TabIndex = 229
        Me.EchoGroupSB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EchoGroupSB3.valrevexDpArrayIndex = 4
        Me.EchoGroupSB3.valrevexDpMax = 255
        Me.EchoGroupSB3.valrevexDpMin = 1
        Me.EchoGroupSB3.valrevexDpName = "EchoGroupNumber"
        Me.EchoGroupSB3.valrevexGrpIndex = 3
        '
        'lblEchoGroupSB3
        '
        Me.lblEchoGroupSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoGroupSB3.Location = New System.Drawing.Point(80, 39)
        Me.lblEchoGroupSB3.Name = "lblEchoGroupSB3"
        Me.lblEchoGroupSB3.Size = New System.Drawing.Size(40, 21)
        Me.lblEchoGroupSB3.TabIndex = 228
        Me.lblEchoGroupSB3.Text = "Group"
        Me.lblEchoGroupSB3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoGroupSB3.valrevexDpArrayIndex = 4
        Me.lblEchoGroupSB3.valrevexDpName = "EchoGroupNumber"
        Me.lblEchoGroupSB3.valrevexGrpIndex = 3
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
    End Sub

#End Region

End Class
