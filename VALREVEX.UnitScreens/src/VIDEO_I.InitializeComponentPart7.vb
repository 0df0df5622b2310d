Partial Public Class VIDEO_I
    Inherits UnitBaseControl

#Region " Component Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.tcMB.Controls.Add(Me.tpDataPortsMB)
        Me.tcMB.Location = New System.Drawing.Point(0, -1)
        Me.tcMB.Multiline = True
        Me.tcMB.Name = "tcMB"
        Me.tcMB.SelectedIndex = 0
        Me.tcMB.Size = New System.Drawing.Size(496, 378)
        Me.tcMB.TabIndex = 0
        '
        'tpBasicSetupMB
        '
        Me.tpBasicSetupMB.Controls.Add(Me.grbBasicSetupMB1)
        Me.tpBasicSetupMB.Controls.Add(Me.grbBasicSetupMB2)
        Me.tpBasicSetupMB.Location = New System.Drawing.Point(4, 4)
        Me.tpBasicSetupMB.Name = "tpBasicSetupMB"
        Me.tpBasicSetupMB.Size = New System.Drawing.Size(488, 351)
        Me.tpBasicSetupMB.TabIndex = 2
        Me.tpBasicSetupMB.Text = "Basic Setup"
        '
        'grbBasicSetupMB1
        '
        Me.grbBasicSetupMB1.Controls.Add(Me.AssignedModeTypeMB1)
        Me.grbBasicSetupMB1.Controls.Add(Me.InterfaceTypeMB1)
        Me.grbBasicSetupMB1.Controls.Add(Me.AddressModeMB1)
        Me.grbBasicSetupMB1.Controls.Add(Me.grbEchoMB1)
        Me.grbBasicSetupMB1.Controls.Add(Me.lblInterfaceTypeMB1)
        Me.grbBasicSetupMB1.Controls.Add(Me.lblAddressModeMB1)
        Me.grbBasicSetupMB1.Controls.Add(Me.grbDynamicMB1)
        Me.grbBasicSetupMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicSetupMB1.Location = New System.Drawing.Point(8, 24)
        Me.grbBasicSetupMB1.Name = "grbBasicSetupMB1"
        Me.grbBasicSetupMB1.Size = New System.Drawing.Size(230, 176)
        Me.grbBasicSetupMB1.TabIndex = 6
        Me.grbBasicSetupMB1.TabStop = False
        Me.grbBasicSetupMB1.Text = "MB #1"
        '
        'AssignedModeTypeMB1
        '
        Me.AssignedModeTypeMB1.Controls.Add(Me.pAssignedModeTypeMB1)
        Me.AssignedModeTypeMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignedModeTypeMB1.Location = New System.Drawing.Point(6, 70)
        Me.AssignedModeTypeMB1.Name = "AssignedModeTypeMB1"
        Me.AssignedModeTypeMB1.Size = New System.Drawing.Size(219, 100)
        Me.AssignedModeTypeMB1.TabIndex = 32
        Me.AssignedModeTypeMB1.TabStop = False
        Me.AssignedModeTypeMB1.Visible = False
        '
        'pAssignedModeTypeMB1
        '
        Me.pAssignedModeTypeMB1.Controls.Add(Me.rbVnaMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.rbBroadcastMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.FarVnaNumMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.FarVportVnaMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.FarVnaMultMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.FarVportBrdcMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.lblFarVnaNumMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.lblFarVnaMultMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.lblFarVportBrdcMB1)
        Me.pAssignedModeTypeMB1.Controls.Add(Me.lblFarVportVnaMB1)
        Me.pAssignedModeTypeMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pAssignedModeTypeMB1.Location = New System.Drawing.Point(2, 9)
        Me.pAssignedModeTypeMB1.Name = "pAssignedModeTypeMB1"
        Me.pAssignedModeTypeMB1.Size = New System.Drawing.Size(214, 88)
        Me.pAssignedModeTypeMB1.TabIndex = 266
        Me.pAssignedModeTypeMB1.valrevexDisableBackColor = True
        Me.pAssignedModeTypeMB1.valrevexDisableText = False
        Me.pAssignedModeTypeMB1.valrevexDpName = "AssignedModeType"
        Me.pAssignedModeTypeMB1.valrevexGrpIndex = 3
        Me.pAssignedModeTypeMB1.valrevexShowValueAsLabel = False
        Me.pAssignedModeTypeMB1.valrevexUseOwnStatusColor = False
        '
        'rbVnaMB1
        '
        Me.rbVnaMB1.CausesValidation = False
        Me.rbVnaMB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbVnaMB1.HiddenValue = Nothing
        Me.rbVnaMB1.Location = New System.Drawing.Point(2, 1)
        Me.rbVnaMB1.Name = "rbVnaMB1"
        Me.rbVnaMB1.SetColor = System.Drawing.Color.Empty
        Me.rbVnaMB1.SetNoCheck = False
        Me.rbVnaMB1.SetReadOnly = False
        Me.rbVnaMB1.Size = New System.Drawing.Size(88, 18)
        Me.rbVnaMB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rbVnaMB1.TabIndex = 0
        Me.rbVnaMB1.Text = "VNA"
        '
        'rbBroadcastMB1
        '
        Me.rbBroadcastMB1.CausesValidation = False
        Me.rbBroadcastMB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbBroadcastMB1.HiddenValue = Nothing
        Me.rbBroadcastMB1.Location = New System.Drawing.Point(2, 44)
        Me.rbBroadcastMB1.Name = "rbBroadcastMB1"
        Me.rbBroadcastMB1.SetColor = System.Drawing.Color.Empty
        Me.rbBroadcastMB1.SetNoCheck = False
        Me.rbBroadcastMB1.SetReadOnly = False
        Me.rbBroadcastMB1.Size = New System.Drawing.Size(162, 18)
        Me.rbBroadcastMB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rbBroadcastMB1.TabIndex = 1
        Me.rbBroadcastMB1.Text = "Broadcast/Multicast"
        '
        'FarVnaNumMB1
        '
        Me.FarVnaNumMB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaNumMB1.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumMB1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaNumMB1.Location = New System.Drawing.Point(52, 22)
        Me.FarVnaNumMB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaNumMB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaNumMB1.Name = "FarVnaNumMB1"
        Me.FarVnaNumMB1.ReadOnly = True
        Me.FarVnaNumMB1.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaNumMB1.TabIndex = 199
        Me.FarVnaNumMB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaNumMB1.valrevexDisableText = True
        Me.FarVnaNumMB1.valrevexDpMax = 6143
        Me.FarVnaNumMB1.valrevexDpMin = 1
        Me.FarVnaNumMB1.valrevexDpName = "FarVna"
        Me.FarVnaNumMB1.valrevexGrpIndex = 3
        '
        'FarVportVnaMB1
        '
        Me.FarVportVnaMB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportVnaMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportVnaMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportVnaMB1.ForeColor = System.Drawing.Color.Black
        Me.FarVportVnaMB1.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportVnaMB1.ItemHeight = 13
        Me.FarVportVnaMB1.Location = New System.Drawing.Point(144, 22)
        Me.FarVportVnaMB1.MaxDropDownItems = 15
        Me.FarVportVnaMB1.Name = "FarVportVnaMB1"
        Me.FarVportVnaMB1.Size = New System.Drawing.Size(65, 21)
        Me.FarVportVnaMB1.TabIndex = 209
        Me.FarVportVnaMB1.Text = "-"
        Me.FarVportVnaMB1.valrevexDisableText = True
        Me.FarVportVnaMB1.valrevexDpAdditionalValue = Nothing
        Me.FarVportVnaMB1.valrevexDpMax = 0
        Me.FarVportVnaMB1.valrevexDpMin = 0
        Me.FarVportVnaMB1.valrevexDpName = "FarVport"
        Me.FarVportVnaMB1.valrevexGrpIndex = 3
        '
        'FarVnaMultMB1
        '
        Me.FarVnaMultMB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaMultMB1.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultMB1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaMultMB1.Location = New System.Drawing.Point(52, 66)
        Me.FarVnaMultMB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaMultMB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaMultMB1.Name = "FarVnaMultMB1"
        Me.FarVnaMultMB1.ReadOnly = True
        Me.FarVnaMultMB1.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaMultMB1.TabIndex = 220
        Me.FarVnaMultMB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaMultMB1.valrevexDisableText = True
        Me.FarVnaMultMB1.valrevexDpMax = 255
        Me.FarVnaMultMB1.valrevexDpMin = 0
        Me.FarVnaMultMB1.valrevexDpName = "FarGroupNumber"
        Me.FarVnaMultMB1.valrevexGrpIndex = 3
        '
        'FarVportBrdcMB1
        '
        Me.FarVportBrdcMB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportBrdcMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportBrdcMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportBrdcMB1.ForeColor = System.Drawing.Color.Black
        Me.FarVportBrdcMB1.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportBrdcMB1.ItemHeight = 13
        Me.FarVportBrdcMB1.Location = New System.Drawing.Point(144, 66)
        Me.FarVportBrdcMB1.MaxDropDownItems = 15
        Me.FarVportBrdcMB1.Name = "FarVportBrdcMB1"
        Me.FarVportBrdcMB1.Size = New System.Drawing.Size(65, 21)
        Me.FarVportBrdcMB1.TabIndex = 211
        Me.FarVportBrdcMB1.Text = "-"
        Me.FarVportBrdcMB1.valrevexDisableText = True
        Me.FarVportBrdcMB1.valrevexDpAdditionalValue = Nothing
        Me.FarVportBrdcMB1.valrevexDpMax = 0
        Me.FarVportBrdcMB1.valrevexDpMin = 0
        Me.FarVportBrdcMB1.valrevexDpName = "FarVport"
        Me.FarVportBrdcMB1.valrevexGrpIndex = 3
        '
        'lblFarVnaNumMB1
        '
        Me.lblFarVnaNumMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaNumMB1.Location = New System.Drawing.Point(12, 22)
        Me.lblFarVnaNumMB1.Name = "lblFarVnaNumMB1"
        Me.lblFarVnaNumMB1.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVnaNumMB1.TabIndex = 272
        Me.lblFarVnaNumMB1.Text = "VNA #"
        Me.lblFarVnaNumMB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaNumMB1.valrevexDpName = "FarVna"
        Me.lblFarVnaNumMB1.valrevexGrpIndex = 3
        '
        'lblFarVnaMultMB1
        '
        Me.lblFarVnaMultMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaMultMB1.Location = New System.Drawing.Point(4, 66)
        Me.lblFarVnaMultMB1.Name = "lblFarVnaMultMB1"
        Me.lblFarVnaMultMB1.Size = New System.Drawing.Size(56, 20)
        Me.lblFarVnaMultMB1.TabIndex = 273
        Me.lblFarVnaMultMB1.Text = "Group #"
        Me.lblFarVnaMultMB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaMultMB1.valrevexDpName = "FarGroupNumber"
        Me.lblFarVnaMultMB1.valrevexGrpIndex = 3
        '
        'lblFarVportBrdcMB1
        '
        Me.lblFarVportBrdcMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportBrdcMB1.Location = New System.Drawing.Point(116, 66)
        Me.lblFarVportBrdcMB1.Name = "lblFarVportBrdcMB1"
        Me.lblFarVportBrdcMB1.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportBrdcMB1.TabIndex = 275
        Me.lblFarVportBrdcMB1.Text = "Port"
        Me.lblFarVportBrdcMB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportBrdcMB1.valrevexDpName = "FarVport"
        Me.lblFarVportBrdcMB1.valrevexGrpIndex = 3
        '
        'lblFarVportVnaMB1
        '
        Me.lblFarVportVnaMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportVnaMB1.Location = New System.Drawing.Point(116, 22)
        Me.lblFarVportVnaMB1.Name = "lblFarVportVnaMB1"
        Me.lblFarVportVnaMB1.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportVnaMB1.TabIndex = 274
        Me.lblFarVportVnaMB1.Text = "Port"
        Me.lblFarVportVnaMB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportVnaMB1.valrevexDpName = "FarVport"
        Me.lblFarVportVnaMB1.valrevexGrpIndex = 3
        '
        'InterfaceTypeMB1
        '
        Me.InterfaceTypeMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeMB1.Location = New System.Drawing.Point(136, 16)
        Me.InterfaceTypeMB1.Name = "InterfaceTypeMB1"
        Me.InterfaceTypeMB1.Size = New System.Drawing.Size(80, 21)
        Me.InterfaceTypeMB1.TabIndex = 1
        Me.InterfaceTypeMB1.Text = "RS-232"
        Me.InterfaceTypeMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeMB1.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeMB1.valrevexGrpIndex = 3
        '
        'AddressModeMB1
        '
        Me.AddressModeMB1.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeMB1.ForeColor = System.Drawing.Color.Black
        Me.AddressModeMB1.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeMB1.ItemHeight = 13
        Me.AddressModeMB1.Location = New System.Drawing.Point(136, 48)
        Me.AddressModeMB1.MaxDropDownItems = 15
        Me.AddressModeMB1.Name = "AddressModeMB1"
        Me.AddressModeMB1.Size = New System.Drawing.Size(80, 21)
        Me.AddressModeMB1.TabIndex = 2
        Me.AddressModeMB1.valrevexDisableText = False
        Me.AddressModeMB1.valrevexDpAdditionalValue = Nothing
        Me.AddressModeMB1.valrevexDpMax = 0
        Me.AddressModeMB1.valrevexDpMin = 0
        Me.AddressModeMB1.valrevexDpName = "AddressMode"
        Me.AddressModeMB1.valrevexGrpIndex = 3
        '
        'grbEchoMB1
        '
        Me.grbEchoMB1.Controls.Add(Me.GroupEnabledMB1)
        Me.grbEchoMB1.Controls.Add(Me.EchoGroupMB1)
        Me.grbEchoMB1.Controls.Add(Me.lblEchoGroupMB1)
        Me.grbEchoMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEchoMB1.Location = New System.Drawing.Point(8, 88)
        Me.grbEchoMB1.Name = "grbEchoMB1"
        Me.grbEchoMB1.Size = New System.Drawing.Size(214, 72)
        Me.grbEchoMB1.TabIndex = 141
        Me.grbEchoMB1.TabStop = False
        Me.grbEchoMB1.Visible = False
        '
        'GroupEnabledMB1
        '
        Me.GroupEnabledMB1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupEnabledMB1.Checked = True
        Me.GroupEnabledMB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GroupEnabledMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEnabledMB1.ForeColor = System.Drawing.Color.Black
        Me.GroupEnabledMB1.Location = New System.Drawing.Point(8, 13)
        Me.GroupEnabledMB1.Name = "GroupEnabledMB1"
        Me.GroupEnabledMB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupEnabledMB1.Size = New System.Drawing.Size(144, 22)
        Me.GroupEnabledMB1.TabIndex = 230
        Me.GroupEnabledMB1.Text = " Subcribe to a Group"
        Me.GroupEnabledMB1.valrevexDisableBackColor = False
        Me.GroupEnabledMB1.valrevexDisableText = False
        Me.GroupEnabledMB1.valrevexDpName = "GroupEnabled"
        Me.GroupEnabledMB1.valrevexGrpIndex = 3
        '
        'EchoGroupMB1
        '
        Me.EchoGroupMB1.BackColor = System.Drawing.SystemColors.Window
        Me.EchoGroupMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoGroupMB1.ForeColor = System.Drawing.Color.Black
        Me.EchoGroupMB1.Location = New System.Drawing.Point(136, 39)
        Me.EchoGroupMB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EchoGroupMB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EchoGroupMB1.Name = "EchoGroupMB1"
        Me.EchoGroupMB1.Size = New System.Drawing.Size(70, 21)
        Me.EchoGroupMB1.TabIndex = 229
        Me.EchoGroupMB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EchoGroupMB1.valrevexDpMax = 255
        Me.EchoGroupMB1.valrevexDpMin = 1
        Me.EchoGroupMB1.valrevexDpName = "EchoGroupNumber"
        Me.EchoGroupMB1.valrevexGrpIndex = 3
        '
        'lblEchoGroupMB1
        '
        Me.lblEchoGroupMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoGroupMB1.Location = New System.Drawing.Point(88, 39)
        Me.lblEchoGroupMB1.Name = "lblEchoGroupMB1"
        Me.lblEchoGroupMB1.Size = New System.Drawing.Size(40, 21)
        Me.lblEchoGroupMB1.TabIndex = 228
        Me.lblEchoGroupMB1.Text = "Group"
        Me.lblEchoGroupMB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoGroupMB1.valrevexDpName = "EchoGroupNumber"
        Me.lblEchoGroupMB1.valrevexGrpIndex = 3
        '
        'lblInterfaceTypeMB1
        '
        Me.lblInterfaceTypeMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeMB1.Location = New System.Drawing.Point(7, 16)
        Me.lblInterfaceTypeMB1.Name = "lblInterfaceTypeMB1"
        Me.lblInterfaceTypeMB1.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeMB1.TabIndex = 204
        Me.lblInterfaceTypeMB1.Text = "Interface"
        Me.lblInterfaceTypeMB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeMB1.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeMB1.valrevexGrpIndex = 3
        '
        'lblAddressModeMB1
        '
        Me.lblAddressModeMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressModeMB1.Location = New System.Drawing.Point(7, 48)
        Me.lblAddressModeMB1.Name = "lblAddressModeMB1"
        Me.lblAddressModeMB1.Size = New System.Drawing.Size(121, 21)
        Me.lblAddressModeMB1.TabIndex = 137
        Me.lblAddressModeMB1.Text = "Address Mode"
        Me.lblAddressModeMB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddressModeMB1.valrevexDpName = "AddressMode"
        Me.lblAddressModeMB1.valrevexGrpIndex = 3
        '
        'grbDynamicMB1
        '
        Me.grbDynamicMB1.Controls.Add(Me.ESC1MB1)
        Me.grbDynamicMB1.Controls.Add(Me.ESC2MB1)
        Me.grbDynamicMB1.Controls.Add(Me.lblESC2MB1)
        Me.grbDynamicMB1.Controls.Add(Me.lblESC1MB1)
        Me.grbDynamicMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDynamicMB1.Location = New System.Drawing.Point(8, 88)
        Me.grbDynamicMB1.Name = "grbDynamicMB1"
        Me.grbDynamicMB1.Size = New System.Drawing.Size(214, 64)
        Me.grbDynamicMB1.TabIndex = 142
        Me.grbDynamicMB1.TabStop = False
        Me.grbDynamicMB1.Visible = False
        '
        'ESC1MB1
        '
        Me.ESC1MB1.BackColor = System.Drawing.SystemColors.Window
        Me.ESC1MB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC1MB1.ForeColor = System.Drawing.Color.Black
        Me.ESC1MB1.Hexadecimal = True
        Me.ESC1MB1.Location = New System.Drawing.Point(136, 12)
        Me.ESC1MB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC1MB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC1MB1.Name = "ESC1MB1"
        Me.ESC1MB1.Size = New System.Drawing.Size(70, 21)
        Me.ESC1MB1.TabIndex = 231
        Me.ESC1MB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC1MB1.valrevexDpMax = 254
        Me.ESC1MB1.valrevexDpMin = 1
        Me.ESC1MB1.valrevexDpName = "ESC#1"
        Me.ESC1MB1.valrevexGrpIndex = 3
        '
        'ESC2MB1
        '
        Me.ESC2MB1.BackColor = System.Drawing.SystemColors.Window
        Me.ESC2MB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC2MB1.ForeColor = System.Drawing.Color.Black
        Me.ESC2MB1.Hexadecimal = True
        Me.ESC2MB1.Location = New System.Drawing.Point(136, 36)
        Me.ESC2MB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC2MB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC2MB1.Name = "ESC2MB1"
        Me.ESC2MB1.Size = New System.Drawing.Size(70, 21)
        Me.ESC2MB1.TabIndex = 232
        Me.ESC2MB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC2MB1.valrevexDpMax = 254
        Me.ESC2MB1.valrevexDpMin = 1
        Me.ESC2MB1.valrevexDpName = "ESC#2"
        Me.ESC2MB1.valrevexGrpIndex = 3
        '
        'lblESC2MB1
        '
        Me.lblESC2MB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC2MB1.Location = New System.Drawing.Point(8, 36)
        Me.lblESC2MB1.Name = "lblESC2MB1"
        Me.lblESC2MB1.Size = New System.Drawing.Size(112, 21)
        Me.lblESC2MB1.TabIndex = 230
        Me.lblESC2MB1.Text = "Byte  2"
        Me.lblESC2MB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC2MB1.valrevexDpName = "ESC#2"
        Me.lblESC2MB1.valrevexGrpIndex = 3
        '
        'lblESC1MB1
        '
        Me.lblESC1MB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC1MB1.Location = New System.Drawing.Point(8, 12)
        Me.lblESC1MB1.Name = "lblESC1MB1"
        Me.lblESC1MB1.Size = New System.Drawing.Size(112, 21)
        Me.lblESC1MB1.TabIndex = 226
        Me.lblESC1MB1.Text = "Byte  1"
        Me.lblESC1MB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC1MB1.valrevexDpName = "ESC#1"
        Me.lblESC1MB1.valrevexGrpIndex = 3
        '
        'grbBasicSetupMB2
        '
        Me.grbBasicSetupMB2.Controls.Add(Me.AssignedModeTypeMB2)
        Me.grbBasicSetupMB2.Controls.Add(Me.InterfaceTypeMB2)
        Me.grbBasicSetupMB2.Controls.Add(Me.AddressModeMB2)
        Me.grbBasicSetupMB2.Controls.Add(Me.grbEchoMB2)
        Me.grbBasicSetupMB2.Controls.Add(Me.lblInterfaceTypeMB2)
        Me.grbBasicSetupMB2.Controls.Add(Me.lblAddressModeMB2)
        Me.grbBasicSetupMB2.Controls.Add(Me.grbDynamicMB2)
        Me.grbBasicSetupMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicSetupMB2.Location = New System.Drawing.Point(251, 24)
        Me.grbBasicSetupMB2.Name = "grbBasicSetupMB2"
        Me.grbBasicSetupMB2.Size = New System.Drawing.Size(230, 176)
        Me.grbBasicSetupMB2.TabIndex = 7
        Me.grbBasicSetupMB2.TabStop = False
        Me.grbBasicSetupMB2.Text = "MB #2"
        '
        'AssignedModeTypeMB2
        '
        Me.AssignedModeTypeMB2.Controls.Add(Me.pAssignedModeTypeMB2)
        Me.AssignedModeTypeMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignedModeTypeMB2.Location = New System.Drawing.Point(6, 70)
        Me.AssignedModeTypeMB2.Name = "AssignedModeTypeMB2"
        Me.AssignedModeTypeMB2.Size = New System.Drawing.Size(219, 100)
        Me.AssignedModeTypeMB2.TabIndex = 33
        Me.AssignedModeTypeMB2.TabStop = False
        Me.AssignedModeTypeMB2.Visible = False
        '
        'pAssignedModeTypeMB2
        '
        Me.pAssignedModeTypeMB2.Controls.Add(Me.rbVnaMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.rbBroadcastMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.FarVnaNumMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.FarVportVnaMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.FarVnaMultMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.FarVportBrdcMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.lblFarVnaNumMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.lblFarVnaMultMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.lblFarVportBrdcMB2)
        Me.pAssignedModeTypeMB2.Controls.Add(Me.lblFarVportVnaMB2)
        Me.pAssignedModeTypeMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pAssignedModeTypeMB2.Location = New System.Drawing.Point(2, 9)
        Me.pAssignedModeTypeMB2.Name = "pAssignedModeTypeMB2"
        Me.pAssignedModeTypeMB2.Size = New System.Drawing.Size(214, 88)
        Me.pAssignedModeTypeMB2.TabIndex = 267
        Me.pAssignedModeTypeMB2.valrevexDisableBackColor = True
        Me.pAssignedModeTypeMB2.valrevexDisableText = False
        Me.pAssignedModeTypeMB2.valrevexDpArrayIndex = 1
        Me.pAssignedModeTypeMB2.valrevexDpName = "AssignedModeType"
        Me.pAssignedModeTypeMB2.valrevexGrpIndex = 3
        Me.pAssignedModeTypeMB2.valrevexShowValueAsLabel = False
        Me.pAssignedModeTypeMB2.valrevexUseOwnStatusColor = False
        '
        'rbVnaMB2
        '
        Me.rbVnaMB2.CausesValidation = False
        Me.rbVnaMB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbVnaMB2.HiddenValue = Nothing
        Me.rbVnaMB2.Location = New System.Drawing.Point(2, 1)
        Me.rbVnaMB2.Name = "rbVnaMB2"
        Me.rbVnaMB2.SetColor = System.Drawing.Color.Empty
        Me.rbVnaMB2.SetNoCheck = False
        Me.rbVnaMB2.SetReadOnly = False
        Me.rbVnaMB2.Size = New System.Drawing.Size(88, 18)
        Me.rbVnaMB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rbVnaMB2.TabIndex = 0
        Me.rbVnaMB2.Text = "VNA"
        '
        'rbBroadcastMB2
        '
        Me.rbBroadcastMB2.CausesValidation = False
        Me.rbBroadcastMB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbBroadcastMB2.HiddenValue = Nothing
        Me.rbBroadcastMB2.Location = New System.Drawing.Point(2, 44)
        Me.rbBroadcastMB2.Name = "rbBroadcastMB2"
        Me.rbBroadcastMB2.SetColor = System.Drawing.Color.Empty
        Me.rbBroadcastMB2.SetNoCheck = False
        Me.rbBroadcastMB2.SetReadOnly = False
        Me.rbBroadcastMB2.Size = New System.Drawing.Size(162, 18)
        Me.rbBroadcastMB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rbBroadcastMB2.TabIndex = 1
        Me.rbBroadcastMB2.Text = "Broadcast/Multicast"
        '
        'FarVnaNumMB2
        '
        Me.FarVnaNumMB2.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaNumMB2.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumMB2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaNumMB2.Location = New System.Drawing.Point(52, 22)
        Me.FarVnaNumMB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaNumMB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaNumMB2.Name = "FarVnaNumMB2"
        Me.FarVnaNumMB2.ReadOnly = True
        Me.FarVnaNumMB2.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaNumMB2.TabIndex = 199
        Me.FarVnaNumMB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaNumMB2.valrevexDisableText = True
        Me.FarVnaNumMB2.valrevexDpArrayIndex = 1
        Me.FarVnaNumMB2.valrevexDpMax = 6143
        Me.FarVnaNumMB2.valrevexDpMin = 1
        Me.FarVnaNumMB2.valrevexDpName = "FarVna"
        Me.FarVnaNumMB2.valrevexGrpIndex = 3
        '
        'FarVportVnaMB2
        '
        Me.FarVportVnaMB2.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportVnaMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportVnaMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportVnaMB2.ForeColor = System.Drawing.Color.Black
        Me.FarVportVnaMB2.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportVnaMB2.ItemHeight = 13
        Me.FarVportVnaMB2.Location = New System.Drawing.Point(144, 22)
        Me.FarVportVnaMB2.MaxDropDownItems = 15
        Me.FarVportVnaMB2.Name = "FarVportVnaMB2"
        Me.FarVportVnaMB2.Size = New System.Drawing.Size(65, 21)
        Me.FarVportVnaMB2.TabIndex = 209
        Me.FarVportVnaMB2.Text = "-"
        Me.FarVportVnaMB2.valrevexDisableText = True
        Me.FarVportVnaMB2.valrevexDpAdditionalValue = Nothing
        Me.FarVportVnaMB2.valrevexDpArrayIndex = 1
        Me.FarVportVnaMB2.valrevexDpMax = 0
        Me.FarVportVnaMB2.valrevexDpMin = 0
        Me.FarVportVnaMB2.valrevexDpName = "FarVport"
        Me.FarVportVnaMB2.valrevexGrpIndex = 3
        '
        'FarVnaMultMB2
        '
        Me.FarVnaMultMB2.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaMultMB2.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultMB2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaMultMB2.Location = New System.Drawing.Point(52, 66)
        Me.FarVnaMultMB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaMultMB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaMultMB2.Name = "FarVnaMultMB2"
        Me.FarVnaMultMB2.ReadOnly = True
        Me.FarVnaMultMB2.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaMultMB2.TabIndex = 222
        Me.FarVnaMultMB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaMultMB2.valrevexDisableText = True
        Me.FarVnaMultMB2.valrevexDpArrayIndex = 1
        Me.FarVnaMultMB2.valrevexDpMax = 255
        Me.FarVnaMultMB2.valrevexDpMin = 0
        Me.FarVnaMultMB2.valrevexDpName = "FarGroupNumber"
        Me.FarVnaMultMB2.valrevexGrpIndex = 3
        '
        'FarVportBrdcMB2
        '
        Me.FarVportBrdcMB2.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportBrdcMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportBrdcMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportBrdcMB2.ForeColor = System.Drawing.Color.Black
        Me.FarVportBrdcMB2.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportBrdcMB2.ItemHeight = 13
        Me.FarVportBrdcMB2.Location = New System.Drawing.Point(144, 66)
        Me.FarVportBrdcMB2.MaxDropDownItems = 15
        Me.FarVportBrdcMB2.Name = "FarVportBrdcMB2"
        Me.FarVportBrdcMB2.Size = New System.Drawing.Size(65, 21)
        Me.FarVportBrdcMB2.TabIndex = 211
        Me.FarVportBrdcMB2.Text = "-"
        Me.FarVportBrdcMB2.valrevexDisableText = True
        Me.FarVportBrdcMB2.valrevexDpAdditionalValue = Nothing
        Me.FarVportBrdcMB2.valrevexDpArrayIndex = 1
        Me.FarVportBrdcMB2.valrevexDpMax = 0
        Me.FarVportBrdcMB2.valrevexDpMin = 0
        Me.FarVportBrdcMB2.valrevexDpName = "FarVport"
        Me.FarVportBrdcMB2.valrevexGrpIndex = 3
        '
        'lblFarVnaNumMB2
        '
        Me.lblFarVnaNumMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaNumMB2.Location = New System.Drawing.Point(12, 22)
        Me.lblFarVnaNumMB2.Name = "lblFarVnaNumMB2"
        Me.lblFarVnaNumMB2.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVnaNumMB2.TabIndex = 276
        Me.lblFarVnaNumMB2.Text = "VNA #"
        Me.lblFarVnaNumMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaNumMB2.valrevexDpArrayIndex = 1
        Me.lblFarVnaNumMB2.valrevexDpName = "FarVna"
        Me.lblFarVnaNumMB2.valrevexGrpIndex = 3
        '
        'lblFarVnaMultMB2
        '
        Me.lblFarVnaMultMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaMultMB2.Location = New System.Drawing.Point(4, 66)
        Me.lblFarVnaMultMB2.Name = "lblFarVnaMultMB2"
        Me.lblFarVnaMultMB2.Size = New System.Drawing.Size(56, 20)
        Me.lblFarVnaMultMB2.TabIndex = 277
        Me.lblFarVnaMultMB2.Text = "Group #"
        Me.lblFarVnaMultMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaMultMB2.valrevexDpArrayIndex = 1
        Me.lblFarVnaMultMB2.valrevexDpName = "FarGroupNumber"
        Me.lblFarVnaMultMB2.valrevexGrpIndex = 3
        '
        'lblFarVportBrdcMB2
        '
        Me.lblFarVportBrdcMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportBrdcMB2.Location = New System.Drawing.Point(116, 66)
        Me.lblFarVportBrdcMB2.Name = "lblFarVportBrdcMB2"
        Me.lblFarVportBrdcMB2.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportBrdcMB2.TabIndex = 279
        Me.lblFarVportBrdcMB2.Text = "Port"
        Me.lblFarVportBrdcMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportBrdcMB2.valrevexDpArrayIndex = 1
        Me.lblFarVportBrdcMB2.valrevexDpName = "FarVport"
        Me.lblFarVportBrdcMB2.valrevexGrpIndex = 3
        '
        'lblFarVportVnaMB2
        '
        Me.lblFarVportVnaMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportVnaMB2.Location = New System.Drawing.Point(116, 22)
        Me.lblFarVportVnaMB2.Name = "lblFarVportVnaMB2"
        Me.lblFarVportVnaMB2.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportVnaMB2.TabIndex = 278
        Me.lblFarVportVnaMB2.Text = "Port"
        Me.lblFarVportVnaMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportVnaMB2.valrevexDpArrayIndex = 1
        Me.lblFarVportVnaMB2.valrevexDpName = "FarVport"
        Me.lblFarVportVnaMB2.valrevexGrpIndex = 3
        '
        'InterfaceTypeMB2
        '
        Me.InterfaceTypeMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeMB2.Location = New System.Drawing.Point(136, 16)
        Me.InterfaceTypeMB2.Name = "InterfaceTypeMB2"
        Me.InterfaceTypeMB2.Size = New System.Drawing.Size(80, 21)
        Me.InterfaceTypeMB2.TabIndex = 1
        Me.InterfaceTypeMB2.Text = "RS-232"
        Me.InterfaceTypeMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeMB2.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeMB2.valrevexGrpIndex = 3
        '
        'AddressModeMB2
        '
        Me.AddressModeMB2.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeMB2.ForeColor = System.Drawing.Color.Black
        Me.AddressModeMB2.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeMB2.ItemHeight = 13
        Me.AddressModeMB2.Location = New System.Drawing.Point(136, 48)
        Me.AddressModeMB2.MaxDropDownItems = 15
        Me.AddressModeMB2.Name = "AddressModeMB2"
        Me.AddressModeMB2.Size = New System.Drawing.Size(80, 21)
        Me.AddressModeMB2.TabIndex = 2
        Me.AddressModeMB2.valrevexDisableText = False
        Me.AddressModeMB2.valrevexDpAdditionalValue = Nothing
        Me.AddressModeMB2.valrevexDpArrayIndex = 1
        Me.AddressModeMB2.valrevexDpMax = 0
        Me.AddressModeMB2.valrevexDpMin = 0
        Me.AddressModeMB2.valrevexDpName = "AddressMode"
        Me.AddressModeMB2.valrevexGrpIndex = 3
        '
        'grbEchoMB2
        '
        Me.grbEchoMB2.Controls.Add(Me.GroupEnabledMB2)
        Me.grbEchoMB2.Controls.Add(Me.EchoGroupMB2)
        Me.grbEchoMB2.Controls.Add(Me.lblEchoGroupMB2)
        Me.grbEchoMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEchoMB2.Location = New System.Drawing.Point(8, 88)
        Me.grbEchoMB2.Name = "grbEchoMB2"
        Me.grbEchoMB2.Size = New System.Drawing.Size(214, 72)
        Me.grbEchoMB2.TabIndex = 141
        Me.grbEchoMB2.TabStop = False
        '
        'GroupEnabledMB2
        '
        Me.GroupEnabledMB2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupEnabledMB2.Checked = True
        Me.GroupEnabledMB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GroupEnabledMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEnabledMB2.ForeColor = System.Drawing.Color.Black
        Me.GroupEnabledMB2.Location = New System.Drawing.Point(8, 13)
        Me.GroupEnabledMB2.Name = "GroupEnabledMB2"
        Me.GroupEnabledMB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupEnabledMB2.Size = New System.Drawing.Size(144, 22)
        Me.GroupEnabledMB2.TabIndex = 230
        Me.GroupEnabledMB2.Text = " Subcribe to a Group"
        Me.GroupEnabledMB2.valrevexDisableBackColor = False
        Me.GroupEnabledMB2.valrevexDisableText = False
        Me.GroupEnabledMB2.valrevexDpArrayIndex = 1
        Me.GroupEnabledMB2.valrevexDpName = "GroupEnabled"
        Me.GroupEnabledMB2.valrevexGrpIndex = 3
        '
        'EchoGroupMB2
        '
        Me.EchoGroupMB2.BackColor = System.Drawing.SystemColors.Window
        Me.EchoGroupMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoGroupMB2.ForeColor = System.Drawing.Color.Black
        Me.EchoGroupMB2.Location = New System.Drawing.Point(136, 39)
        Me.EchoGroupMB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EchoGroupMB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EchoGroupMB2.Name = "EchoGroupMB2"
        Me.EchoGroupMB2.Size = New System.Drawing.Size(70, 21)
        Me.EchoGroupMB2.TabIndex = 229
        Me.EchoGroupMB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EchoGroupMB2.valrevexDpArrayIndex = 1
        Me.EchoGroupMB2.valrevexDpMax = 255
        Me.EchoGroupMB2.valrevexDpMin = 1
        Me.EchoGroupMB2.valrevexDpName = "EchoGroupNumber"
        Me.EchoGroupMB2.valrevexGrpIndex = 3
        '
        'lblEchoGroupMB2
        '
        Me.lblEchoGroupMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoGroupMB2.Location = New System.Drawing.Point(88, 39)
        Me.lblEchoGroupMB2.Name = "lblEchoGroupMB2"
        Me.lblEchoGroupMB2.Size = New System.Drawing.Size(40, 21)
        Me.lblEchoGroupMB2.TabIndex = 228
        Me.lblEchoGroupMB2.Text = "Group"
        Me.lblEchoGroupMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoGroupMB2.valrevexDpName = "EchoGroupNumber"
        Me.lblEchoGroupMB2.valrevexGrpIndex = 3
    End Sub

#End Region

End Class
