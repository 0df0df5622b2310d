Partial Public Class Eth1000
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eth1000))
        '
        'FwVersion5
        '
        Me.FwVersion5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion5.ForeColor = System.Drawing.Color.Black
        Me.FwVersion5.FormatToType = valrevexLabel.FormatType.None
        Me.FwVersion5.Location = New System.Drawing.Point(478, 16)
        Me.FwVersion5.Name = "FwVersion5"
        Me.FwVersion5.Size = New System.Drawing.Size(48, 21)
        Me.FwVersion5.TabIndex = 870
        Me.FwVersion5.Text = "-"
        Me.FwVersion5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion5.valrevexDisableBackColor = False
        Me.FwVersion5.valrevexDisableText = False
        Me.FwVersion5.valrevexDpName = "Firmware Version"
        Me.FwVersion5.valrevexGrpIndex = 1
        Me.FwVersion5.Visible = False
        '
        'OutRateLimit
        '
        Me.OutRateLimit.BackColor = System.Drawing.SystemColors.Window
        Me.OutRateLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OutRateLimit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutRateLimit.ForeColor = System.Drawing.Color.Black
        Me.OutRateLimit.FormatToType = valrevexComboBox.FormatType.None
        Me.OutRateLimit.ItemHeight = 13
        Me.OutRateLimit.Location = New System.Drawing.Point(116, 14)
        Me.OutRateLimit.MaxDropDownItems = 16
        Me.OutRateLimit.Name = "OutRateLimit"
        Me.OutRateLimit.Size = New System.Drawing.Size(116, 21)
        Me.OutRateLimit.TabIndex = 841
        Me.OutRateLimit.valrevexDisableText = False
        Me.OutRateLimit.valrevexDpAdditionalValue = "-"
        Me.OutRateLimit.valrevexDpMax = 15
        Me.OutRateLimit.valrevexDpMin = 1
        Me.OutRateLimit.valrevexDpName = "OutRateLimit"
        Me.OutRateLimit.valrevexGrpIndex = 3

        '
        'lblOutRateLimit
        '
        Me.lblOutRateLimit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutRateLimit.Location = New System.Drawing.Point(8, 16)
        Me.lblOutRateLimit.Name = "lblOutRateLimit"
        Me.lblOutRateLimit.Size = New System.Drawing.Size(108, 21)
        Me.lblOutRateLimit.TabIndex = 840
        Me.lblOutRateLimit.Text = "Output Rate Limit"
        Me.lblOutRateLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutRateLimit.valrevexDpName = "OutRateLimit"
        Me.lblOutRateLimit.valrevexGrpIndex = 3
        '
        'grbPortStatus
        '
        Me.grbPortStatus.Controls.Add(Me.lblPortStatus)
        Me.grbPortStatus.Controls.Add(Me.ValrevexGbePortStatus1)
        Me.grbPortStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortStatus.Location = New System.Drawing.Point(68, 1)
        Me.grbPortStatus.Name = "grbPortStatus"
        Me.grbPortStatus.Size = New System.Drawing.Size(204, 43)
        Me.grbPortStatus.TabIndex = 93
        Me.grbPortStatus.TabStop = False
        Me.grbPortStatus.Text = "Port Status"
        '
        'lblPortStatus
        '
        Me.lblPortStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortStatus.Location = New System.Drawing.Point(4, 16)
        Me.lblPortStatus.Name = "lblPortStatus"
        Me.lblPortStatus.Size = New System.Drawing.Size(54, 21)
        Me.lblPortStatus.TabIndex = 837
        Me.lblPortStatus.Text = "Status"
        Me.lblPortStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortStatus.valrevexDpName = "EtherportStatus"
        Me.lblPortStatus.valrevexGrpIndex = 4
        '
        'ValrevexGbePortStatus1
        '
        Me.ValrevexGbePortStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbePortStatus1.Location = New System.Drawing.Point(66, 14)
        Me.ValrevexGbePortStatus1.Name = "ValrevexGbePortStatus1"
        Me.ValrevexGbePortStatus1.PaddlboardMissing = False
        Me.ValrevexGbePortStatus1.Size = New System.Drawing.Size(132, 23)
        Me.ValrevexGbePortStatus1.TabIndex = 969
        Me.ValrevexGbePortStatus1.valrevexDisableText = False
        Me.ValrevexGbePortStatus1.valrevexGrpIndex = 4
        Me.ValrevexGbePortStatus1.valrevexSelectedPort = 0
        '
        'grbRateLimit
        '
        Me.grbRateLimit.Controls.Add(Me.ValrevexGbeInRateLimit1)
        Me.grbRateLimit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbRateLimit.Location = New System.Drawing.Point(68, 120)
        Me.grbRateLimit.Name = "grbRateLimit"
        Me.grbRateLimit.Size = New System.Drawing.Size(536, 168)
        Me.grbRateLimit.TabIndex = 91
        Me.grbRateLimit.TabStop = False
        Me.grbRateLimit.Text = "Input Rate Limit"
        '
        'ValrevexGbeInRateLimit1
        '
        Me.ValrevexGbeInRateLimit1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeInRateLimit1.Location = New System.Drawing.Point(2, 12)
        Me.ValrevexGbeInRateLimit1.Name = "ValrevexGbeInRateLimit1"
        Me.ValrevexGbeInRateLimit1.Port = 0
        Me.ValrevexGbeInRateLimit1.Size = New System.Drawing.Size(524, 150)
        Me.ValrevexGbeInRateLimit1.TabIndex = 840
        Me.ValrevexGbeInRateLimit1.valrevexDisableText = False
        Me.ValrevexGbeInRateLimit1.valrevexGrpIndex = 3
        Me.ValrevexGbeInRateLimit1.FirmwareVersion = 0
        '
        'grbPriorityAlg
        '
        Me.grbPriorityAlg.Controls.Add(Me.ValrevexGbeEType1)
        Me.grbPriorityAlg.Controls.Add(Me.ValrevexGbePriority1)
        Me.grbPriorityAlg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPriorityAlg.Location = New System.Drawing.Point(68, 48)
        Me.grbPriorityAlg.Name = "grbPriorityAlg"
        Me.grbPriorityAlg.Size = New System.Drawing.Size(536, 64)
        Me.grbPriorityAlg.TabIndex = 90
        Me.grbPriorityAlg.TabStop = False
        Me.grbPriorityAlg.Text = "Priority"
        '
        'ValrevexGbeEType1
        '
        Me.ValrevexGbeEType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeEType1.Location = New System.Drawing.Point(188, 37)
        Me.ValrevexGbeEType1.Name = "ValrevexGbeEType1"
        Me.ValrevexGbeEType1.Size = New System.Drawing.Size(315, 21)
        Me.ValrevexGbeEType1.TabIndex = 858
        Me.ValrevexGbeEType1.valrevexGrpIndex = 3
        '
        'ValrevexGbePriority1
        '
        Me.ValrevexGbePriority1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbePriority1.FirmwareVersion = 0
        Me.ValrevexGbePriority1.Location = New System.Drawing.Point(4, 16)
        Me.ValrevexGbePriority1.Name = "ValrevexGbePriority1"
        Me.ValrevexGbePriority1.Size = New System.Drawing.Size(450, 46)
        Me.ValrevexGbePriority1.TabIndex = 859
        Me.ValrevexGbePriority1.valrevexDisableText = False
        Me.ValrevexGbePriority1.valrevexGrpIndex = 3
        '
        'grbPortConfig
        '
        Me.grbPortConfig.Controls.Add(Me.ValrevexEt100EthPortLine1)
        Me.grbPortConfig.Controls.Add(Me.MdiSelected)
        Me.grbPortConfig.Controls.Add(Me.lblInUse)
        Me.grbPortConfig.Controls.Add(Me.RateSelected)
        Me.grbPortConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortConfig.Location = New System.Drawing.Point(68, 339)
        Me.grbPortConfig.Name = "grbPortConfig"
        Me.grbPortConfig.Size = New System.Drawing.Size(282, 74)
        Me.grbPortConfig.TabIndex = 87
        Me.grbPortConfig.TabStop = False
        Me.grbPortConfig.Text = "Cu Port"
        Me.grbPortConfig.Visible = False
        '
        'ValrevexEt100EthPortLine1
        '
        Me.ValrevexEt100EthPortLine1.Location = New System.Drawing.Point(2, 11)
        Me.ValrevexEt100EthPortLine1.Name = "ValrevexEt100EthPortLine1"
        Me.ValrevexEt100EthPortLine1.Size = New System.Drawing.Size(146, 58)
        Me.ValrevexEt100EthPortLine1.TabIndex = 838
        Me.ValrevexEt100EthPortLine1.UnitType = "ET1000"
        Me.ValrevexEt100EthPortLine1.valrevexDisableText = False
        Me.ValrevexEt100EthPortLine1.vcidpArrayIndex = CType(0, Short)
        Me.ValrevexEt100EthPortLine1.valrevexDpName = "PortRate"
        Me.ValrevexEt100EthPortLine1.valrevexGrpIndex = 3
        Me.ValrevexEt100EthPortLine1.valrevexMdiModeName = "MdiMode"
        Me.ValrevexEt100EthPortLine1.valrevexShowMdi = True
        '
        'MdiSelected
        '
        Me.MdiSelected.BackColor = System.Drawing.SystemColors.Control
        Me.MdiSelected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MdiSelected.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MdiSelected.ForeColor = System.Drawing.Color.Black
        Me.MdiSelected.FormatToType = valrevexLabel.FormatType.None
        Me.MdiSelected.Location = New System.Drawing.Point(150, 49)
        Me.MdiSelected.Name = "MdiSelected"
        Me.MdiSelected.Size = New System.Drawing.Size(72, 20)
        Me.MdiSelected.TabIndex = 837
        Me.MdiSelected.Text = "-"
        Me.MdiSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MdiSelected.valrevexDisableBackColor = False
        Me.MdiSelected.valrevexDisableText = False
        Me.MdiSelected.valrevexDpName = "MdiModeNow"
        Me.MdiSelected.valrevexGrpIndex = 4
        '
        'lblInUse
        '
        Me.lblInUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInUse.Location = New System.Drawing.Point(149, 11)
        Me.lblInUse.Name = "lblInUse"
        Me.lblInUse.Size = New System.Drawing.Size(72, 16)
        Me.lblInUse.TabIndex = 835
        Me.lblInUse.Text = "In Use"
        Me.lblInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RateSelected
        '
        Me.RateSelected.BackColor = System.Drawing.SystemColors.Control
        Me.RateSelected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RateSelected.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateSelected.ForeColor = System.Drawing.Color.Black
        Me.RateSelected.FormatToType = valrevexLabel.FormatType.None
        Me.RateSelected.Location = New System.Drawing.Point(150, 28)
        Me.RateSelected.Name = "RateSelected"
        Me.RateSelected.Size = New System.Drawing.Size(72, 20)
        Me.RateSelected.TabIndex = 830
        Me.RateSelected.Text = "-"
        Me.RateSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RateSelected.valrevexDisableBackColor = False
        Me.RateSelected.valrevexDisableText = False
        Me.RateSelected.valrevexDpName = "CurrentRate"
        Me.RateSelected.valrevexGrpIndex = 4
        '
        'grbPortSel1
        '
        Me.grbPortSel1.Controls.Add(Me.PortSelect2)
        Me.grbPortSel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSel1.Location = New System.Drawing.Point(6, 1)
        Me.grbPortSel1.Name = "grbPortSel1"
        Me.grbPortSel1.Size = New System.Drawing.Size(54, 192)
        Me.grbPortSel1.TabIndex = 86
        Me.grbPortSel1.TabStop = False
        Me.grbPortSel1.Text = "Port"
        '
        'PortSelect2
        '
        Me.PortSelect2.Location = New System.Drawing.Point(7, 11)
        Me.PortSelect2.Name = "PortSelect2"
        Me.PortSelect2.SelectedPort = -1
        Me.PortSelect2.SelectLoading = True
        Me.PortSelect2.SelectType = "Details"
        Me.PortSelect2.Size = New System.Drawing.Size(38, 170)
        Me.PortSelect2.TabIndex = 2
        Me.PortSelect2.valrevexGrpIndex = 4
        '
        'grbSfpStatus
        '
        Me.grbSfpStatus.Controls.Add(Me.ValrevexSfpStatus1)
        Me.grbSfpStatus.Controls.Add(Me.ValrevexGbeSfpStatus1)
        Me.grbSfpStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSfpStatus.Location = New System.Drawing.Point(68, 339)
        Me.grbSfpStatus.Name = "grbSfpStatus"
        Me.grbSfpStatus.Size = New System.Drawing.Size(288, 176)
        Me.grbSfpStatus.TabIndex = 88
        Me.grbSfpStatus.TabStop = False
        Me.grbSfpStatus.Text = "SFP Status"
        Me.grbSfpStatus.Visible = False
        '
        'ValrevexSfpStatus1
        '
        Me.ValrevexSfpStatus1.AlertEnabled = True
        Me.ValrevexSfpStatus1.Location = New System.Drawing.Point(5, 14)
        Me.ValrevexSfpStatus1.Name = "ValrevexSfpStatus1"
        Me.ValrevexSfpStatus1.PortEnabled = False
        Me.ValrevexSfpStatus1.SfpDead = False
        Me.ValrevexSfpStatus1.SfpMissing = False
        Me.ValrevexSfpStatus1.ShowDmi = False
        Me.ValrevexSfpStatus1.Size = New System.Drawing.Size(276, 157)
        Me.ValrevexSfpStatus1.TabIndex = 0
        Me.ValrevexSfpStatus1.valrevexDisableText = False
        Me.ValrevexSfpStatus1.valrevexGrpIndex = 44
        '
        'ValrevexGbeSfpStatus1
        '
        Me.ValrevexGbeSfpStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeSfpStatus1.Location = New System.Drawing.Point(6, 14)
        Me.ValrevexGbeSfpStatus1.Name = "ValrevexGbeSfpStatus1"
        Me.ValrevexGbeSfpStatus1.Size = New System.Drawing.Size(102, 157)
        Me.ValrevexGbeSfpStatus1.TabIndex = 1
        Me.ValrevexGbeSfpStatus1.valrevexGrpIndex = 4
        Me.ValrevexGbeSfpStatus1.Visible = False
        '
        'TabQvLans
        '
        Me.TabQvLans.Controls.Add(Me.grbPortSel2)
        Me.TabQvLans.Controls.Add(Me.lblVlanNote1)
        Me.TabQvLans.Controls.Add(Me.lblVlanNote)
        Me.TabQvLans.Controls.Add(Me.grbPortType)
        Me.TabQvLans.Controls.Add(Me.grbDefaultId)
        Me.TabQvLans.Controls.Add(Me.grbFiltering)
        Me.TabQvLans.Controls.Add(Me.grbQVLanStaticMembers)
        Me.TabQvLans.Controls.Add(Me.TabControlQinQ)
        Me.TabQvLans.Controls.Add(Me.grbPvlanMembers)
        Me.TabQvLans.Location = New System.Drawing.Point(4, 23)
        Me.TabQvLans.Name = "TabQvLans"
        Me.TabQvLans.Size = New System.Drawing.Size(680, 583)
        Me.TabQvLans.TabIndex = 18
        Me.TabQvLans.Text = "QVLANs"
        Me.TabQvLans.UseVisualStyleBackColor = True
        '
        'grbPortSel2
        '
        Me.grbPortSel2.Controls.Add(Me.PortSelect3)
        Me.grbPortSel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSel2.Location = New System.Drawing.Point(6, 3)
        Me.grbPortSel2.Name = "grbPortSel2"
        Me.grbPortSel2.Size = New System.Drawing.Size(52, 192)
        Me.grbPortSel2.TabIndex = 87
        Me.grbPortSel2.TabStop = False
        Me.grbPortSel2.Text = "Port"
        '
        'PortSelect3
        '
        Me.PortSelect3.Location = New System.Drawing.Point(4, 16)
        Me.PortSelect3.Name = "PortSelect3"
        Me.PortSelect3.SelectedPort = -1
        Me.PortSelect3.SelectLoading = True
        Me.PortSelect3.SelectType = "Qvlans"
        Me.PortSelect3.Size = New System.Drawing.Size(40, 170)
        Me.PortSelect3.TabIndex = 3
        Me.PortSelect3.valrevexGrpIndex = 4
        '
        'grbPvlanMembers
        '
        Me.grbPvlanMembers.Controls.Add(Me.Pvpanel)
        Me.grbPvlanMembers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPvlanMembers.Location = New System.Drawing.Point(70, 130)
        Me.grbPvlanMembers.Name = "grbPvlanMembers"
        Me.grbPvlanMembers.Size = New System.Drawing.Size(562, 370)
        Me.grbPvlanMembers.TabIndex = 95
        Me.grbPvlanMembers.TabStop = False
        Me.grbPvlanMembers.Text = "D-PVLAN Static Memberships"
        '
        'Pvpanel
        '
        Me.Pvpanel.Controls.Add(Me.PvlanMembers4)
        Me.Pvpanel.Controls.Add(Me.PvlanMembers3)
        Me.Pvpanel.Controls.Add(Me.PvlanMembers2)
        Me.Pvpanel.Controls.Add(Me.PvlanMembers1)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude1)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude3)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude4)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude5)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude6)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude7)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude8)
        Me.Pvpanel.Controls.Add(Me.PvlanInclude2)
        Me.Pvpanel.Location = New System.Drawing.Point(8, 16)
        Me.Pvpanel.Name = "Pvpanel"
        Me.Pvpanel.Size = New System.Drawing.Size(536, 347)
        Me.Pvpanel.TabIndex = 13
        '
        'PvlanMembers4
        '
        Me.PvlanMembers4.Arraybase = CType(45, Short)
        Me.PvlanMembers4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanMembers4.Location = New System.Drawing.Point(440, 2)
        Me.PvlanMembers4.Name = "PvlanMembers4"
        Me.PvlanMembers4.Size = New System.Drawing.Size(68, 338)
        Me.PvlanMembers4.TabIndex = 5
        Me.PvlanMembers4.valrevexGrpIndex = 15
        Me.PvlanMembers4.Version = 0
        '
        'PvlanMembers3
        '
        Me.PvlanMembers3.Arraybase = CType(30, Short)
        Me.PvlanMembers3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanMembers3.Location = New System.Drawing.Point(312, 2)
        Me.PvlanMembers3.Name = "PvlanMembers3"
        Me.PvlanMembers3.Size = New System.Drawing.Size(68, 338)
        Me.PvlanMembers3.TabIndex = 4
        Me.PvlanMembers3.valrevexGrpIndex = 15
        Me.PvlanMembers3.Version = 0
        '
        'PvlanMembers2
        '
        Me.PvlanMembers2.Arraybase = CType(15, Short)
        Me.PvlanMembers2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanMembers2.Location = New System.Drawing.Point(184, 2)
        Me.PvlanMembers2.Name = "PvlanMembers2"
        Me.PvlanMembers2.Size = New System.Drawing.Size(68, 338)
        Me.PvlanMembers2.TabIndex = 3
        Me.PvlanMembers2.valrevexGrpIndex = 15
        Me.PvlanMembers2.Version = 0
        '
        'PvlanMembers1
        '
        Me.PvlanMembers1.Arraybase = CType(0, Short)
        Me.PvlanMembers1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanMembers1.Location = New System.Drawing.Point(56, 2)
        Me.PvlanMembers1.Name = "PvlanMembers1"
        Me.PvlanMembers1.Size = New System.Drawing.Size(68, 338)
        Me.PvlanMembers1.TabIndex = 1
        Me.PvlanMembers1.valrevexGrpIndex = 15
        Me.PvlanMembers1.Version = 0
        '
        'PvlanInclude1
        '
        Me.PvlanInclude1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude1.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude1.Name = "PvlanInclude1"
        Me.PvlanInclude1.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude1.TabIndex = 6
        Me.PvlanInclude1.valrevexDpName = "P0_Trunk_Pvlans"
        Me.PvlanInclude1.valrevexGrpIndex = 24
        '
        'PvlanInclude3
        '
        Me.PvlanInclude3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude3.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude3.Name = "PvlanInclude3"
        Me.PvlanInclude3.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude3.TabIndex = 17
        Me.PvlanInclude3.valrevexDpName = "P2_Trunk_Pvlans"
        Me.PvlanInclude3.valrevexGrpIndex = 24
        '
        'PvlanInclude4
        '
        Me.PvlanInclude4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude4.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude4.Name = "PvlanInclude4"
        Me.PvlanInclude4.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude4.TabIndex = 16
        Me.PvlanInclude4.valrevexDpName = "P3_Trunk_Pvlans"
        Me.PvlanInclude4.valrevexGrpIndex = 24
        '
        'PvlanInclude5
        '
        Me.PvlanInclude5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude5.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude5.Name = "PvlanInclude5"
        Me.PvlanInclude5.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude5.TabIndex = 15
        Me.PvlanInclude5.valrevexDpName = "P4_Trunk_Pvlans"
        Me.PvlanInclude5.valrevexGrpIndex = 24
        '
        'PvlanInclude6
        '
        Me.PvlanInclude6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude6.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude6.Name = "PvlanInclude6"
        Me.PvlanInclude6.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude6.TabIndex = 14
        Me.PvlanInclude6.valrevexDpName = "P5_Trunk_Pvlans"
        Me.PvlanInclude6.valrevexGrpIndex = 24
        '
        'PvlanInclude7
        '
        Me.PvlanInclude7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude7.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude7.Name = "PvlanInclude7"
        Me.PvlanInclude7.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude7.TabIndex = 13
        Me.PvlanInclude7.valrevexDpName = "P6_Trunk_Pvlans"
        Me.PvlanInclude7.valrevexGrpIndex = 24
        '
        'PvlanInclude8
        '
        Me.PvlanInclude8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude8.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude8.Name = "PvlanInclude8"
        Me.PvlanInclude8.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude8.TabIndex = 12
        Me.PvlanInclude8.valrevexDpName = "P7_Trunk_Pvlans"
        Me.PvlanInclude8.valrevexGrpIndex = 24
        '
        'PvlanInclude2
        '
        Me.PvlanInclude2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvlanInclude2.Location = New System.Drawing.Point(8, 2)
        Me.PvlanInclude2.Name = "PvlanInclude2"
        Me.PvlanInclude2.Size = New System.Drawing.Size(520, 340)
        Me.PvlanInclude2.TabIndex = 19
        Me.PvlanInclude2.valrevexDpName = "P1_Trunk_Pvlans"
        Me.PvlanInclude2.valrevexGrpIndex = 24
        '
        'lblVlanNote1
        '
        Me.lblVlanNote1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlanNote1.Location = New System.Drawing.Point(6, 520)
        Me.lblVlanNote1.Name = "lblVlanNote1"
        Me.lblVlanNote1.Size = New System.Drawing.Size(650, 13)
        Me.lblVlanNote1.TabIndex = 99
        Me.lblVlanNote1.Text = "NOTE:  Each egressing frame (out of port) has an added 802.1Q tag with VID corres" & _
            "ponding to originating D-PVLAN ID."
        Me.lblVlanNote1.Visible = False
        '
        'lblVlanNote
        '
        Me.lblVlanNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlanNote.Location = New System.Drawing.Point(45, 540)
        Me.lblVlanNote.Name = "lblVlanNote"
        Me.lblVlanNote.Size = New System.Drawing.Size(634, 28)
        Me.lblVlanNote.TabIndex = 98
        Me.lblVlanNote.Text = resources.GetString("lblVlanNote.Text")
        Me.lblVlanNote.Visible = False
        '
        'grbPortType
        '
        Me.grbPortType.Controls.Add(Me.lblPvid)
        Me.grbPortType.Controls.Add(Me.PortType)
        Me.grbPortType.Controls.Add(Me.lblPortType)
        Me.grbPortType.Controls.Add(Me.DfltQvid1)
        Me.grbPortType.Controls.Add(Me.DfltQvid8)
        Me.grbPortType.Controls.Add(Me.lblDfltQvid)
        Me.grbPortType.Controls.Add(Me.DfltQvid7)
        Me.grbPortType.Controls.Add(Me.DfltQvid6)
        Me.grbPortType.Controls.Add(Me.DfltQvid5)
        Me.grbPortType.Controls.Add(Me.DfltQvid4)
        Me.grbPortType.Controls.Add(Me.Pvid)
        Me.grbPortType.Controls.Add(Me.pvidGroup)
        Me.grbPortType.Controls.Add(Me.DfltQvid3)
        Me.grbPortType.Controls.Add(Me.DfltQvid2)
        Me.grbPortType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortType.Location = New System.Drawing.Point(448, 3)
        Me.grbPortType.Name = "grbPortType"
        Me.grbPortType.Size = New System.Drawing.Size(184, 106)
        Me.grbPortType.TabIndex = 93
        Me.grbPortType.TabStop = False
        '
        'lblPvid
        '
        Me.lblPvid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvid.Location = New System.Drawing.Point(6, 47)
        Me.lblPvid.Name = "lblPvid"
        Me.lblPvid.Size = New System.Drawing.Size(100, 21)
        Me.lblPvid.TabIndex = 984
        Me.lblPvid.Text = "D-PVLAN ID"
        Me.lblPvid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPvid.valrevexDpName = "PVLanId"
        Me.lblPvid.valrevexGrpIndex = 3
        '
        'PortType
        '
        Me.PortType.BackColor = System.Drawing.SystemColors.Control
        Me.PortType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortType.ForeColor = System.Drawing.Color.Black
        Me.PortType.FormatToType = valrevexLabel.FormatType.None
        Me.PortType.Location = New System.Drawing.Point(112, 18)
        Me.PortType.Name = "PortType"
        Me.PortType.Size = New System.Drawing.Size(65, 21)
        Me.PortType.TabIndex = 979
        Me.PortType.Text = "-"
        Me.PortType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortType.valrevexDisableBackColor = False
        Me.PortType.valrevexDisableText = False
        Me.PortType.valrevexDpName = "Port_Mode"
        Me.PortType.valrevexGrpIndex = 3
        '
        'lblPortType
        '
        Me.lblPortType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortType.Location = New System.Drawing.Point(6, 18)
        Me.lblPortType.Name = "lblPortType"
        Me.lblPortType.Size = New System.Drawing.Size(100, 21)
        Me.lblPortType.TabIndex = 975
        Me.lblPortType.Text = "Port Type"
        Me.lblPortType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortType.valrevexDpName = "Port_Mode"
        Me.lblPortType.valrevexGrpIndex = 3
        '
        'DfltQvid1
        '
        Me.DfltQvid1.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid1.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid1.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid1.Name = "DfltQvid1"
        Me.DfltQvid1.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid1.TabIndex = 983
        Me.DfltQvid1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid1.valrevexDpMax = 4000
        Me.DfltQvid1.valrevexDpMin = 1
        Me.DfltQvid1.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid1.valrevexGrpIndex = 16
        Me.DfltQvid1.Visible = False
        '
        'DfltQvid8
        '
        Me.DfltQvid8.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid8.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid8.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid8.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid8.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid8.Name = "DfltQvid8"
        Me.DfltQvid8.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid8.TabIndex = 993
        Me.DfltQvid8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid8.valrevexDpMax = 4000
        Me.DfltQvid8.valrevexDpMin = 1
        Me.DfltQvid8.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid8.valrevexGrpIndex = 23
        Me.DfltQvid8.Visible = False
        '
        'lblDfltQvid
        '
        Me.lblDfltQvid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDfltQvid.Location = New System.Drawing.Point(6, 76)
        Me.lblDfltQvid.Name = "lblDfltQvid"
        Me.lblDfltQvid.Size = New System.Drawing.Size(108, 21)
        Me.lblDfltQvid.TabIndex = 982
        Me.lblDfltQvid.Text = "Default QVLAN ID"
        Me.lblDfltQvid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDfltQvid.valrevexDpName = "DefaultQVLan"
        Me.lblDfltQvid.valrevexGrpIndex = 16
        Me.lblDfltQvid.Visible = False
        '
        'DfltQvid7
        '
        Me.DfltQvid7.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid7.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid7.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid7.Name = "DfltQvid7"
        Me.DfltQvid7.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid7.TabIndex = 992
        Me.DfltQvid7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid7.valrevexDpMax = 4000
        Me.DfltQvid7.valrevexDpMin = 1
        Me.DfltQvid7.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid7.valrevexGrpIndex = 22
        Me.DfltQvid7.Visible = False
        '
        'DfltQvid6
        '
        Me.DfltQvid6.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid6.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid6.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid6.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid6.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid6.Name = "DfltQvid6"
        Me.DfltQvid6.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid6.TabIndex = 991
        Me.DfltQvid6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid6.valrevexDpMax = 4000
        Me.DfltQvid6.valrevexDpMin = 1
        Me.DfltQvid6.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid6.valrevexGrpIndex = 21
        Me.DfltQvid6.Visible = False
        '
        'DfltQvid5
        '
        Me.DfltQvid5.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid5.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid5.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid5.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid5.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid5.Name = "DfltQvid5"
        Me.DfltQvid5.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid5.TabIndex = 990
        Me.DfltQvid5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid5.valrevexDpMax = 4000
        Me.DfltQvid5.valrevexDpMin = 1
        Me.DfltQvid5.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid5.valrevexGrpIndex = 20
        Me.DfltQvid5.Visible = False
        '
        'DfltQvid4
        '
        Me.DfltQvid4.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid4.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid4.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid4.Name = "DfltQvid4"
        Me.DfltQvid4.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid4.TabIndex = 989
        Me.DfltQvid4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid4.valrevexDpMax = 4000
        Me.DfltQvid4.valrevexDpMin = 1
        Me.DfltQvid4.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid4.valrevexGrpIndex = 19
        Me.DfltQvid4.Visible = False
        '
        'Pvid
        '
        Me.Pvid.BackColor = System.Drawing.SystemColors.Control
        Me.Pvid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pvid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pvid.ForeColor = System.Drawing.Color.Black
        Me.Pvid.FormatToType = valrevexLabel.FormatType.None
        Me.Pvid.Location = New System.Drawing.Point(112, 47)
        Me.Pvid.Name = "Pvid"
        Me.Pvid.Size = New System.Drawing.Size(65, 21)
        Me.Pvid.TabIndex = 985
        Me.Pvid.Text = "-"
        Me.Pvid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pvid.valrevexDisableBackColor = False
        Me.Pvid.valrevexDisableText = False
        Me.Pvid.valrevexDpName = "PVLanId"
        Me.Pvid.valrevexGrpIndex = 3
        '
        'pvidGroup
        '
        Me.pvidGroup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pvidGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvidGroup.Location = New System.Drawing.Point(112, 47)
        Me.pvidGroup.Name = "pvidGroup"
        Me.pvidGroup.Size = New System.Drawing.Size(65, 21)
        Me.pvidGroup.TabIndex = 986
        Me.pvidGroup.Text = "Group"
        Me.pvidGroup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DfltQvid3
        '
        Me.DfltQvid3.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid3.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid3.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid3.Name = "DfltQvid3"
        Me.DfltQvid3.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid3.TabIndex = 988
        Me.DfltQvid3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid3.valrevexDpMax = 4000
        Me.DfltQvid3.valrevexDpMin = 1
        Me.DfltQvid3.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid3.valrevexGrpIndex = 18
        Me.DfltQvid3.Visible = False
        '
        'DfltQvid2
        '
        Me.DfltQvid2.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid2.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid2.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid2.Name = "DfltQvid2"
        Me.DfltQvid2.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid2.TabIndex = 987
        Me.DfltQvid2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid2.valrevexDpMax = 4000
        Me.DfltQvid2.valrevexDpMin = 1
        Me.DfltQvid2.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid2.valrevexGrpIndex = 17
        Me.DfltQvid2.Visible = False
        '
        'grbDefaultId
        '
        Me.grbDefaultId.Controls.Add(Me.lblPort)
        Me.grbDefaultId.Controls.Add(Me.lblDefaultQvId)
        Me.grbDefaultId.Controls.Add(Me.DefaultQvid9)
        Me.grbDefaultId.Controls.Add(Me.DefaultQvid)
        Me.grbDefaultId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDefaultId.Location = New System.Drawing.Point(448, 3)
        Me.grbDefaultId.Name = "grbDefaultId"
        Me.grbDefaultId.Size = New System.Drawing.Size(184, 106)
        Me.grbDefaultId.TabIndex = 91
        Me.grbDefaultId.TabStop = False
        '
        'lblPort
        '
        Me.lblPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(36, 21)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(108, 21)
        Me.lblPort.TabIndex = 981
        Me.lblPort.Text = "Port's"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPort.valrevexDpName = "DefaultQVLan"
        Me.lblPort.valrevexGrpIndex = 16
        '
        'lblDefaultQvId
        '
        Me.lblDefaultQvId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultQvId.Location = New System.Drawing.Point(38, 42)
        Me.lblDefaultQvId.Name = "lblDefaultQvId"
        Me.lblDefaultQvId.Size = New System.Drawing.Size(108, 21)
        Me.lblDefaultQvId.TabIndex = 975
        Me.lblDefaultQvId.Text = "Default QVLAN ID"
        Me.lblDefaultQvId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDefaultQvId.valrevexDpName = "DefaultQVLan"
        Me.lblDefaultQvId.valrevexGrpIndex = 16
        '
        'DefaultQvid9
        '
        Me.DefaultQvid9.BackColor = System.Drawing.SystemColors.Window
        Me.DefaultQvid9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultQvid9.ForeColor = System.Drawing.Color.Black
        Me.DefaultQvid9.Location = New System.Drawing.Point(38, 63)
        Me.DefaultQvid9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DefaultQvid9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DefaultQvid9.Name = "DefaultQvid9"
        Me.DefaultQvid9.Size = New System.Drawing.Size(108, 21)
        Me.DefaultQvid9.TabIndex = 980
        Me.DefaultQvid9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DefaultQvid9.valrevexDpMax = 4063
        Me.DefaultQvid9.valrevexDpMin = 1
        Me.DefaultQvid9.valrevexDpName = "DefaultQVLan"
        Me.DefaultQvid9.valrevexGrpIndex = 16
        '
        'DefaultQvid
        '
        Me.DefaultQvid.BackColor = System.Drawing.SystemColors.Control
        Me.DefaultQvid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefaultQvid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultQvid.ForeColor = System.Drawing.Color.Black
        Me.DefaultQvid.FormatToType = valrevexLabel.FormatType.None
    End Sub

End Class
