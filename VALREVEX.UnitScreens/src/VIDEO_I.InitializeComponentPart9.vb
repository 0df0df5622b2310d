Option Strict Off
Option Explicit On
Partial Public Class VIDEO_I
	Inherits UnitBaseControl
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        lblInterfaceTypeMB.Text = "Interface"
		lblInterfaceTypeMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblInterfaceTypeMB.valrevexDpName = "InterfaceType"
		lblInterfaceTypeMB.valrevexGrpIndex = 4
		lblDataPortsMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDataPortsMB1.Location = New System.Drawing.Point(128, 10)
        lblDataPortsMB1.Name = "lblDataPortsMB1"
		lblDataPortsMB1.Size = New System.Drawing.Size(120, 16)
        lblDataPortsMB1.TabIndex = 35
		lblDataPortsMB1.Text = "MB #1"
		lblDataPortsMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		lblParityStopBitsMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblParityStopBitsMB.Location = New System.Drawing.Point(47, 84)
        lblParityStopBitsMB.Name = "lblParityStopBitsMB"
        lblParityStopBitsMB.Size = New System.Drawing.Size(81, 21)
        lblParityStopBitsMB.TabIndex = 192
        lblParityStopBitsMB.Text = "/ Stop"
        lblParityStopBitsMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblParityStopBitsMB.valrevexDpName = "ParityStopBits"
        lblParityStopBitsMB.valrevexGrpIndex = 4
		lblParityMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblParityMB.Location = New System.Drawing.Point(7, 84)
		lblParityMB.Name = "lblParityMB"
		lblParityMB.Size = New System.Drawing.Size(45, 21)
		lblParityMB.TabIndex = 65
		lblParityMB.Text = "Parity"
		lblParityMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblParityMB.valrevexDpName = "Parity"
		lblParityMB.valrevexGrpIndex = 4
		tpSB.Controls.Add(tcSB)
		tpSB.Location = New System.Drawing.Point(4, 21)
		tpSB.Name = "tpSB"
		tpSB.Size = New System.Drawing.Size(492, 391)
		tpSB.TabIndex = 6
		tpSB.Text = "SB 1-4"
		tcSB.Alignment = System.Windows.Forms.TabAlignment.Bottom
		tcSB.Controls.Add(tpBasicSetupSB)
		tcSB.Controls.Add(tpDataPortsSB)
		tcSB.Controls.Add(tpCioSB)
		tcSB.ItemSize = New System.Drawing.Size(75, 17)
		tcSB.Location = New System.Drawing.Point(- 1, 0)
		tcSB.Multiline = True
		tcSB.Name = "tcSB"
		tcSB.SelectedIndex = 0
		tcSB.Size = New System.Drawing.Size(496, 382)
		tcSB.TabIndex = 1
		tpBasicSetupSB.Controls.Add(grbBasicSetupSB1)
		tpBasicSetupSB.Controls.Add(grbBasicSetupSB2)
		tpBasicSetupSB.Controls.Add(grbBasicSetupSB3)
		tpBasicSetupSB.Controls.Add(grbBasicSetupSB4)
		tpBasicSetupSB.Location = New System.Drawing.Point(4, 4)
		tpBasicSetupSB.Name = "tpBasicSetupSB"
		tpBasicSetupSB.Size = New System.Drawing.Size(488, 357)
		tpBasicSetupSB.TabIndex = 2
		tpBasicSetupSB.Text = "Basic Setup"
		tpBasicSetupSB.Visible = False
		grbBasicSetupSB1.Controls.Add(AssignedModeTypeSB1)
		grbBasicSetupSB1.Controls.Add(InterfaceTypeSB1)
		grbBasicSetupSB1.Controls.Add(AddressModeSB1)
		grbBasicSetupSB1.Controls.Add(AddressModeCinSB1)
		grbBasicSetupSB1.Controls.Add(AddressModeCoutSB1)
		grbBasicSetupSB1.Controls.Add(lblInterfaceTypeSB1)
		grbBasicSetupSB1.Controls.Add(lblAddressModeSB1)
		grbBasicSetupSB1.Controls.Add(grbEchoSB1)
		grbBasicSetupSB1.Controls.Add(grbDynamicSB1)
		grbBasicSetupSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		grbBasicSetupSB1.Location = New System.Drawing.Point(8, 4)
		grbBasicSetupSB1.Name = "grbBasicSetupSB1"
		grbBasicSetupSB1.Size = New System.Drawing.Size(232, 172)
		grbBasicSetupSB1.TabIndex = 9
		grbBasicSetupSB1.TabStop = False
		grbBasicSetupSB1.Text = "SB #1"
		AssignedModeTypeSB1.Controls.Add(pAssignedModeTypeSB1)
		AssignedModeTypeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		AssignedModeTypeSB1.Location = New System.Drawing.Point(6, 66)
		AssignedModeTypeSB1.Name = "AssignedModeTypeSB1"
		AssignedModeTypeSB1.Size = New System.Drawing.Size(219, 100)
		AssignedModeTypeSB1.TabIndex = 35
		AssignedModeTypeSB1.TabStop = False
		AssignedModeTypeSB1.Visible = False
		pAssignedModeTypeSB1.Controls.Add(rbVnaSB1)
		pAssignedModeTypeSB1.Controls.Add(rbBroadcastSB1)
		pAssignedModeTypeSB1.Controls.Add(FarVnaNumSB1)
		pAssignedModeTypeSB1.Controls.Add(FarVportVnaSB1)
		pAssignedModeTypeSB1.Controls.Add(FarVnaMultSB1)
		pAssignedModeTypeSB1.Controls.Add(FarVportBrdcSB1)
		pAssignedModeTypeSB1.Controls.Add(lblFarVnaNumSB1)
		pAssignedModeTypeSB1.Controls.Add(lblFarVportVnaSB1)
		pAssignedModeTypeSB1.Controls.Add(lblFarVnaMultSB1)
		pAssignedModeTypeSB1.Controls.Add(lblFarVportBrdcSB1)
		pAssignedModeTypeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		pAssignedModeTypeSB1.Location = New System.Drawing.Point(3, 8)
		pAssignedModeTypeSB1.Name = "pAssignedModeTypeSB1"
		pAssignedModeTypeSB1.Size = New System.Drawing.Size(214, 88)
		pAssignedModeTypeSB1.TabIndex = 268
        pAssignedModeTypeSB1.valrevexDisableBackColor = True
        pAssignedModeTypeSB1.valrevexDisableText = False
		pAssignedModeTypeSB1.valrevexDpArrayIndex = 2
		pAssignedModeTypeSB1.valrevexDpName = "AssignedModeType"
		pAssignedModeTypeSB1.valrevexGrpIndex = 3
		pAssignedModeTypeSB1.valrevexShowValueAsLabel = False
		pAssignedModeTypeSB1.valrevexUseOwnStatusColor = False
		rbVnaSB1.CausesValidation = False
		rbVnaSB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rbVnaSB1.HiddenValue = Nothing
		rbVnaSB1.Location = New System.Drawing.Point(2, 2)
		rbVnaSB1.Name = "rbVnaSB1"
		rbVnaSB1.SetColor = System.Drawing.Color.Empty
		rbVnaSB1.SetNoCheck = False
		rbVnaSB1.SetReadOnly = False
		rbVnaSB1.Size = New System.Drawing.Size(88, 18)
		rbVnaSB1.StatusColor = System.Drawing.SystemColors.Window
		rbVnaSB1.TabIndex = 0
		rbVnaSB1.Text = "VNA"
		rbBroadcastSB1.CausesValidation = False
		rbBroadcastSB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rbBroadcastSB1.HiddenValue = Nothing
		rbBroadcastSB1.Location = New System.Drawing.Point(2, 45)
		rbBroadcastSB1.Name = "rbBroadcastSB1"
		rbBroadcastSB1.SetColor = System.Drawing.Color.Empty
		rbBroadcastSB1.SetNoCheck = False
		rbBroadcastSB1.SetReadOnly = False
		rbBroadcastSB1.Size = New System.Drawing.Size(162, 18)
		rbBroadcastSB1.StatusColor = System.Drawing.SystemColors.Window
		rbBroadcastSB1.TabIndex = 1
		rbBroadcastSB1.Text = "Broadcast/Multicast"
		FarVnaNumSB1.BackColor = System.Drawing.SystemColors.Control
		FarVnaNumSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVnaNumSB1.ForeColor = System.Drawing.SystemColors.Control
		FarVnaNumSB1.Increment = New Decimal(New Integer(){0, 0, 0, 0})
		FarVnaNumSB1.Location = New System.Drawing.Point(52, 23)
		FarVnaNumSB1.Maximum = New Decimal(New Integer(){268435455, 1042612833, 542101086, 0})
		FarVnaNumSB1.Minimum = New Decimal(New Integer(){268435455, 1042612833, 542101086, - 2147483648})
		FarVnaNumSB1.Name = "FarVnaNumSB1"
		FarVnaNumSB1.ReadOnly = True
		FarVnaNumSB1.Size = New System.Drawing.Size(60, 21)
		FarVnaNumSB1.TabIndex = 199
		FarVnaNumSB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		FarVnaNumSB1.valrevexDisableText = True
		FarVnaNumSB1.valrevexDpArrayIndex = 2
		FarVnaNumSB1.valrevexDpMax = 6143
		FarVnaNumSB1.valrevexDpMin = 1
		FarVnaNumSB1.valrevexDpName = "FarVna"
		FarVnaNumSB1.valrevexGrpIndex = 3
		FarVportVnaSB1.BackColor = System.Drawing.SystemColors.Control
		FarVportVnaSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		FarVportVnaSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVportVnaSB1.ForeColor = System.Drawing.Color.Black
		FarVportVnaSB1.FormatToType = valrevexComboBox.FormatType.None
		FarVportVnaSB1.ItemHeight = 13
		FarVportVnaSB1.Location = New System.Drawing.Point(144, 23)
		FarVportVnaSB1.MaxDropDownItems = 15
		FarVportVnaSB1.Name = "FarVportVnaSB1"
		FarVportVnaSB1.Size = New System.Drawing.Size(65, 21)
		FarVportVnaSB1.TabIndex = 209
		FarVportVnaSB1.Text = "-"
		FarVportVnaSB1.valrevexDisableText = True
        FarVportVnaSB1.valrevexDpAdditionalValue = Nothing
		FarVportVnaSB1.valrevexDpArrayIndex = 2
		FarVportVnaSB1.valrevexDpMax = 0
		FarVportVnaSB1.valrevexDpMin = 0
		FarVportVnaSB1.valrevexDpName = "FarVport"
		FarVportVnaSB1.valrevexGrpIndex = 3
		FarVnaMultSB1.BackColor = System.Drawing.SystemColors.Control
		FarVnaMultSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVnaMultSB1.ForeColor = System.Drawing.SystemColors.Control
		FarVnaMultSB1.Increment = New Decimal(New Integer(){0, 0, 0, 0})
		FarVnaMultSB1.Location = New System.Drawing.Point(52, 67)
		FarVnaMultSB1.Maximum = New Decimal(New Integer(){268435455, 1042612833, 542101086, 0})
		FarVnaMultSB1.Minimum = New Decimal(New Integer(){268435455, 1042612833, 542101086, - 2147483648})
		FarVnaMultSB1.Name = "FarVnaMultSB1"
		FarVnaMultSB1.ReadOnly = True
		FarVnaMultSB1.Size = New System.Drawing.Size(60, 21)
		FarVnaMultSB1.TabIndex = 213
		FarVnaMultSB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		FarVnaMultSB1.valrevexDisableText = True
		FarVnaMultSB1.valrevexDpArrayIndex = 2
		FarVnaMultSB1.valrevexDpMax = 255
		FarVnaMultSB1.valrevexDpMin = 0
		FarVnaMultSB1.valrevexDpName = "FarGroupNumber"
		FarVnaMultSB1.valrevexGrpIndex = 3
		FarVportBrdcSB1.BackColor = System.Drawing.SystemColors.Control
		FarVportBrdcSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		FarVportBrdcSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVportBrdcSB1.ForeColor = System.Drawing.Color.Black
		FarVportBrdcSB1.FormatToType = valrevexComboBox.FormatType.None
		FarVportBrdcSB1.ItemHeight = 13
		FarVportBrdcSB1.Location = New System.Drawing.Point(144, 67)
		FarVportBrdcSB1.MaxDropDownItems = 15
		FarVportBrdcSB1.Name = "FarVportBrdcSB1"
		FarVportBrdcSB1.Size = New System.Drawing.Size(65, 21)
		FarVportBrdcSB1.TabIndex = 211
		FarVportBrdcSB1.Text = "-"
		FarVportBrdcSB1.valrevexDisableText = True
        FarVportBrdcSB1.valrevexDpAdditionalValue = Nothing
		FarVportBrdcSB1.valrevexDpArrayIndex = 2
		FarVportBrdcSB1.valrevexDpMax = 0
		FarVportBrdcSB1.valrevexDpMin = 0
		FarVportBrdcSB1.valrevexDpName = "FarVport"
		FarVportBrdcSB1.valrevexGrpIndex = 3
		lblFarVnaNumSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblFarVnaNumSB1.Location = New System.Drawing.Point(12, 23)
		lblFarVnaNumSB1.Name = "lblFarVnaNumSB1"
		lblFarVnaNumSB1.Size = New System.Drawing.Size(48, 20)
		lblFarVnaNumSB1.TabIndex = 280
		lblFarVnaNumSB1.Text = "VNA #"
		lblFarVnaNumSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblFarVnaNumSB1.valrevexDpArrayIndex = 2
		lblFarVnaNumSB1.valrevexDpName = "FarVna"
		lblFarVnaNumSB1.valrevexGrpIndex = 3
		lblFarVportVnaSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblFarVportVnaSB1.Location = New System.Drawing.Point(116, 23)
		lblFarVportVnaSB1.Name = "lblFarVportVnaSB1"
		lblFarVportVnaSB1.Size = New System.Drawing.Size(48, 20)
		lblFarVportVnaSB1.TabIndex = 282
		lblFarVportVnaSB1.Text = "Port"
		lblFarVportVnaSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblFarVportVnaSB1.valrevexDpArrayIndex = 2
		lblFarVportVnaSB1.valrevexDpName = "FarVport"
		lblFarVportVnaSB1.valrevexGrpIndex = 3
		lblFarVnaMultSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblFarVnaMultSB1.Location = New System.Drawing.Point(4, 67)
		lblFarVnaMultSB1.Name = "lblFarVnaMultSB1"
		lblFarVnaMultSB1.Size = New System.Drawing.Size(56, 20)
		lblFarVnaMultSB1.TabIndex = 281
		lblFarVnaMultSB1.Text = "Group #"
		lblFarVnaMultSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblFarVnaMultSB1.valrevexDpArrayIndex = 2
		lblFarVnaMultSB1.valrevexDpName = "FarGroupNumber"
		lblFarVnaMultSB1.valrevexGrpIndex = 3
		lblFarVportBrdcSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblFarVportBrdcSB1.Location = New System.Drawing.Point(116, 67)
		lblFarVportBrdcSB1.Name = "lblFarVportBrdcSB1"
		lblFarVportBrdcSB1.Size = New System.Drawing.Size(48, 20)
		lblFarVportBrdcSB1.TabIndex = 283
		lblFarVportBrdcSB1.Text = "Port"
		lblFarVportBrdcSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblFarVportBrdcSB1.valrevexDpArrayIndex = 2
		lblFarVportBrdcSB1.valrevexDpName = "FarVport"
		lblFarVportBrdcSB1.valrevexGrpIndex = 3
		InterfaceTypeSB1.BackColor = System.Drawing.SystemColors.Window
		InterfaceTypeSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		InterfaceTypeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		InterfaceTypeSB1.ForeColor = System.Drawing.Color.Black
		InterfaceTypeSB1.FormatToType = valrevexComboBox.FormatType.None
		InterfaceTypeSB1.ItemHeight = 13
		InterfaceTypeSB1.Location = New System.Drawing.Point(109, 16)
		InterfaceTypeSB1.MaxDropDownItems = 15
		InterfaceTypeSB1.Name = "InterfaceTypeSB1"
		InterfaceTypeSB1.Size = New System.Drawing.Size(99, 21)
		InterfaceTypeSB1.TabIndex = 144
		InterfaceTypeSB1.valrevexDisableText = False
        InterfaceTypeSB1.valrevexDpAdditionalValue = Nothing
		InterfaceTypeSB1.valrevexDpMax = 0
		InterfaceTypeSB1.valrevexDpMin = 0
		InterfaceTypeSB1.valrevexDpName = "InterfaceType"
		InterfaceTypeSB1.valrevexGrpIndex = 3
		AddressModeSB1.BackColor = System.Drawing.SystemColors.Window
		AddressModeSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		AddressModeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		AddressModeSB1.ForeColor = System.Drawing.Color.Black
		AddressModeSB1.FormatToType = valrevexComboBox.FormatType.None
		AddressModeSB1.ItemHeight = 13
		AddressModeSB1.Location = New System.Drawing.Point(109, 44)
		AddressModeSB1.MaxDropDownItems = 15
		AddressModeSB1.Name = "AddressModeSB1"
		AddressModeSB1.Size = New System.Drawing.Size(99, 21)
		AddressModeSB1.TabIndex = 138
		AddressModeSB1.valrevexDisableText = False
        AddressModeSB1.valrevexDpAdditionalValue = Nothing
		AddressModeSB1.valrevexDpArrayIndex = 2
		AddressModeSB1.valrevexDpMax = 0
		AddressModeSB1.valrevexDpMin = 0
		AddressModeSB1.valrevexDpName = "AddressMode"
		AddressModeSB1.valrevexGrpIndex = 3
		AddressModeSB1.Visible = False
		AddressModeCinSB1.BackColor = System.Drawing.SystemColors.Window
		AddressModeCinSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		AddressModeCinSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		AddressModeCinSB1.ForeColor = System.Drawing.Color.Black
		AddressModeCinSB1.FormatToType = valrevexComboBox.FormatType.None
		AddressModeCinSB1.ItemHeight = 13
		AddressModeCinSB1.Location = New System.Drawing.Point(109, 44)
		AddressModeCinSB1.MaxDropDownItems = 15
		AddressModeCinSB1.Name = "AddressModeCinSB1"
		AddressModeCinSB1.Size = New System.Drawing.Size(99, 21)
		AddressModeCinSB1.TabIndex = 271
		AddressModeCinSB1.valrevexDisableText = False
        AddressModeCinSB1.valrevexDpAdditionalValue = Nothing
		AddressModeCinSB1.valrevexDpArrayIndex = 2
		AddressModeCinSB1.valrevexDpMax = 0
		AddressModeCinSB1.valrevexDpMin = 0
		AddressModeCinSB1.valrevexDpName = "AddressModeCin"
		AddressModeCinSB1.valrevexGrpIndex = 3
		AddressModeCinSB1.Visible = False
		AddressModeCoutSB1.BackColor = System.Drawing.SystemColors.Window
		AddressModeCoutSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		AddressModeCoutSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		AddressModeCoutSB1.ForeColor = System.Drawing.Color.Black
		AddressModeCoutSB1.FormatToType = valrevexComboBox.FormatType.None
		AddressModeCoutSB1.ItemHeight = 13
		AddressModeCoutSB1.Location = New System.Drawing.Point(109, 44)
		AddressModeCoutSB1.MaxDropDownItems = 15
		AddressModeCoutSB1.Name = "AddressModeCoutSB1"
		AddressModeCoutSB1.Size = New System.Drawing.Size(99, 21)
		AddressModeCoutSB1.TabIndex = 272
		AddressModeCoutSB1.valrevexDisableText = False
        AddressModeCoutSB1.valrevexDpAdditionalValue = Nothing
		AddressModeCoutSB1.valrevexDpArrayIndex = 2
		AddressModeCoutSB1.valrevexDpMax = 0
		AddressModeCoutSB1.valrevexDpMin = 0
		AddressModeCoutSB1.valrevexDpName = "AddressModeCout"
		AddressModeCoutSB1.valrevexGrpIndex = 3
		AddressModeCoutSB1.Visible = False
		lblInterfaceTypeSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblInterfaceTypeSB1.Location = New System.Drawing.Point(7, 16)
		lblInterfaceTypeSB1.Name = "lblInterfaceTypeSB1"
		lblInterfaceTypeSB1.Size = New System.Drawing.Size(121, 22)
		lblInterfaceTypeSB1.TabIndex = 143
		lblInterfaceTypeSB1.Text = "Interface"
		lblInterfaceTypeSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblInterfaceTypeSB1.valrevexDpName = "InterfaceType"
		lblInterfaceTypeSB1.valrevexGrpIndex = 3
		lblAddressModeSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblAddressModeSB1.Location = New System.Drawing.Point(7, 44)
		lblAddressModeSB1.Name = "lblAddressModeSB1"
		lblAddressModeSB1.Size = New System.Drawing.Size(121, 21)
		lblAddressModeSB1.TabIndex = 137
		lblAddressModeSB1.Text = "Address Mode"
		lblAddressModeSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblAddressModeSB1.valrevexDpArrayIndex = 2
		lblAddressModeSB1.valrevexDpName = "AddressMode"
		lblAddressModeSB1.valrevexGrpIndex = 3
		grbEchoSB1.Controls.Add(GroupEnabledSB1)
		grbEchoSB1.Controls.Add(EchoGroupSB1)
		grbEchoSB1.Controls.Add(lblEchoGroupSB1)
		grbEchoSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		grbEchoSB1.Location = New System.Drawing.Point(12, 66)
		grbEchoSB1.Name = "grbEchoSB1"
		grbEchoSB1.Size = New System.Drawing.Size(208, 72)
		grbEchoSB1.TabIndex = 269
		grbEchoSB1.TabStop = False
		grbEchoSB1.Visible = False
		GroupEnabledSB1.BackColor = System.Drawing.SystemColors.Window
		GroupEnabledSB1.Checked = True
		GroupEnabledSB1.CheckState = System.Windows.Forms.CheckState.Checked
		GroupEnabledSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupEnabledSB1.ForeColor = System.Drawing.Color.Black
		GroupEnabledSB1.Location = New System.Drawing.Point(8, 13)
		GroupEnabledSB1.Name = "GroupEnabledSB1"
		GroupEnabledSB1.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupEnabledSB1.Size = New System.Drawing.Size(144, 22)
		GroupEnabledSB1.TabIndex = 230
		GroupEnabledSB1.Text = " Subcribe to a Group"
        GroupEnabledSB1.valrevexDisableBackColor = False
        GroupEnabledSB1.valrevexDisableText = False
		GroupEnabledSB1.valrevexDpArrayIndex = 2
		GroupEnabledSB1.valrevexDpName = "GroupEnabled"
		GroupEnabledSB1.valrevexGrpIndex = 3
		EchoGroupSB1.BackColor = System.Drawing.SystemColors.Window
		EchoGroupSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		EchoGroupSB1.ForeColor = System.Drawing.Color.Black
		EchoGroupSB1.Location = New System.Drawing.Point(124, 39)
		EchoGroupSB1.Maximum = New Decimal(New Integer(){268435455, 1042612833, 542101086, 0})
		EchoGroupSB1.Minimum = New Decimal(New Integer(){268435455, 1042612833, 542101086, - 2147483648})
		EchoGroupSB1.Name = "EchoGroupSB1"
		EchoGroupSB1.Size = New System.Drawing.Size(70, 21)
		EchoGroupSB1.TabIndex = 229
		EchoGroupSB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		EchoGroupSB1.valrevexDpArrayIndex = 2
		EchoGroupSB1.valrevexDpMax = 255
		EchoGroupSB1.valrevexDpMin = 1
		EchoGroupSB1.valrevexDpName = "EchoGroupNumber"
		EchoGroupSB1.valrevexGrpIndex = 3
		lblEchoGroupSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblEchoGroupSB1.Location = New System.Drawing.Point(80, 39)
		lblEchoGroupSB1.Name = "lblEchoGroupSB1"
		lblEchoGroupSB1.Size = New System.Drawing.Size(40, 21)
		lblEchoGroupSB1.TabIndex = 228
		lblEchoGroupSB1.Text = "Group"
		lblEchoGroupSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblEchoGroupSB1.valrevexDpArrayIndex = 2
		lblEchoGroupSB1.valrevexDpName = "EchoGroupNumber"
		lblEchoGroupSB1.valrevexGrpIndex = 3
		grbDynamicSB1.Controls.Add(ESC1SB1)
		grbDynamicSB1.Controls.Add(ESC2SB1)
		grbDynamicSB1.Controls.Add(lblESC2SB1)
		grbDynamicSB1.Controls.Add(lblESC1SB1)
		grbDynamicSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		grbDynamicSB1.Location = New System.Drawing.Point(12, 66)
		grbDynamicSB1.Name = "grbDynamicSB1"
		grbDynamicSB1.Size = New System.Drawing.Size(208, 64)
		grbDynamicSB1.TabIndex = 270
		grbDynamicSB1.TabStop = False
		grbDynamicSB1.Visible = False
		ESC1SB1.BackColor = System.Drawing.SystemColors.Window
		ESC1SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ESC1SB1.ForeColor = System.Drawing.Color.Black
		ESC1SB1.Hexadecimal = True
		ESC1SB1.Location = New System.Drawing.Point(124, 12)
		ESC1SB1.Maximum = New Decimal(New Integer(){268435455, 1042612833, 542101086, 0})
		ESC1SB1.Minimum = New Decimal(New Integer(){268435455, 1042612833, 542101086, - 2147483648})
		ESC1SB1.Name = "ESC1SB1"
		ESC1SB1.Size = New System.Drawing.Size(70, 21)
		ESC1SB1.TabIndex = 233
		ESC1SB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		ESC1SB1.valrevexDpArrayIndex = 2
		ESC1SB1.valrevexDpMax = 254
		ESC1SB1.valrevexDpMin = 1
		ESC1SB1.valrevexDpName = "ESC#1"
		ESC1SB1.valrevexGrpIndex = 3
		ESC2SB1.BackColor = System.Drawing.SystemColors.Window
		ESC2SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ESC2SB1.ForeColor = System.Drawing.Color.Black
		ESC2SB1.Hexadecimal = True
		ESC2SB1.Location = New System.Drawing.Point(124, 36)
		ESC2SB1.Maximum = New Decimal(New Integer(){268435455, 1042612833, 542101086, 0})
		ESC2SB1.Minimum = New Decimal(New Integer(){268435455, 1042612833, 542101086, - 2147483648})
		ESC2SB1.Name = "ESC2SB1"
		ESC2SB1.Size = New System.Drawing.Size(70, 21)
		ESC2SB1.TabIndex = 234
		ESC2SB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		ESC2SB1.valrevexDpArrayIndex = 2
		ESC2SB1.valrevexDpMax = 254
		ESC2SB1.valrevexDpMin = 1
		ESC2SB1.valrevexDpName = "ESC#2"
		ESC2SB1.valrevexGrpIndex = 3
		lblESC2SB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblESC2SB1.Location = New System.Drawing.Point(8, 36)
		lblESC2SB1.Name = "lblESC2SB1"
		lblESC2SB1.Size = New System.Drawing.Size(112, 21)
		lblESC2SB1.TabIndex = 230
		lblESC2SB1.Text = "Byte  2"
		lblESC2SB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblESC2SB1.valrevexDpArrayIndex = 2
		lblESC2SB1.valrevexDpName = "ESC#2"
		lblESC2SB1.valrevexGrpIndex = 3
		lblESC1SB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblESC1SB1.Location = New System.Drawing.Point(8, 12)
		lblESC1SB1.Name = "lblESC1SB1"
		lblESC1SB1.Size = New System.Drawing.Size(112, 21)
		lblESC1SB1.TabIndex = 226
		lblESC1SB1.Text = "Byte  1"
		lblESC1SB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblESC1SB1.valrevexDpArrayIndex = 2
		lblESC1SB1.valrevexDpName = "ESC#1"
		lblESC1SB1.valrevexGrpIndex = 3
		grbBasicSetupSB2.Controls.Add(AssignedModeTypeSB2)
		grbBasicSetupSB2.Controls.Add(InterfaceTypeSB2)
		grbBasicSetupSB2.Controls.Add(AddressModeSB2)
		grbBasicSetupSB2.Controls.Add(AddressModeCinSB2)
		grbBasicSetupSB2.Controls.Add(AddressModeCoutSB2)
		grbBasicSetupSB2.Controls.Add(lblInterfaceTypeSB2)
		grbBasicSetupSB2.Controls.Add(lblAddressModeSB2)
		grbBasicSetupSB2.Controls.Add(grbEchoSB2)
		grbBasicSetupSB2.Controls.Add(grbDynamicSB2)
		grbBasicSetupSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		grbBasicSetupSB2.Location = New System.Drawing.Point(248, 4)
		grbBasicSetupSB2.Name = "grbBasicSetupSB2"
		grbBasicSetupSB2.Size = New System.Drawing.Size(232, 172)
		grbBasicSetupSB2.TabIndex = 10
		grbBasicSetupSB2.TabStop = False
		grbBasicSetupSB2.Text = "SB #2"
		AssignedModeTypeSB2.Controls.Add(pAssignedModeTypeSB2)
		AssignedModeTypeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		AssignedModeTypeSB2.Location = New System.Drawing.Point(6, 66)
		AssignedModeTypeSB2.Name = "AssignedModeTypeSB2"
		AssignedModeTypeSB2.Size = New System.Drawing.Size(219, 100)
		AssignedModeTypeSB2.TabIndex = 35
		AssignedModeTypeSB2.TabStop = False
		AssignedModeTypeSB2.Visible = False
		pAssignedModeTypeSB2.Controls.Add(rbVnaSB2)
		pAssignedModeTypeSB2.Controls.Add(rbBroadcastSB2)
		pAssignedModeTypeSB2.Controls.Add(FarVnaNumSB2)
		pAssignedModeTypeSB2.Controls.Add(FarVportVnaSB2)
		pAssignedModeTypeSB2.Controls.Add(FarVnaMultSB2)
		pAssignedModeTypeSB2.Controls.Add(FarVportBrdcSB2)
		pAssignedModeTypeSB2.Controls.Add(lblFarVnaNumSB2)
		pAssignedModeTypeSB2.Controls.Add(lblFarVportVnaSB2)
		pAssignedModeTypeSB2.Controls.Add(lblFarVnaMultSB2)
		pAssignedModeTypeSB2.Controls.Add(lblFarVportBrdcSB2)
		pAssignedModeTypeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		pAssignedModeTypeSB2.Location = New System.Drawing.Point(3, 8)
		pAssignedModeTypeSB2.Name = "pAssignedModeTypeSB2"
		pAssignedModeTypeSB2.Size = New System.Drawing.Size(214, 88)
		pAssignedModeTypeSB2.TabIndex = 272
		pAssignedModeTypeSB2.valrevexDisableBackColor = True
		pAssignedModeTypeSB2.valrevexDisableText = False
		pAssignedModeTypeSB2.valrevexDpArrayIndex = 3
		pAssignedModeTypeSB2.valrevexDpName = "AssignedModeType"
		pAssignedModeTypeSB2.valrevexGrpIndex = 3
		pAssignedModeTypeSB2.valrevexShowValueAsLabel = False
		pAssignedModeTypeSB2.valrevexUseOwnStatusColor = False
		rbVnaSB2.CausesValidation = False
		rbVnaSB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rbVnaSB2.HiddenValue = Nothing
		rbVnaSB2.Location = New System.Drawing.Point(2, 2)
		rbVnaSB2.Name = "rbVnaSB2"
		rbVnaSB2.SetColor = System.Drawing.Color.Empty
		rbVnaSB2.SetNoCheck = False
		rbVnaSB2.SetReadOnly = False
		rbVnaSB2.Size = New System.Drawing.Size(88, 18)
		rbVnaSB2.StatusColor = System.Drawing.SystemColors.Window
		rbVnaSB2.TabIndex = 0
		rbVnaSB2.Text = "VNA"
		rbBroadcastSB2.CausesValidation = False
		rbBroadcastSB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        rbBroadcastSB2.HiddenValue = Nothing
		rbBroadcastSB2.Location = New System.Drawing.Point(2, 45)
		rbBroadcastSB2.Name = "rbBroadcastSB2"
		rbBroadcastSB2.SetColor = System.Drawing.Color.Empty
		rbBroadcastSB2.SetNoCheck = False
		rbBroadcastSB2.SetReadOnly = False
		rbBroadcastSB2.Size = New System.Drawing.Size(162, 18)
		rbBroadcastSB2.StatusColor = System.Drawing.SystemColors.Window
		rbBroadcastSB2.TabIndex = 1
		rbBroadcastSB2.Text = "Broadcast/Multicast"
		FarVnaNumSB2.BackColor = System.Drawing.SystemColors.Control
		FarVnaNumSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVnaNumSB2.ForeColor = System.Drawing.SystemColors.Control
		FarVnaNumSB2.Increment = New Decimal(New Integer(){0, 0, 0, 0})
		FarVnaNumSB2.Location = New System.Drawing.Point(52, 23)
		FarVnaNumSB2.Maximum = New Decimal(New Integer(){268435455, 1042612833, 542101086, 0})
		FarVnaNumSB2.Minimum = New Decimal(New Integer(){268435455, 1042612833, 542101086, - 2147483648})
		FarVnaNumSB2.Name = "FarVnaNumSB2"
		FarVnaNumSB2.ReadOnly = True
		FarVnaNumSB2.Size = New System.Drawing.Size(60, 21)
		FarVnaNumSB2.TabIndex = 199
		FarVnaNumSB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		FarVnaNumSB2.valrevexDisableText = True
		FarVnaNumSB2.valrevexDpArrayIndex = 3
		FarVnaNumSB2.valrevexDpMax = 6143
		FarVnaNumSB2.valrevexDpMin = 1
		FarVnaNumSB2.valrevexDpName = "FarVna"
		FarVnaNumSB2.valrevexGrpIndex = 3
		FarVportVnaSB2.BackColor = System.Drawing.SystemColors.Control
		FarVportVnaSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		FarVportVnaSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVportVnaSB2.ForeColor = System.Drawing.Color.Black
		FarVportVnaSB2.FormatToType = valrevexComboBox.FormatType.None
		FarVportVnaSB2.ItemHeight = 13
		FarVportVnaSB2.Location = New System.Drawing.Point(144, 23)
		FarVportVnaSB2.MaxDropDownItems = 15
		FarVportVnaSB2.Name = "FarVportVnaSB2"
		FarVportVnaSB2.Size = New System.Drawing.Size(65, 21)
		FarVportVnaSB2.TabIndex = 209
		FarVportVnaSB2.Text = "-"
		FarVportVnaSB2.valrevexDisableText = True
        FarVportVnaSB2.valrevexDpAdditionalValue = Nothing
		FarVportVnaSB2.valrevexDpArrayIndex = 3
		FarVportVnaSB2.valrevexDpMax = 0
		FarVportVnaSB2.valrevexDpMin = 0
		FarVportVnaSB2.valrevexDpName = "FarVport"
		FarVportVnaSB2.valrevexGrpIndex = 3
		FarVnaMultSB2.BackColor = System.Drawing.SystemColors.Control
		FarVnaMultSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVnaMultSB2.ForeColor = System.Drawing.SystemColors.Control
		FarVnaMultSB2.Increment = New Decimal(New Integer(){0, 0, 0, 0})
		FarVnaMultSB2.Location = New System.Drawing.Point(52, 67)
		FarVnaMultSB2.Maximum = New Decimal(New Integer(){268435455, 1042612833, 542101086, 0})
		FarVnaMultSB2.Minimum = New Decimal(New Integer(){268435455, 1042612833, 542101086, - 2147483648})
		FarVnaMultSB2.Name = "FarVnaMultSB2"
		FarVnaMultSB2.ReadOnly = True
		FarVnaMultSB2.Size = New System.Drawing.Size(60, 21)
		FarVnaMultSB2.TabIndex = 220
		FarVnaMultSB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		FarVnaMultSB2.valrevexDisableText = True
		FarVnaMultSB2.valrevexDpArrayIndex = 3
		FarVnaMultSB2.valrevexDpMax = 255
		FarVnaMultSB2.valrevexDpMin = 0
		FarVnaMultSB2.valrevexDpName = "FarGroupNumber"
		FarVnaMultSB2.valrevexGrpIndex = 3
		FarVportBrdcSB2.BackColor = System.Drawing.SystemColors.Control
		FarVportBrdcSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		FarVportBrdcSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FarVportBrdcSB2.ForeColor = System.Drawing.Color.Black
		FarVportBrdcSB2.FormatToType = valrevexComboBox.FormatType.None
		FarVportBrdcSB2.ItemHeight = 13
		FarVportBrdcSB2.Location = New System.Drawing.Point(144, 67)
		FarVportBrdcSB2.MaxDropDownItems = 15
		FarVportBrdcSB2.Name = "FarVportBrdcSB2"
		FarVportBrdcSB2.Size = New System.Drawing.Size(65, 21)
		FarVportBrdcSB2.TabIndex = 211
		FarVportBrdcSB2.Text = "-"
		FarVportBrdcSB2.valrevexDisableText = True
        FarVportBrdcSB2.valrevexDpAdditionalValue = Nothing
		FarVportBrdcSB2.valrevexDpArrayIndex = 3
		FarVportBrdcSB2.valrevexDpMax = 0
		FarVportBrdcSB2.valrevexDpMin = 0
		FarVportBrdcSB2.valrevexDpName = "FarVport"
		FarVportBrdcSB2.valrevexGrpIndex = 3
		lblFarVnaNumSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblFarVnaNumSB2.Location = New System.Drawing.Point(12, 23)
		lblFarVnaNumSB2.Name = "lblFarVnaNumSB2"
		lblFarVnaNumSB2.Size = New System.Drawing.Size(48, 20)
		lblFarVnaNumSB2.TabIndex = 280
		lblFarVnaNumSB2.Text = "VNA #"
		lblFarVnaNumSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblFarVnaNumSB2.valrevexDpArrayIndex = 3
		lblFarVnaNumSB2.valrevexDpName = "FarVna"
		lblFarVnaNumSB2.valrevexGrpIndex = 3
		lblFarVportVnaSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblFarVportVnaSB2.Location = New System.Drawing.Point(116, 23)
		lblFarVportVnaSB2.Name = "lblFarVportVnaSB2"
		lblFarVportVnaSB2.Size = New System.Drawing.Size(48, 20)
	End Sub
#End Region 
End Class
