Partial Public Class Vid4
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'lblHeadersEnabledMB
        '
        Me.lblHeadersEnabledMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadersEnabledMB.Location = New System.Drawing.Point(7, 199)
        Me.lblHeadersEnabledMB.Name = "lblHeadersEnabledMB"
        Me.lblHeadersEnabledMB.Size = New System.Drawing.Size(121, 21)
        Me.lblHeadersEnabledMB.TabIndex = 71
        Me.lblHeadersEnabledMB.Text = "+Headers"
        Me.lblHeadersEnabledMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadersEnabledMB.valrevexDpName = "HeadersEnabled"
        Me.lblHeadersEnabledMB.valrevexGrpIndex = 4
        '
        'lblXmtTestMB
        '
        Me.lblXmtTestMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtTestMB.Location = New System.Drawing.Point(7, 177)
        Me.lblXmtTestMB.Name = "lblXmtTestMB"
        Me.lblXmtTestMB.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtTestMB.TabIndex = 70
        Me.lblXmtTestMB.Text = "Xmt Test"
        Me.lblXmtTestMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtTestMB.valrevexDpName = "XmtTest"
        Me.lblXmtTestMB.valrevexGrpIndex = 4
        '
        'lblTimeoutMB
        '
        Me.lblTimeoutMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeoutMB.Location = New System.Drawing.Point(7, 143)
        Me.lblTimeoutMB.Name = "lblTimeoutMB"
        Me.lblTimeoutMB.Size = New System.Drawing.Size(121, 21)
        Me.lblTimeoutMB.TabIndex = 67
        Me.lblTimeoutMB.Text = "Time Out"
        Me.lblTimeoutMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimeoutMB.valrevexDpName = "Timeout"
        Me.lblTimeoutMB.valrevexGrpIndex = 4
        '
        'lblParityErrorCountMB
        '
        Me.lblParityErrorCountMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParityErrorCountMB.Location = New System.Drawing.Point(7, 106)
        Me.lblParityErrorCountMB.Name = "lblParityErrorCountMB"
        Me.lblParityErrorCountMB.Size = New System.Drawing.Size(121, 21)
        Me.lblParityErrorCountMB.TabIndex = 66
        Me.lblParityErrorCountMB.Text = "Parity Errors"
        Me.lblParityErrorCountMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParityErrorCountMB.valrevexDpName = "ParityErrorCount"
        Me.lblParityErrorCountMB.valrevexGrpIndex = 4
        '
        'lblBitRateMB
        '
        Me.lblBitRateMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitRateMB.Location = New System.Drawing.Point(7, 62)
        Me.lblBitRateMB.Name = "lblBitRateMB"
        Me.lblBitRateMB.Size = New System.Drawing.Size(121, 21)
        Me.lblBitRateMB.TabIndex = 64
        Me.lblBitRateMB.Text = "Bit Rate"
        Me.lblBitRateMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBitRateMB.valrevexDpName = "BitRate"
        Me.lblBitRateMB.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeMB
        '
        Me.lblInterfaceTypeMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeMB.Location = New System.Drawing.Point(7, 28)
        Me.lblInterfaceTypeMB.Name = "lblInterfaceTypeMB"
        Me.lblInterfaceTypeMB.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeMB.TabIndex = 61
        Me.lblInterfaceTypeMB.Text = "Interface"
        Me.lblInterfaceTypeMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeMB.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeMB.valrevexGrpIndex = 4
        '
        'lblDataPortsMB1
        '
        Me.lblDataPortsMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsMB1.Location = New System.Drawing.Point(128, 10)
        Me.lblDataPortsMB1.Name = "lblDataPortsMB1"
        Me.lblDataPortsMB1.Size = New System.Drawing.Size(120, 16)
        Me.lblDataPortsMB1.TabIndex = 35
        Me.lblDataPortsMB1.Text = "MB #1"
        Me.lblDataPortsMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParityStopBitsMB
        '
        Me.lblParityStopBitsMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParityStopBitsMB.Location = New System.Drawing.Point(47, 84)
        Me.lblParityStopBitsMB.Name = "lblParityStopBitsMB"
        Me.lblParityStopBitsMB.Size = New System.Drawing.Size(81, 21)
        Me.lblParityStopBitsMB.TabIndex = 192
        Me.lblParityStopBitsMB.Text = "/ Stop"
        Me.lblParityStopBitsMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParityStopBitsMB.valrevexDpName = "ParityStopBits"
        Me.lblParityStopBitsMB.valrevexGrpIndex = 4
        '
        'lblParityMB
        '
        Me.lblParityMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParityMB.Location = New System.Drawing.Point(7, 84)
        Me.lblParityMB.Name = "lblParityMB"
        Me.lblParityMB.Size = New System.Drawing.Size(45, 21)
        Me.lblParityMB.TabIndex = 65
        Me.lblParityMB.Text = "Parity"
        Me.lblParityMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblParityMB.valrevexDpName = "Parity"
        Me.lblParityMB.valrevexGrpIndex = 4
        '
        'tabSB
        '
        Me.tabSB.Controls.Add(Me.tcSB)
        Me.tabSB.Location = New System.Drawing.Point(4, 23)
        Me.tabSB.Name = "tabSB"
        Me.tabSB.Size = New System.Drawing.Size(493, 384)
        Me.tabSB.TabIndex = 5
        Me.tabSB.Text = "SB 1-4"
        '
        'tcSB
        '
        Me.tcSB.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tcSB.Controls.Add(Me.tpBasicSetupSB)
        Me.tcSB.Controls.Add(Me.tpDataPortsSB)
        Me.tcSB.Controls.Add(Me.tpCioSB)
        Me.tcSB.ItemSize = New System.Drawing.Size(75, 17)
        Me.tcSB.Location = New System.Drawing.Point(0, 2)
        Me.tcSB.Multiline = True
        Me.tcSB.Name = "tcSB"
        Me.tcSB.SelectedIndex = 0
        Me.tcSB.Size = New System.Drawing.Size(493, 382)
        Me.tcSB.TabIndex = 2
        '
        'tpBasicSetupSB
        '
        Me.tpBasicSetupSB.Controls.Add(Me.grbBasicSetupSB1)
        Me.tpBasicSetupSB.Controls.Add(Me.grbBasicSetupSB2)
        Me.tpBasicSetupSB.Controls.Add(Me.grbBasicSetupSB3)
        Me.tpBasicSetupSB.Controls.Add(Me.grbBasicSetupSB4)
        Me.tpBasicSetupSB.Location = New System.Drawing.Point(4, 4)
        Me.tpBasicSetupSB.Name = "tpBasicSetupSB"
        Me.tpBasicSetupSB.Size = New System.Drawing.Size(485, 357)
        Me.tpBasicSetupSB.TabIndex = 2
        Me.tpBasicSetupSB.Text = "Basic Setup"
        '
        'grbBasicSetupSB1
        '
        Me.grbBasicSetupSB1.Controls.Add(Me.AssignedModeTypeSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.InterfaceTypeSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.AddressModeSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.AddressModeCinSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.AddressModeCoutSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.lblInterfaceTypeSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.lblAddressModeSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.grbEchoSB1)
        Me.grbBasicSetupSB1.Controls.Add(Me.grbDynamicSB1)
        Me.grbBasicSetupSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicSetupSB1.Location = New System.Drawing.Point(8, 4)
        Me.grbBasicSetupSB1.Name = "grbBasicSetupSB1"
        Me.grbBasicSetupSB1.Size = New System.Drawing.Size(232, 172)
        Me.grbBasicSetupSB1.TabIndex = 9
        Me.grbBasicSetupSB1.TabStop = False
        Me.grbBasicSetupSB1.Text = "SB #1"
        '
        'AssignedModeTypeSB1
        '
        Me.AssignedModeTypeSB1.Controls.Add(Me.pAssignedModeTypeSB1)
        Me.AssignedModeTypeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AssignedModeTypeSB1.Location = New System.Drawing.Point(6, 66)
        Me.AssignedModeTypeSB1.Name = "AssignedModeTypeSB1"
        Me.AssignedModeTypeSB1.Size = New System.Drawing.Size(219, 102)
        Me.AssignedModeTypeSB1.TabIndex = 64
        Me.AssignedModeTypeSB1.TabStop = False
        Me.AssignedModeTypeSB1.Visible = False
        '
        'pAssignedModeTypeSB1
        '
        Me.pAssignedModeTypeSB1.Controls.Add(Me.rbVnaSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.rbBroadcastSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.FarVnaNumSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.FarVportVnaSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.FarVnaMultSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.FarVportBrdcSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.lblFarVnaNumSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.lblFarVportVnaSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.lblFarVnaMultSB1)
        Me.pAssignedModeTypeSB1.Controls.Add(Me.lblFarVportBrdcSB1)
        Me.pAssignedModeTypeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pAssignedModeTypeSB1.Location = New System.Drawing.Point(2, 8)
        Me.pAssignedModeTypeSB1.Name = "pAssignedModeTypeSB1"
        Me.pAssignedModeTypeSB1.Size = New System.Drawing.Size(214, 90)
        Me.pAssignedModeTypeSB1.TabIndex = 268
        Me.pAssignedModeTypeSB1.valrevexDisableBackColor = True
        Me.pAssignedModeTypeSB1.valrevexDisableText = False
        Me.pAssignedModeTypeSB1.valrevexDpArrayIndex = 2
        Me.pAssignedModeTypeSB1.valrevexDpName = "AssignedModeType"
        Me.pAssignedModeTypeSB1.valrevexGrpIndex = 3
        Me.pAssignedModeTypeSB1.valrevexShowValueAsLabel = False
        Me.pAssignedModeTypeSB1.valrevexUseOwnStatusColor = False
        '
        'rbVnaSB1
        '
        Me.rbVnaSB1.CausesValidation = False
        Me.rbVnaSB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbVnaSB1.HiddenValue = Nothing
        Me.rbVnaSB1.Location = New System.Drawing.Point(2, 2)
        Me.rbVnaSB1.Name = "rbVnaSB1"
        Me.rbVnaSB1.SetColor = System.Drawing.Color.Empty
        Me.rbVnaSB1.SetNoCheck = False
        Me.rbVnaSB1.SetReadOnly = False
        Me.rbVnaSB1.Size = New System.Drawing.Size(88, 18)
        Me.rbVnaSB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rbVnaSB1.TabIndex = 0
        Me.rbVnaSB1.Text = "VNA"
        '
        'rbBroadcastSB1
        '
        Me.rbBroadcastSB1.CausesValidation = False
        Me.rbBroadcastSB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbBroadcastSB1.HiddenValue = Nothing
        Me.rbBroadcastSB1.Location = New System.Drawing.Point(2, 44)
        Me.rbBroadcastSB1.Name = "rbBroadcastSB1"
        Me.rbBroadcastSB1.SetColor = System.Drawing.Color.Empty
        Me.rbBroadcastSB1.SetNoCheck = False
        Me.rbBroadcastSB1.SetReadOnly = False
        Me.rbBroadcastSB1.Size = New System.Drawing.Size(162, 18)
        Me.rbBroadcastSB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rbBroadcastSB1.TabIndex = 1
        Me.rbBroadcastSB1.Text = "Broadcast/Multicast"
        '
        'FarVnaNumSB1
        '
        Me.FarVnaNumSB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaNumSB1.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaNumSB1.Location = New System.Drawing.Point(52, 22)
        Me.FarVnaNumSB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaNumSB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaNumSB1.Name = "FarVnaNumSB1"
        Me.FarVnaNumSB1.ReadOnly = True
        Me.FarVnaNumSB1.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaNumSB1.TabIndex = 199
        Me.FarVnaNumSB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaNumSB1.valrevexDisableText = True
        Me.FarVnaNumSB1.valrevexDpArrayIndex = 2
        Me.FarVnaNumSB1.valrevexDpMax = 6143
        Me.FarVnaNumSB1.valrevexDpMin = 1
        Me.FarVnaNumSB1.valrevexDpName = "FarVna"
        Me.FarVnaNumSB1.valrevexGrpIndex = 3
        '
        'FarVportVnaSB1
        '
        Me.FarVportVnaSB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportVnaSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportVnaSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportVnaSB1.ForeColor = System.Drawing.Color.Black
        Me.FarVportVnaSB1.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportVnaSB1.ItemHeight = 13
        Me.FarVportVnaSB1.Location = New System.Drawing.Point(144, 22)
        Me.FarVportVnaSB1.MaxDropDownItems = 15
        Me.FarVportVnaSB1.Name = "FarVportVnaSB1"
        Me.FarVportVnaSB1.Size = New System.Drawing.Size(65, 21)
        Me.FarVportVnaSB1.TabIndex = 209
        Me.FarVportVnaSB1.Text = "-"
        Me.FarVportVnaSB1.ValuesToDiscard = Nothing
        Me.FarVportVnaSB1.ValuesToKeep = Nothing
        Me.FarVportVnaSB1.valrevexDisableText = True
        Me.FarVportVnaSB1.valrevexDpAdditionalValue = Nothing
        Me.FarVportVnaSB1.valrevexDpArrayIndex = 2
        Me.FarVportVnaSB1.valrevexDpMax = 0
        Me.FarVportVnaSB1.valrevexDpMin = 0
        Me.FarVportVnaSB1.valrevexDpName = "FarVport"
        Me.FarVportVnaSB1.valrevexGrpIndex = 3
        '
        'FarVnaMultSB1
        '
        Me.FarVnaMultSB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaMultSB1.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaMultSB1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaMultSB1.Location = New System.Drawing.Point(52, 66)
        Me.FarVnaMultSB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaMultSB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaMultSB1.Name = "FarVnaMultSB1"
        Me.FarVnaMultSB1.ReadOnly = True
        Me.FarVnaMultSB1.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaMultSB1.TabIndex = 213
        Me.FarVnaMultSB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaMultSB1.valrevexDisableText = True
        Me.FarVnaMultSB1.valrevexDpArrayIndex = 2
        Me.FarVnaMultSB1.valrevexDpMax = 255
        Me.FarVnaMultSB1.valrevexDpMin = 0
        Me.FarVnaMultSB1.valrevexDpName = "FarGroupNumber"
        Me.FarVnaMultSB1.valrevexGrpIndex = 3
        '
        'FarVportBrdcSB1
        '
        Me.FarVportBrdcSB1.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportBrdcSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FarVportBrdcSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVportBrdcSB1.ForeColor = System.Drawing.Color.Black
        Me.FarVportBrdcSB1.FormatToType = valrevexComboBox.FormatType.None
        Me.FarVportBrdcSB1.ItemHeight = 13
        Me.FarVportBrdcSB1.Location = New System.Drawing.Point(144, 66)
        Me.FarVportBrdcSB1.MaxDropDownItems = 15
        Me.FarVportBrdcSB1.Name = "FarVportBrdcSB1"
        Me.FarVportBrdcSB1.Size = New System.Drawing.Size(65, 21)
        Me.FarVportBrdcSB1.TabIndex = 211
        Me.FarVportBrdcSB1.Text = "-"
        Me.FarVportBrdcSB1.ValuesToDiscard = Nothing
        Me.FarVportBrdcSB1.ValuesToKeep = Nothing
        Me.FarVportBrdcSB1.valrevexDisableText = True
        Me.FarVportBrdcSB1.valrevexDpAdditionalValue = Nothing
        Me.FarVportBrdcSB1.valrevexDpArrayIndex = 2
        Me.FarVportBrdcSB1.valrevexDpMax = 0
        Me.FarVportBrdcSB1.valrevexDpMin = 0
        Me.FarVportBrdcSB1.valrevexDpName = "FarVport"
        Me.FarVportBrdcSB1.valrevexGrpIndex = 3
        '
        'lblFarVnaNumSB1
        '
        Me.lblFarVnaNumSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaNumSB1.Location = New System.Drawing.Point(12, 22)
        Me.lblFarVnaNumSB1.Name = "lblFarVnaNumSB1"
        Me.lblFarVnaNumSB1.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVnaNumSB1.TabIndex = 280
        Me.lblFarVnaNumSB1.Text = "VNA #"
        Me.lblFarVnaNumSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaNumSB1.valrevexDpArrayIndex = 2
        Me.lblFarVnaNumSB1.valrevexDpName = "FarVna"
        Me.lblFarVnaNumSB1.valrevexGrpIndex = 3
        '
        'lblFarVportVnaSB1
        '
        Me.lblFarVportVnaSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportVnaSB1.Location = New System.Drawing.Point(116, 22)
        Me.lblFarVportVnaSB1.Name = "lblFarVportVnaSB1"
        Me.lblFarVportVnaSB1.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportVnaSB1.TabIndex = 282
        Me.lblFarVportVnaSB1.Text = "Port"
        Me.lblFarVportVnaSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportVnaSB1.valrevexDpArrayIndex = 2
        Me.lblFarVportVnaSB1.valrevexDpName = "FarVport"
        Me.lblFarVportVnaSB1.valrevexGrpIndex = 3
        '
        'lblFarVnaMultSB1
        '
        Me.lblFarVnaMultSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVnaMultSB1.Location = New System.Drawing.Point(4, 66)
        Me.lblFarVnaMultSB1.Name = "lblFarVnaMultSB1"
        Me.lblFarVnaMultSB1.Size = New System.Drawing.Size(56, 20)
        Me.lblFarVnaMultSB1.TabIndex = 281
        Me.lblFarVnaMultSB1.Text = "Group #"
        Me.lblFarVnaMultSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVnaMultSB1.valrevexDpArrayIndex = 2
        Me.lblFarVnaMultSB1.valrevexDpName = "FarGroupNumber"
        Me.lblFarVnaMultSB1.valrevexGrpIndex = 3
        '
        'lblFarVportBrdcSB1
        '
        Me.lblFarVportBrdcSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVportBrdcSB1.Location = New System.Drawing.Point(116, 66)
        Me.lblFarVportBrdcSB1.Name = "lblFarVportBrdcSB1"
        Me.lblFarVportBrdcSB1.Size = New System.Drawing.Size(48, 20)
        Me.lblFarVportBrdcSB1.TabIndex = 283
        Me.lblFarVportBrdcSB1.Text = "Port"
        Me.lblFarVportBrdcSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVportBrdcSB1.valrevexDpArrayIndex = 2
        Me.lblFarVportBrdcSB1.valrevexDpName = "FarVport"
        Me.lblFarVportBrdcSB1.valrevexGrpIndex = 3
        '
        'InterfaceTypeSB1
        '
        Me.InterfaceTypeSB1.BackColor = System.Drawing.SystemColors.Window
        Me.InterfaceTypeSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InterfaceTypeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeSB1.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeSB1.FormatToType = valrevexComboBox.FormatType.None
        Me.InterfaceTypeSB1.ItemHeight = 13
        Me.InterfaceTypeSB1.Location = New System.Drawing.Point(109, 16)
        Me.InterfaceTypeSB1.MaxDropDownItems = 15
        Me.InterfaceTypeSB1.Name = "InterfaceTypeSB1"
        Me.InterfaceTypeSB1.Size = New System.Drawing.Size(99, 21)
        Me.InterfaceTypeSB1.TabIndex = 144
        Me.InterfaceTypeSB1.ValuesToDiscard = Nothing
        Me.InterfaceTypeSB1.ValuesToKeep = Nothing
        Me.InterfaceTypeSB1.valrevexDisableText = False
        Me.InterfaceTypeSB1.valrevexDpAdditionalValue = Nothing
        Me.InterfaceTypeSB1.valrevexDpMax = 0
        Me.InterfaceTypeSB1.valrevexDpMin = 0
        Me.InterfaceTypeSB1.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeSB1.valrevexGrpIndex = 3
        '
        'AddressModeSB1
        '
        Me.AddressModeSB1.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeSB1.ForeColor = System.Drawing.Color.Black
        Me.AddressModeSB1.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeSB1.ItemHeight = 13
        Me.AddressModeSB1.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeSB1.MaxDropDownItems = 15
        Me.AddressModeSB1.Name = "AddressModeSB1"
        Me.AddressModeSB1.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeSB1.TabIndex = 138
        Me.AddressModeSB1.ValuesToDiscard = Nothing
        Me.AddressModeSB1.ValuesToKeep = Nothing
        Me.AddressModeSB1.valrevexDisableText = False
        Me.AddressModeSB1.valrevexDpAdditionalValue = Nothing
        Me.AddressModeSB1.valrevexDpArrayIndex = 2
        Me.AddressModeSB1.valrevexDpMax = 0
        Me.AddressModeSB1.valrevexDpMin = 0
        Me.AddressModeSB1.valrevexDpName = "AddressMode"
        Me.AddressModeSB1.valrevexGrpIndex = 3
        Me.AddressModeSB1.Visible = False
        '
        'AddressModeCinSB1
        '
        Me.AddressModeCinSB1.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCinSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCinSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCinSB1.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCinSB1.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCinSB1.ItemHeight = 13
        Me.AddressModeCinSB1.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCinSB1.MaxDropDownItems = 15
        Me.AddressModeCinSB1.Name = "AddressModeCinSB1"
        Me.AddressModeCinSB1.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCinSB1.TabIndex = 271
        Me.AddressModeCinSB1.ValuesToDiscard = Nothing
        Me.AddressModeCinSB1.ValuesToKeep = Nothing
        Me.AddressModeCinSB1.valrevexDisableText = False
        Me.AddressModeCinSB1.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCinSB1.valrevexDpArrayIndex = 2
        Me.AddressModeCinSB1.valrevexDpMax = 0
        Me.AddressModeCinSB1.valrevexDpMin = 0
        Me.AddressModeCinSB1.valrevexDpName = "AddressModeCin"
        Me.AddressModeCinSB1.valrevexGrpIndex = 3
        Me.AddressModeCinSB1.Visible = False
        '
        'AddressModeCoutSB1
        '
        Me.AddressModeCoutSB1.BackColor = System.Drawing.SystemColors.Window
        Me.AddressModeCoutSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AddressModeCoutSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressModeCoutSB1.ForeColor = System.Drawing.Color.Black
        Me.AddressModeCoutSB1.FormatToType = valrevexComboBox.FormatType.None
        Me.AddressModeCoutSB1.ItemHeight = 13
        Me.AddressModeCoutSB1.Location = New System.Drawing.Point(109, 44)
        Me.AddressModeCoutSB1.MaxDropDownItems = 15
        Me.AddressModeCoutSB1.Name = "AddressModeCoutSB1"
        Me.AddressModeCoutSB1.Size = New System.Drawing.Size(99, 21)
        Me.AddressModeCoutSB1.TabIndex = 272
        Me.AddressModeCoutSB1.ValuesToDiscard = Nothing
        Me.AddressModeCoutSB1.ValuesToKeep = Nothing
        Me.AddressModeCoutSB1.valrevexDisableText = False
        Me.AddressModeCoutSB1.valrevexDpAdditionalValue = Nothing
        Me.AddressModeCoutSB1.valrevexDpArrayIndex = 2
        Me.AddressModeCoutSB1.valrevexDpMax = 0
        Me.AddressModeCoutSB1.valrevexDpMin = 0
        Me.AddressModeCoutSB1.valrevexDpName = "AddressModeCout"
        Me.AddressModeCoutSB1.valrevexGrpIndex = 3
        Me.AddressModeCoutSB1.Visible = False
        '
        'lblInterfaceTypeSB1
        '
        Me.lblInterfaceTypeSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeSB1.Location = New System.Drawing.Point(7, 16)
        Me.lblInterfaceTypeSB1.Name = "lblInterfaceTypeSB1"
        Me.lblInterfaceTypeSB1.Size = New System.Drawing.Size(121, 22)
        Me.lblInterfaceTypeSB1.TabIndex = 143
        Me.lblInterfaceTypeSB1.Text = "Interface"
        Me.lblInterfaceTypeSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeSB1.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeSB1.valrevexGrpIndex = 3
        '
        'lblAddressModeSB1
        '
        Me.lblAddressModeSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressModeSB1.Location = New System.Drawing.Point(7, 44)
        Me.lblAddressModeSB1.Name = "lblAddressModeSB1"
        Me.lblAddressModeSB1.Size = New System.Drawing.Size(121, 21)
        Me.lblAddressModeSB1.TabIndex = 137
        Me.lblAddressModeSB1.Text = "Address Mode"
        Me.lblAddressModeSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddressModeSB1.valrevexDpArrayIndex = 2
        Me.lblAddressModeSB1.valrevexDpName = "AddressMode"
        Me.lblAddressModeSB1.valrevexGrpIndex = 3
        '
        'grbEchoSB1
        '
        Me.grbEchoSB1.Controls.Add(Me.GroupEnabledSB1)
        Me.grbEchoSB1.Controls.Add(Me.EchoGroupSB1)
        Me.grbEchoSB1.Controls.Add(Me.lblEchoGroupSB1)
        Me.grbEchoSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEchoSB1.Location = New System.Drawing.Point(12, 66)
        Me.grbEchoSB1.Name = "grbEchoSB1"
        Me.grbEchoSB1.Size = New System.Drawing.Size(208, 72)
        Me.grbEchoSB1.TabIndex = 269
        Me.grbEchoSB1.TabStop = False
        Me.grbEchoSB1.Visible = False
        '
        'GroupEnabledSB1
        '
        Me.GroupEnabledSB1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupEnabledSB1.Checked = True
        Me.GroupEnabledSB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GroupEnabledSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEnabledSB1.ForeColor = System.Drawing.Color.Black
        Me.GroupEnabledSB1.Location = New System.Drawing.Point(8, 13)
        Me.GroupEnabledSB1.Name = "GroupEnabledSB1"
        Me.GroupEnabledSB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupEnabledSB1.Size = New System.Drawing.Size(144, 22)
        Me.GroupEnabledSB1.TabIndex = 230
        Me.GroupEnabledSB1.Text = " Subcribe to a Group"
        Me.GroupEnabledSB1.UseVisualStyleBackColor = False
        Me.GroupEnabledSB1.valrevexAllowCheckedWhenDisabled = False
        Me.GroupEnabledSB1.valrevexDisableBackColor = False
        Me.GroupEnabledSB1.valrevexDisableText = False
        Me.GroupEnabledSB1.valrevexDpArrayIndex = 2
        Me.GroupEnabledSB1.valrevexDpName = "GroupEnabled"
        Me.GroupEnabledSB1.valrevexGrpIndex = 3
        '
        'EchoGroupSB1
        '
        Me.EchoGroupSB1.BackColor = System.Drawing.SystemColors.Window
        Me.EchoGroupSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoGroupSB1.ForeColor = System.Drawing.Color.Black
        Me.EchoGroupSB1.Location = New System.Drawing.Point(124, 39)
        Me.EchoGroupSB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.EchoGroupSB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.EchoGroupSB1.Name = "EchoGroupSB1"
        Me.EchoGroupSB1.Size = New System.Drawing.Size(70, 21)
        Me.EchoGroupSB1.TabIndex = 229
        Me.EchoGroupSB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EchoGroupSB1.valrevexDpArrayIndex = 2
        Me.EchoGroupSB1.valrevexDpMax = 255
        Me.EchoGroupSB1.valrevexDpMin = 1
        Me.EchoGroupSB1.valrevexDpName = "EchoGroupNumber"
        Me.EchoGroupSB1.valrevexGrpIndex = 3
        '
        'lblEchoGroupSB1
        '
        Me.lblEchoGroupSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoGroupSB1.Location = New System.Drawing.Point(80, 39)
        Me.lblEchoGroupSB1.Name = "lblEchoGroupSB1"
        Me.lblEchoGroupSB1.Size = New System.Drawing.Size(40, 21)
        Me.lblEchoGroupSB1.TabIndex = 228
        Me.lblEchoGroupSB1.Text = "Group"
        Me.lblEchoGroupSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoGroupSB1.valrevexDpArrayIndex = 2
        Me.lblEchoGroupSB1.valrevexDpName = "EchoGroupNumber"
        Me.lblEchoGroupSB1.valrevexGrpIndex = 3
        '
        'grbDynamicSB1
        '
        Me.grbDynamicSB1.Controls.Add(Me.ESC1SB1)
        Me.grbDynamicSB1.Controls.Add(Me.ESC2SB1)
        Me.grbDynamicSB1.Controls.Add(Me.lblESC2SB1)
        Me.grbDynamicSB1.Controls.Add(Me.lblESC1SB1)
        Me.grbDynamicSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDynamicSB1.Location = New System.Drawing.Point(12, 66)
        Me.grbDynamicSB1.Name = "grbDynamicSB1"
        Me.grbDynamicSB1.Size = New System.Drawing.Size(208, 64)
        Me.grbDynamicSB1.TabIndex = 270
        Me.grbDynamicSB1.TabStop = False
        Me.grbDynamicSB1.Visible = False
        '
        'ESC1SB1
        '
        Me.ESC1SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ESC1SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC1SB1.ForeColor = System.Drawing.Color.Black
        Me.ESC1SB1.Hexadecimal = True
        Me.ESC1SB1.Location = New System.Drawing.Point(124, 12)
        Me.ESC1SB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC1SB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC1SB1.Name = "ESC1SB1"
        Me.ESC1SB1.Size = New System.Drawing.Size(70, 21)
        Me.ESC1SB1.TabIndex = 233
        Me.ESC1SB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC1SB1.valrevexDpArrayIndex = 2
        Me.ESC1SB1.valrevexDpMax = 254
        Me.ESC1SB1.valrevexDpMin = 1
        Me.ESC1SB1.valrevexDpName = "ESC#1"
        Me.ESC1SB1.valrevexGrpIndex = 3
        '
        'ESC2SB1
        '
        Me.ESC2SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ESC2SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC2SB1.ForeColor = System.Drawing.Color.Black
        Me.ESC2SB1.Hexadecimal = True
        Me.ESC2SB1.Location = New System.Drawing.Point(124, 36)
        Me.ESC2SB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC2SB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC2SB1.Name = "ESC2SB1"
        Me.ESC2SB1.Size = New System.Drawing.Size(70, 21)
        Me.ESC2SB1.TabIndex = 234
        Me.ESC2SB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC2SB1.valrevexDpArrayIndex = 2
        Me.ESC2SB1.valrevexDpMax = 254
        Me.ESC2SB1.valrevexDpMin = 1
        Me.ESC2SB1.valrevexDpName = "ESC#2"
        Me.ESC2SB1.valrevexGrpIndex = 3
        '
        'lblESC2SB1
        '
        Me.lblESC2SB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC2SB1.Location = New System.Drawing.Point(8, 36)
        Me.lblESC2SB1.Name = "lblESC2SB1"
        Me.lblESC2SB1.Size = New System.Drawing.Size(112, 21)
        Me.lblESC2SB1.TabIndex = 230
        Me.lblESC2SB1.Text = "Byte  2"
        Me.lblESC2SB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC2SB1.valrevexDpArrayIndex = 2
        Me.lblESC2SB1.valrevexDpName = "ESC#2"
        Me.lblESC2SB1.valrevexGrpIndex = 3
        '
        'lblESC1SB1
        '
        Me.lblESC1SB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC1SB1.Location = New System.Drawing.Point(8, 12)
        Me.lblESC1SB1.Name = "lblESC1SB1"
        Me.lblESC1SB1.Size = New System.Drawing.Size(112, 21)
        Me.lblESC1SB1.TabIndex = 226
        Me.lblESC1SB1.Text = "Byte  1"
        Me.lblESC1SB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC1SB1.valrevexDpArrayIndex = 2
        Me.lblESC1SB1.valrevexDpName = "ESC#1"
        Me.lblESC1SB1.valrevexGrpIndex = 3
        '
        'grbBasicSetupSB2
        '
        Me.grbBasicSetupSB2.Controls.Add(Me.AssignedModeTypeSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.InterfaceTypeSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.AddressModeSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.AddressModeCinSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.AddressModeCoutSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.lblInterfaceTypeSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.lblAddressModeSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.grbEchoSB2)
        Me.grbBasicSetupSB2.Controls.Add(Me.grbDynamicSB2)
        Me.grbBasicSetupSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicSetupSB2.Location = New System.Drawing.Point(248, 4)
        Me.grbBasicSetupSB2.Name = "grbBasicSetupSB2"
        Me.grbBasicSetupSB2.Size = New System.Drawing.Size(232, 172)
        Me.grbBasicSetupSB2.TabIndex = 10
        Me.grbBasicSetupSB2.TabStop = False
        Me.grbBasicSetupSB2.Text = "SB #2"
        '
        'AssignedModeTypeSB2
        '
        Me.AssignedModeTypeSB2.Controls.Add(Me.pAssignedModeTypeSB2)
        Me.AssignedModeTypeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AssignedModeTypeSB2.Location = New System.Drawing.Point(6, 66)
        Me.AssignedModeTypeSB2.Name = "AssignedModeTypeSB2"
        Me.AssignedModeTypeSB2.Size = New System.Drawing.Size(219, 102)
        Me.AssignedModeTypeSB2.TabIndex = 65
        Me.AssignedModeTypeSB2.TabStop = False
        Me.AssignedModeTypeSB2.Visible = False
        '
        'pAssignedModeTypeSB2
        '
        Me.pAssignedModeTypeSB2.Controls.Add(Me.rbVnaSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.rbBroadcastSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.FarVnaNumSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.FarVportVnaSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.FarVnaMultSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.FarVportBrdcSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.lblFarVnaNumSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.lblFarVportVnaSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.lblFarVnaMultSB2)
        Me.pAssignedModeTypeSB2.Controls.Add(Me.lblFarVportBrdcSB2)
        Me.pAssignedModeTypeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pAssignedModeTypeSB2.Location = New System.Drawing.Point(2, 8)
        Me.pAssignedModeTypeSB2.Name = "pAssignedModeTypeSB2"
        Me.pAssignedModeTypeSB2.Size = New System.Drawing.Size(214, 90)
        Me.pAssignedModeTypeSB2.TabIndex = 272
        Me.pAssignedModeTypeSB2.valrevexDisableBackColor = True
        Me.pAssignedModeTypeSB2.valrevexDisableText = False
        Me.pAssignedModeTypeSB2.valrevexDpArrayIndex = 3
        Me.pAssignedModeTypeSB2.valrevexDpName = "AssignedModeType"
        Me.pAssignedModeTypeSB2.valrevexGrpIndex = 3
        Me.pAssignedModeTypeSB2.valrevexShowValueAsLabel = False
        Me.pAssignedModeTypeSB2.valrevexUseOwnStatusColor = False
        '
        'rbVnaSB2
        '
        Me.rbVnaSB2.CausesValidation = False
        Me.rbVnaSB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbVnaSB2.HiddenValue = Nothing
        Me.rbVnaSB2.Location = New System.Drawing.Point(2, 2)
        Me.rbVnaSB2.Name = "rbVnaSB2"
        Me.rbVnaSB2.SetColor = System.Drawing.Color.Empty
        Me.rbVnaSB2.SetNoCheck = False
        Me.rbVnaSB2.SetReadOnly = False
        Me.rbVnaSB2.Size = New System.Drawing.Size(88, 18)
        Me.rbVnaSB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rbVnaSB2.TabIndex = 0
        Me.rbVnaSB2.Text = "VNA"
        '
        'rbBroadcastSB2
        '
        Me.rbBroadcastSB2.CausesValidation = False
        Me.rbBroadcastSB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbBroadcastSB2.HiddenValue = Nothing
        Me.rbBroadcastSB2.Location = New System.Drawing.Point(2, 44)
        Me.rbBroadcastSB2.Name = "rbBroadcastSB2"
        Me.rbBroadcastSB2.SetColor = System.Drawing.Color.Empty
        Me.rbBroadcastSB2.SetNoCheck = False
        Me.rbBroadcastSB2.SetReadOnly = False
        Me.rbBroadcastSB2.Size = New System.Drawing.Size(162, 18)
        Me.rbBroadcastSB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rbBroadcastSB2.TabIndex = 1
        Me.rbBroadcastSB2.Text = "Broadcast/Multicast"
        '
        'FarVnaNumSB2
        '
        Me.FarVnaNumSB2.BackColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVnaNumSB2.ForeColor = System.Drawing.SystemColors.Control
        Me.FarVnaNumSB2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarVnaNumSB2.Location = New System.Drawing.Point(52, 20)
        Me.FarVnaNumSB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVnaNumSB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVnaNumSB2.Name = "FarVnaNumSB2"
        Me.FarVnaNumSB2.ReadOnly = True
        Me.FarVnaNumSB2.Size = New System.Drawing.Size(60, 21)
        Me.FarVnaNumSB2.TabIndex = 199
        Me.FarVnaNumSB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVnaNumSB2.valrevexDisableText = True
        Me.FarVnaNumSB2.valrevexDpArrayIndex = 3
        Me.FarVnaNumSB2.valrevexDpMax = 6143
        Me.FarVnaNumSB2.valrevexDpMin = 1
        Me.FarVnaNumSB2.valrevexDpName = "FarVna"
        Me.FarVnaNumSB2.valrevexGrpIndex = 3
        '
        'FarVportVnaSB2
        '
        Me.FarVportVnaSB2.BackColor = System.Drawing.SystemColors.Control
        Me.FarVportVnaSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    End Sub

End Class
