Imports System.ComponentModel
Imports Valrevex.Controls

Partial Class Vid4
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        '
        'GroupEnabledMB2
        '
        GroupEnabledMB2.valrevexAllowCheckedWhenDisabled = False
        GroupEnabledMB2.valrevexDisableBackColor = False
        GroupEnabledMB2.valrevexDisableText = False
        GroupEnabledMB2.valrevexDpArrayIndex = 1
        GroupEnabledMB2.valrevexDpName = "GroupEnabled"
        GroupEnabledMB2.valrevexGrpIndex = 3
        '
        'EchoGroupMB2
        '
        EchoGroupMB2.BackColor = System.Drawing.SystemColors.Window
        EchoGroupMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoGroupMB2.ForeColor = System.Drawing.Color.Black
        EchoGroupMB2.Location = New System.Drawing.Point(136, 39)
        EchoGroupMB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        EchoGroupMB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        EchoGroupMB2.Name = "EchoGroupMB2"
        EchoGroupMB2.Size = New System.Drawing.Size(70, 21)
        EchoGroupMB2.TabIndex = 229
        EchoGroupMB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        EchoGroupMB2.valrevexDpArrayIndex = 1
        EchoGroupMB2.valrevexDpMax = 255
        EchoGroupMB2.valrevexDpMin = 1
        EchoGroupMB2.valrevexDpName = "EchoGroupNumber"
        EchoGroupMB2.valrevexGrpIndex = 3
        '
        'lblEchoGroupMB2
        '
        lblEchoGroupMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEchoGroupMB2.Location = New System.Drawing.Point(88, 39)
        lblEchoGroupMB2.Name = "lblEchoGroupMB2"
        lblEchoGroupMB2.Size = New System.Drawing.Size(40, 21)
        lblEchoGroupMB2.TabIndex = 228
        lblEchoGroupMB2.Text = "Group"
        lblEchoGroupMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblEchoGroupMB2.valrevexDpArrayIndex = 1
        lblEchoGroupMB2.valrevexDpName = "EchoGroupNumber"
        lblEchoGroupMB2.valrevexGrpIndex = 3
        '
        'lblInterfaceTypeMB2
        '
        lblInterfaceTypeMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInterfaceTypeMB2.Location = New System.Drawing.Point(7, 16)
        lblInterfaceTypeMB2.Name = "lblInterfaceTypeMB2"
        lblInterfaceTypeMB2.Size = New System.Drawing.Size(121, 21)
        lblInterfaceTypeMB2.TabIndex = 204
        lblInterfaceTypeMB2.Text = "Interface"
        lblInterfaceTypeMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblInterfaceTypeMB2.valrevexDpName = "InterfaceType"
        lblInterfaceTypeMB2.valrevexGrpIndex = 3
        '
        'lblAddressModeMB2
        '
        lblAddressModeMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAddressModeMB2.Location = New System.Drawing.Point(7, 48)
        lblAddressModeMB2.Name = "lblAddressModeMB2"
        lblAddressModeMB2.Size = New System.Drawing.Size(121, 21)
        lblAddressModeMB2.TabIndex = 137
        lblAddressModeMB2.Text = "Address Mode"
        lblAddressModeMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblAddressModeMB2.valrevexDpArrayIndex = 1
        lblAddressModeMB2.valrevexDpName = "AddressMode"
        lblAddressModeMB2.valrevexGrpIndex = 3
        '
        'grbDynamicMB2
        '
        grbDynamicMB2.Controls.Add(ESC1MB2)
        grbDynamicMB2.Controls.Add(ESC2MB2)
        grbDynamicMB2.Controls.Add(lblESC2MB2)
        grbDynamicMB2.Controls.Add(lblESC1MB2)
        grbDynamicMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grbDynamicMB2.Location = New System.Drawing.Point(8, 88)
        grbDynamicMB2.Name = "grbDynamicMB2"
        grbDynamicMB2.Size = New System.Drawing.Size(214, 64)
        grbDynamicMB2.TabIndex = 142
        grbDynamicMB2.TabStop = False
        '
        'ESC1MB2
        '
        ESC1MB2.BackColor = System.Drawing.SystemColors.Window
        ESC1MB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ESC1MB2.ForeColor = System.Drawing.Color.Black
        ESC1MB2.Hexadecimal = True
        ESC1MB2.Location = New System.Drawing.Point(136, 12)
        ESC1MB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        ESC1MB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        ESC1MB2.Name = "ESC1MB2"
        ESC1MB2.Size = New System.Drawing.Size(70, 21)
        ESC1MB2.TabIndex = 233
        ESC1MB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ESC1MB2.valrevexDpArrayIndex = 1
        ESC1MB2.valrevexDpMax = 254
        ESC1MB2.valrevexDpMin = 1
        ESC1MB2.valrevexDpName = "ESC#1"
        ESC1MB2.valrevexGrpIndex = 3
        '
        'ESC2MB2
        '
        ESC2MB2.BackColor = System.Drawing.SystemColors.Window
        ESC2MB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ESC2MB2.ForeColor = System.Drawing.Color.Black
        ESC2MB2.Hexadecimal = True
        ESC2MB2.Location = New System.Drawing.Point(136, 36)
        ESC2MB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        ESC2MB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        ESC2MB2.Name = "ESC2MB2"
        ESC2MB2.Size = New System.Drawing.Size(70, 21)
        ESC2MB2.TabIndex = 234
        ESC2MB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ESC2MB2.valrevexDpArrayIndex = 1
        ESC2MB2.valrevexDpMax = 254
        ESC2MB2.valrevexDpMin = 1
        ESC2MB2.valrevexDpName = "ESC#2"
        ESC2MB2.valrevexGrpIndex = 3
        '
        'lblESC2MB2
        '
        lblESC2MB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblESC2MB2.Location = New System.Drawing.Point(8, 36)
        lblESC2MB2.Name = "lblESC2MB2"
        lblESC2MB2.Size = New System.Drawing.Size(112, 21)
        lblESC2MB2.TabIndex = 230
        lblESC2MB2.Text = "Byte  2"
        lblESC2MB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblESC2MB2.valrevexDpArrayIndex = 1
        lblESC2MB2.valrevexDpName = "ESC#2"
        lblESC2MB2.valrevexGrpIndex = 3
        '
        'lblESC1MB2
        '
        lblESC1MB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblESC1MB2.Location = New System.Drawing.Point(8, 12)
        lblESC1MB2.Name = "lblESC1MB2"
        lblESC1MB2.Size = New System.Drawing.Size(112, 21)
        lblESC1MB2.TabIndex = 226
        lblESC1MB2.Text = "Byte  1"
        lblESC1MB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblESC1MB2.valrevexDpArrayIndex = 1
        lblESC1MB2.valrevexDpName = "ESC#1"
        lblESC1MB2.valrevexGrpIndex = 3
        '
        'tpDataPortsMB
        '
        tpDataPortsMB.Controls.Add(grbDataPortsMB)
        tpDataPortsMB.Location = New System.Drawing.Point(4, 4)
        tpDataPortsMB.Name = "tpDataPortsMB"
        tpDataPortsMB.Size = New System.Drawing.Size(488, 352)
        tpDataPortsMB.TabIndex = 0
        tpDataPortsMB.Text = "Data Ports"
        tpDataPortsMB.Visible = False
        '
        'grbDataPortsMB
        '
        grbDataPortsMB.Controls.Add(Label16)
        grbDataPortsMB.Controls.Add(ClrCvCountMB)
        grbDataPortsMB.Controls.Add(InterfaceTypeMB1Data)
        grbDataPortsMB.Controls.Add(InterfaceTypeMB2Data)
        grbDataPortsMB.Controls.Add(BitRateMB1)
        grbDataPortsMB.Controls.Add(BitRateMB2)
        grbDataPortsMB.Controls.Add(ParityMB1)
        grbDataPortsMB.Controls.Add(ParityMB2)
        grbDataPortsMB.Controls.Add(ParityStopBitsMB1)
        grbDataPortsMB.Controls.Add(ParityStopBitsMB2)
        grbDataPortsMB.Controls.Add(ParityErrorCountMB1)
        grbDataPortsMB.Controls.Add(ParityErrorCountMB2)
        grbDataPortsMB.Controls.Add(TimeoutMB1)
        grbDataPortsMB.Controls.Add(TimeoutMB2)
        grbDataPortsMB.Controls.Add(XmtTestMB1)
        grbDataPortsMB.Controls.Add(XmtTestMB2)
        grbDataPortsMB.Controls.Add(HeadersEnabledMB1)
        grbDataPortsMB.Controls.Add(HeadersEnabledMB2)
        grbDataPortsMB.Controls.Add(EchoVnaMB1)
        grbDataPortsMB.Controls.Add(EchoVportMB1)
        grbDataPortsMB.Controls.Add(EchoVnaMB2)
        grbDataPortsMB.Controls.Add(EchoVportMB2)
        grbDataPortsMB.Controls.Add(AgeMB1)
        grbDataPortsMB.Controls.Add(PeriodMB1)
        grbDataPortsMB.Controls.Add(AgeMB2)
        grbDataPortsMB.Controls.Add(PeriodMB2)
        grbDataPortsMB.Controls.Add(Label22)
        grbDataPortsMB.Controls.Add(Label12)
        grbDataPortsMB.Controls.Add(Label11)
        grbDataPortsMB.Controls.Add(lblPeriodMB)
        grbDataPortsMB.Controls.Add(lblAgeMB)
        grbDataPortsMB.Controls.Add(lblEchoVnaMB)
        grbDataPortsMB.Controls.Add(lblDataPortsMB2)
        grbDataPortsMB.Controls.Add(lblHeadersEnabledMB)
        grbDataPortsMB.Controls.Add(lblXmtTestMB)
        grbDataPortsMB.Controls.Add(lblTimeoutMB)
        grbDataPortsMB.Controls.Add(lblParityErrorCountMB)
        grbDataPortsMB.Controls.Add(lblBitRateMB)
        grbDataPortsMB.Controls.Add(lblInterfaceTypeMB)
        grbDataPortsMB.Controls.Add(lblDataPortsMB1)
        grbDataPortsMB.Controls.Add(lblParityStopBitsMB)
        grbDataPortsMB.Controls.Add(lblParityMB)
        grbDataPortsMB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbDataPortsMB.Location = New System.Drawing.Point(38, 4)
        grbDataPortsMB.Name = "grbDataPortsMB"
        grbDataPortsMB.Size = New System.Drawing.Size(384, 332)
        grbDataPortsMB.TabIndex = 24
        grbDataPortsMB.TabStop = False
        '
        'Label16
        '
        Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Label16.Location = New System.Drawing.Point(1, 295)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(382, 2)
        Label16.TabIndex = 269
        '
        'ClrCvCountMB
        '
        ClrCvCountMB.Appearance = System.Windows.Forms.Appearance.Button
        ClrCvCountMB.BackColor = System.Drawing.SystemColors.Control
        ClrCvCountMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClrCvCountMB.ForeColor = System.Drawing.Color.Black
        ClrCvCountMB.Location = New System.Drawing.Point(280, 304)
        ClrCvCountMB.Name = "ClrCvCountMB"
        ClrCvCountMB.RightToLeft = System.Windows.Forms.RightToLeft.No
        ClrCvCountMB.Size = New System.Drawing.Size(96, 20)
        ClrCvCountMB.TabIndex = 268
        ClrCvCountMB.Text = "Clear Counts"
        ClrCvCountMB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ClrCvCountMB.UseVisualStyleBackColor = False
        ClrCvCountMB.valrevexAllowCheckedWhenDisabled = False
        ClrCvCountMB.valrevexDisableBackColor = False
        ClrCvCountMB.valrevexDisableText = False
        ClrCvCountMB.valrevexDpName = "ClrCvCount"
        ClrCvCountMB.valrevexGrpIndex = 1
        '
        'InterfaceTypeMB1Data
        '
        InterfaceTypeMB1Data.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        InterfaceTypeMB1Data.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InterfaceTypeMB1Data.Location = New System.Drawing.Point(128, 27)
        InterfaceTypeMB1Data.Name = "InterfaceTypeMB1Data"
        InterfaceTypeMB1Data.Size = New System.Drawing.Size(120, 21)
        InterfaceTypeMB1Data.TabIndex = 203
        InterfaceTypeMB1Data.Text = "RS-232"
        InterfaceTypeMB1Data.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InterfaceTypeMB1Data.valrevexDpName = "InterfaceType"
        InterfaceTypeMB1Data.valrevexGrpIndex = 4
        '
        'InterfaceTypeMB2Data
        '
        InterfaceTypeMB2Data.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        InterfaceTypeMB2Data.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InterfaceTypeMB2Data.Location = New System.Drawing.Point(256, 27)
        InterfaceTypeMB2Data.Name = "InterfaceTypeMB2Data"
        InterfaceTypeMB2Data.Size = New System.Drawing.Size(120, 21)
        InterfaceTypeMB2Data.TabIndex = 204
        InterfaceTypeMB2Data.Text = "RS-232"
        InterfaceTypeMB2Data.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InterfaceTypeMB2Data.valrevexDpName = "InterfaceType"
        InterfaceTypeMB2Data.valrevexGrpIndex = 4
        '
        'BitRateMB1
        '
        BitRateMB1.BackColor = System.Drawing.SystemColors.Window
        BitRateMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        BitRateMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BitRateMB1.ForeColor = System.Drawing.Color.Black
        BitRateMB1.FormatToType = valrevexComboBox.FormatType.None
        BitRateMB1.ItemHeight = 13
        BitRateMB1.Location = New System.Drawing.Point(128, 62)
        BitRateMB1.MaxDropDownItems = 15
        BitRateMB1.Name = "BitRateMB1"
        BitRateMB1.Size = New System.Drawing.Size(120, 21)
        BitRateMB1.TabIndex = 149
        BitRateMB1.ValuesToDiscard = Nothing
        BitRateMB1.ValuesToKeep = Nothing
        BitRateMB1.valrevexDisableText = False
        BitRateMB1.valrevexDpAdditionalValue = Nothing
        BitRateMB1.valrevexDpMax = 0
        BitRateMB1.valrevexDpMin = 0
        BitRateMB1.valrevexDpName = "BitRate"
        BitRateMB1.valrevexGrpIndex = 4
        '
        'BitRateMB2
        '
        BitRateMB2.BackColor = System.Drawing.SystemColors.Window
        BitRateMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        BitRateMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BitRateMB2.ForeColor = System.Drawing.Color.Black
        BitRateMB2.FormatToType = valrevexComboBox.FormatType.None
        BitRateMB2.ItemHeight = 13
        BitRateMB2.Location = New System.Drawing.Point(256, 62)
        BitRateMB2.MaxDropDownItems = 15
        BitRateMB2.Name = "BitRateMB2"
        BitRateMB2.Size = New System.Drawing.Size(120, 21)
        BitRateMB2.TabIndex = 150
        BitRateMB2.ValuesToDiscard = Nothing
        BitRateMB2.ValuesToKeep = Nothing
        BitRateMB2.valrevexDisableText = False
        BitRateMB2.valrevexDpAdditionalValue = Nothing
        BitRateMB2.valrevexDpArrayIndex = 1
        BitRateMB2.valrevexDpMax = 0
        BitRateMB2.valrevexDpMin = 0
        BitRateMB2.valrevexDpName = "BitRate"
        BitRateMB2.valrevexGrpIndex = 4
        '
        'ParityMB1
        '
        ParityMB1.BackColor = System.Drawing.SystemColors.Window
        ParityMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ParityMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ParityMB1.ForeColor = System.Drawing.Color.Black
        ParityMB1.FormatToType = valrevexComboBox.FormatType.None
        ParityMB1.ItemHeight = 13
        ParityMB1.Location = New System.Drawing.Point(128, 84)
        ParityMB1.MaxDropDownItems = 15
        ParityMB1.Name = "ParityMB1"
        ParityMB1.Size = New System.Drawing.Size(70, 21)
        ParityMB1.TabIndex = 151
        ParityMB1.ValuesToDiscard = Nothing
        ParityMB1.ValuesToKeep = Nothing
        ParityMB1.valrevexDisableText = False
        ParityMB1.valrevexDpAdditionalValue = Nothing
        ParityMB1.valrevexDpMax = 0
        ParityMB1.valrevexDpMin = 0
        ParityMB1.valrevexDpName = "Parity"
        ParityMB1.valrevexGrpIndex = 4
        '
        'ParityMB2
        '
        ParityMB2.BackColor = System.Drawing.SystemColors.Window
        ParityMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ParityMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ParityMB2.ForeColor = System.Drawing.Color.Black
        ParityMB2.FormatToType = valrevexComboBox.FormatType.None
        ParityMB2.ItemHeight = 13
        ParityMB2.Location = New System.Drawing.Point(256, 84)
        ParityMB2.MaxDropDownItems = 15
        ParityMB2.Name = "ParityMB2"
        ParityMB2.Size = New System.Drawing.Size(70, 21)
        ParityMB2.TabIndex = 152
        ParityMB2.ValuesToDiscard = Nothing
        ParityMB2.ValuesToKeep = Nothing
        ParityMB2.valrevexDisableText = False
        ParityMB2.valrevexDpAdditionalValue = Nothing
        ParityMB2.valrevexDpArrayIndex = 1
        ParityMB2.valrevexDpMax = 0
        ParityMB2.valrevexDpMin = 0
        ParityMB2.valrevexDpName = "Parity"
        ParityMB2.valrevexGrpIndex = 4
        '
        'ParityStopBitsMB1
        '
        ParityStopBitsMB1.BackColor = System.Drawing.SystemColors.Window
        ParityStopBitsMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ParityStopBitsMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ParityStopBitsMB1.ForeColor = System.Drawing.Color.Black
        ParityStopBitsMB1.FormatToType = valrevexComboBox.FormatType.None
        ParityStopBitsMB1.ItemHeight = 13
        ParityStopBitsMB1.Location = New System.Drawing.Point(198, 84)
        ParityStopBitsMB1.MaxDropDownItems = 15
        ParityStopBitsMB1.Name = "ParityStopBitsMB1"
        ParityStopBitsMB1.Size = New System.Drawing.Size(50, 21)
        ParityStopBitsMB1.TabIndex = 190
        ParityStopBitsMB1.ValuesToDiscard = Nothing
        ParityStopBitsMB1.ValuesToKeep = Nothing
        ParityStopBitsMB1.valrevexDisableText = False
        ParityStopBitsMB1.valrevexDpAdditionalValue = Nothing
        ParityStopBitsMB1.valrevexDpMax = 0
        ParityStopBitsMB1.valrevexDpMin = 0
        ParityStopBitsMB1.valrevexDpName = "ParityStopBits"
        ParityStopBitsMB1.valrevexGrpIndex = 4
        '
        'ParityStopBitsMB2
        '
        ParityStopBitsMB2.BackColor = System.Drawing.SystemColors.Window
        ParityStopBitsMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ParityStopBitsMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ParityStopBitsMB2.ForeColor = System.Drawing.Color.Black
        ParityStopBitsMB2.FormatToType = valrevexComboBox.FormatType.None
        ParityStopBitsMB2.ItemHeight = 13
        ParityStopBitsMB2.Location = New System.Drawing.Point(326, 84)
        ParityStopBitsMB2.MaxDropDownItems = 15
        ParityStopBitsMB2.Name = "ParityStopBitsMB2"
        ParityStopBitsMB2.Size = New System.Drawing.Size(50, 21)
        ParityStopBitsMB2.TabIndex = 191
        ParityStopBitsMB2.ValuesToDiscard = Nothing
        ParityStopBitsMB2.ValuesToKeep = Nothing
        ParityStopBitsMB2.valrevexDisableText = False
        ParityStopBitsMB2.valrevexDpAdditionalValue = Nothing
        ParityStopBitsMB2.valrevexDpArrayIndex = 1
        ParityStopBitsMB2.valrevexDpMax = 0
        ParityStopBitsMB2.valrevexDpMin = 0
        ParityStopBitsMB2.valrevexDpName = "ParityStopBits"
        ParityStopBitsMB2.valrevexGrpIndex = 4
        '
        'ParityErrorCountMB1
        '
        ParityErrorCountMB1.BackColor = System.Drawing.SystemColors.Control
        ParityErrorCountMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ParityErrorCountMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ParityErrorCountMB1.ForeColor = System.Drawing.Color.Black
        ParityErrorCountMB1.FormatToType = valrevexLabel.FormatType.None
        ParityErrorCountMB1.Location = New System.Drawing.Point(128, 106)
        ParityErrorCountMB1.Name = "ParityErrorCountMB1"
        ParityErrorCountMB1.Size = New System.Drawing.Size(120, 21)
        ParityErrorCountMB1.TabIndex = 77
        ParityErrorCountMB1.Text = "-"
        ParityErrorCountMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ParityErrorCountMB1.valrevexDisableBackColor = False
        ParityErrorCountMB1.valrevexDisableText = False
        ParityErrorCountMB1.valrevexDpName = "ParityErrorCount"
        ParityErrorCountMB1.valrevexGrpIndex = 4
        '
        'ParityErrorCountMB2
        '
        ParityErrorCountMB2.BackColor = System.Drawing.SystemColors.Control
        ParityErrorCountMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ParityErrorCountMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ParityErrorCountMB2.ForeColor = System.Drawing.Color.Black
        ParityErrorCountMB2.FormatToType = valrevexLabel.FormatType.None
        ParityErrorCountMB2.Location = New System.Drawing.Point(256, 106)
        ParityErrorCountMB2.Name = "ParityErrorCountMB2"
        ParityErrorCountMB2.Size = New System.Drawing.Size(120, 21)
        ParityErrorCountMB2.TabIndex = 92
        ParityErrorCountMB2.Text = "-"
        ParityErrorCountMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ParityErrorCountMB2.valrevexDisableBackColor = False
        ParityErrorCountMB2.valrevexDisableText = False
        ParityErrorCountMB2.valrevexDpArrayIndex = 1
        ParityErrorCountMB2.valrevexDpName = "ParityErrorCount"
        ParityErrorCountMB2.valrevexGrpIndex = 4
        '
        'TimeoutMB1
        '
        TimeoutMB1.BackColor = System.Drawing.SystemColors.Window
        TimeoutMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        TimeoutMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TimeoutMB1.ForeColor = System.Drawing.Color.Black
        TimeoutMB1.FormatToType = valrevexComboBox.FormatType.None
        TimeoutMB1.ItemHeight = 13
        TimeoutMB1.Location = New System.Drawing.Point(128, 143)
        TimeoutMB1.MaxDropDownItems = 15
        TimeoutMB1.Name = "TimeoutMB1"
        TimeoutMB1.Size = New System.Drawing.Size(120, 21)
        TimeoutMB1.TabIndex = 153
        TimeoutMB1.ValuesToDiscard = Nothing
        TimeoutMB1.ValuesToKeep = Nothing
        TimeoutMB1.valrevexDisableText = False
        TimeoutMB1.valrevexDpAdditionalValue = Nothing
        TimeoutMB1.valrevexDpMax = 0
        TimeoutMB1.valrevexDpMin = 0
        TimeoutMB1.valrevexDpName = "Timeout"
        TimeoutMB1.valrevexGrpIndex = 4
        '
        'TimeoutMB2
        '
        TimeoutMB2.BackColor = System.Drawing.SystemColors.Window
        TimeoutMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        TimeoutMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TimeoutMB2.ForeColor = System.Drawing.Color.Black
        TimeoutMB2.FormatToType = valrevexComboBox.FormatType.None
        TimeoutMB2.ItemHeight = 13
        TimeoutMB2.Location = New System.Drawing.Point(256, 143)
        TimeoutMB2.MaxDropDownItems = 15
        TimeoutMB2.Name = "TimeoutMB2"
        TimeoutMB2.Size = New System.Drawing.Size(120, 21)
        TimeoutMB2.TabIndex = 154
        TimeoutMB2.ValuesToDiscard = Nothing
        TimeoutMB2.ValuesToKeep = Nothing
        TimeoutMB2.valrevexDisableText = False
        TimeoutMB2.valrevexDpAdditionalValue = Nothing
        TimeoutMB2.valrevexDpArrayIndex = 1
        TimeoutMB2.valrevexDpMax = 0
        TimeoutMB2.valrevexDpMin = 0
        TimeoutMB2.valrevexDpName = "Timeout"
        TimeoutMB2.valrevexGrpIndex = 4
        '
        'XmtTestMB1
        '
        XmtTestMB1.BackColor = System.Drawing.SystemColors.Window
        XmtTestMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        XmtTestMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtTestMB1.ForeColor = System.Drawing.Color.Black
        XmtTestMB1.FormatToType = valrevexComboBox.FormatType.None
        XmtTestMB1.ItemHeight = 13
        XmtTestMB1.Location = New System.Drawing.Point(128, 177)
        XmtTestMB1.MaxDropDownItems = 15
        XmtTestMB1.Name = "XmtTestMB1"
        XmtTestMB1.Size = New System.Drawing.Size(120, 21)
        XmtTestMB1.TabIndex = 159
        XmtTestMB1.ValuesToDiscard = Nothing
        XmtTestMB1.ValuesToKeep = Nothing
        XmtTestMB1.valrevexDisableText = False
        XmtTestMB1.valrevexDpAdditionalValue = Nothing
        XmtTestMB1.valrevexDpMax = 0
        XmtTestMB1.valrevexDpMin = 0
        XmtTestMB1.valrevexDpName = "XmtTest"
        XmtTestMB1.valrevexGrpIndex = 4
        '
        'XmtTestMB2
        '
        XmtTestMB2.BackColor = System.Drawing.SystemColors.Window
        XmtTestMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        XmtTestMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XmtTestMB2.ForeColor = System.Drawing.Color.Black
        XmtTestMB2.FormatToType = valrevexComboBox.FormatType.None
        XmtTestMB2.ItemHeight = 13
        XmtTestMB2.Location = New System.Drawing.Point(256, 177)
        XmtTestMB2.MaxDropDownItems = 15
        XmtTestMB2.Name = "XmtTestMB2"
        XmtTestMB2.Size = New System.Drawing.Size(120, 21)
        XmtTestMB2.TabIndex = 160
        XmtTestMB2.ValuesToDiscard = Nothing
        XmtTestMB2.ValuesToKeep = Nothing
        XmtTestMB2.valrevexDisableText = False
        XmtTestMB2.valrevexDpAdditionalValue = Nothing
        XmtTestMB2.valrevexDpArrayIndex = 1
        XmtTestMB2.valrevexDpMax = 0
        XmtTestMB2.valrevexDpMin = 0
        XmtTestMB2.valrevexDpName = "XmtTest"
        XmtTestMB2.valrevexGrpIndex = 4
        '
        'HeadersEnabledMB1
        '
        HeadersEnabledMB1.BackColor = System.Drawing.SystemColors.Window
        HeadersEnabledMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HeadersEnabledMB1.ForeColor = System.Drawing.Color.Black
        HeadersEnabledMB1.Location = New System.Drawing.Point(182, 199)
        HeadersEnabledMB1.Name = "HeadersEnabledMB1"
        HeadersEnabledMB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        HeadersEnabledMB1.Size = New System.Drawing.Size(16, 21)
        HeadersEnabledMB1.TabIndex = 181
        HeadersEnabledMB1.UseVisualStyleBackColor = False
        HeadersEnabledMB1.valrevexAllowCheckedWhenDisabled = False
        HeadersEnabledMB1.valrevexDisableBackColor = False
        HeadersEnabledMB1.valrevexDisableText = False
        HeadersEnabledMB1.valrevexDpName = "HeadersEnabled"
        HeadersEnabledMB1.valrevexGrpIndex = 4
        '
        'HeadersEnabledMB2
        '
        HeadersEnabledMB2.BackColor = System.Drawing.SystemColors.Window
        HeadersEnabledMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HeadersEnabledMB2.ForeColor = System.Drawing.Color.Black
        HeadersEnabledMB2.Location = New System.Drawing.Point(310, 199)
        HeadersEnabledMB2.Name = "HeadersEnabledMB2"
        HeadersEnabledMB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        HeadersEnabledMB2.Size = New System.Drawing.Size(16, 21)
        HeadersEnabledMB2.TabIndex = 182
        HeadersEnabledMB2.UseVisualStyleBackColor = False
        HeadersEnabledMB2.valrevexAllowCheckedWhenDisabled = False
        HeadersEnabledMB2.valrevexDisableBackColor = False
        HeadersEnabledMB2.valrevexDisableText = False
        HeadersEnabledMB2.valrevexDpArrayIndex = 1
        HeadersEnabledMB2.valrevexDpName = "HeadersEnabled"
        HeadersEnabledMB2.valrevexGrpIndex = 4
        '
        'EchoVnaMB1
        '
        EchoVnaMB1.BackColor = System.Drawing.SystemColors.Control
        EchoVnaMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVnaMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVnaMB1.ForeColor = System.Drawing.Color.Black
        EchoVnaMB1.FormatToType = valrevexLabel.FormatType.None
        EchoVnaMB1.Location = New System.Drawing.Point(128, 221)
        EchoVnaMB1.Name = "EchoVnaMB1"
        EchoVnaMB1.Size = New System.Drawing.Size(60, 21)
        EchoVnaMB1.TabIndex = 143
        EchoVnaMB1.Text = "-"
        EchoVnaMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVnaMB1.valrevexDisableBackColor = False
        EchoVnaMB1.valrevexDisableText = False
        EchoVnaMB1.valrevexDpName = "EchoVna"
        EchoVnaMB1.valrevexGrpIndex = 4
        '
        'EchoVportMB1
        '
        EchoVportMB1.BackColor = System.Drawing.SystemColors.Control
        EchoVportMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVportMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVportMB1.ForeColor = System.Drawing.Color.Black
        EchoVportMB1.FormatToType = valrevexLabel.FormatType.None
        EchoVportMB1.Location = New System.Drawing.Point(188, 221)
        EchoVportMB1.Name = "EchoVportMB1"
        EchoVportMB1.Size = New System.Drawing.Size(60, 21)
        EchoVportMB1.TabIndex = 201
        EchoVportMB1.Text = "-"
        EchoVportMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVportMB1.valrevexDisableBackColor = False
        EchoVportMB1.valrevexDisableText = False
        EchoVportMB1.valrevexDpName = "EchoVport"
        EchoVportMB1.valrevexGrpIndex = 4
        '
        'EchoVnaMB2
        '
        EchoVnaMB2.BackColor = System.Drawing.SystemColors.Control
        EchoVnaMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVnaMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVnaMB2.ForeColor = System.Drawing.Color.Black
        EchoVnaMB2.FormatToType = valrevexLabel.FormatType.None
        EchoVnaMB2.Location = New System.Drawing.Point(256, 221)
        EchoVnaMB2.Name = "EchoVnaMB2"
        EchoVnaMB2.Size = New System.Drawing.Size(60, 21)
        EchoVnaMB2.TabIndex = 146
        EchoVnaMB2.Text = "-"
        EchoVnaMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVnaMB2.valrevexDisableBackColor = False
        EchoVnaMB2.valrevexDisableText = False
        EchoVnaMB2.valrevexDpArrayIndex = 1
        EchoVnaMB2.valrevexDpName = "EchoVna"
        EchoVnaMB2.valrevexGrpIndex = 4
        '
        'EchoVportMB2
        '
        EchoVportMB2.BackColor = System.Drawing.SystemColors.Control
        EchoVportMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EchoVportMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EchoVportMB2.ForeColor = System.Drawing.Color.Black
        EchoVportMB2.FormatToType = valrevexLabel.FormatType.None
        EchoVportMB2.Location = New System.Drawing.Point(316, 221)
        EchoVportMB2.Name = "EchoVportMB2"
        EchoVportMB2.Size = New System.Drawing.Size(60, 21)
        EchoVportMB2.TabIndex = 202
        EchoVportMB2.Text = "-"
        EchoVportMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        EchoVportMB2.valrevexDisableBackColor = False
        EchoVportMB2.valrevexDisableText = False
        EchoVportMB2.valrevexDpArrayIndex = 1
        EchoVportMB2.valrevexDpName = "EchoVport"
        EchoVportMB2.valrevexGrpIndex = 4
        '
        'AgeMB1
        '
        AgeMB1.BackColor = System.Drawing.SystemColors.Control
        AgeMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        AgeMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AgeMB1.ForeColor = System.Drawing.Color.Black
        AgeMB1.FormatToType = valrevexLabel.FormatType.None
        AgeMB1.Location = New System.Drawing.Point(128, 243)
        AgeMB1.Name = "AgeMB1"
        AgeMB1.Size = New System.Drawing.Size(120, 21)
        AgeMB1.TabIndex = 144
        AgeMB1.Text = "-"
        AgeMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AgeMB1.valrevexDisableBackColor = False
        AgeMB1.valrevexDisableText = False
        AgeMB1.valrevexDpName = "Age"
        AgeMB1.valrevexGrpIndex = 4
        '
        'PeriodMB1
        '
        PeriodMB1.BackColor = System.Drawing.SystemColors.Control
        PeriodMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PeriodMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PeriodMB1.ForeColor = System.Drawing.Color.Black
        PeriodMB1.FormatToType = valrevexLabel.FormatType.None
        PeriodMB1.Location = New System.Drawing.Point(128, 265)
        PeriodMB1.Name = "PeriodMB1"
        PeriodMB1.Size = New System.Drawing.Size(120, 21)
        PeriodMB1.TabIndex = 145
        PeriodMB1.Text = "-"
        PeriodMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PeriodMB1.valrevexDisableBackColor = False
        PeriodMB1.valrevexDisableText = False
        PeriodMB1.valrevexDpName = "Period"
        PeriodMB1.valrevexGrpIndex = 4
        '
        'AgeMB2
        '
        AgeMB2.BackColor = System.Drawing.SystemColors.Control
        AgeMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        AgeMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AgeMB2.ForeColor = System.Drawing.Color.Black
        AgeMB2.FormatToType = valrevexLabel.FormatType.None
        AgeMB2.Location = New System.Drawing.Point(256, 243)
        AgeMB2.Name = "AgeMB2"
        AgeMB2.Size = New System.Drawing.Size(120, 21)
        AgeMB2.TabIndex = 147
        AgeMB2.Text = "-"
        AgeMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AgeMB2.valrevexDisableBackColor = False
        AgeMB2.valrevexDisableText = False
        AgeMB2.valrevexDpArrayIndex = 1
        AgeMB2.valrevexDpName = "Age"
        AgeMB2.valrevexGrpIndex = 4
        '
        'PeriodMB2
        '
        PeriodMB2.BackColor = System.Drawing.SystemColors.Control
        PeriodMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PeriodMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PeriodMB2.ForeColor = System.Drawing.Color.Black
        PeriodMB2.FormatToType = valrevexLabel.FormatType.None
        PeriodMB2.Location = New System.Drawing.Point(256, 265)
        PeriodMB2.Name = "PeriodMB2"
        PeriodMB2.Size = New System.Drawing.Size(120, 21)
        PeriodMB2.TabIndex = 148
        PeriodMB2.Text = "-"
        PeriodMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        PeriodMB2.valrevexDisableBackColor = False
        PeriodMB2.valrevexDisableText = False
        PeriodMB2.valrevexDpArrayIndex = 1
        PeriodMB2.valrevexDpName = "Period"
        PeriodMB2.valrevexGrpIndex = 4
        '
        'Label22
        '
        Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Label22.Location = New System.Drawing.Point(1, 170)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(382, 2)
        Label22.TabIndex = 267
        '
        'Label12
        '
        Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Label12.Location = New System.Drawing.Point(1, 134)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(382, 2)
        Label12.TabIndex = 266
        '
        'Label11
        '
        Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Label11.Location = New System.Drawing.Point(1, 54)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(382, 2)
        Label11.TabIndex = 265
        '
        'lblPeriodMB
        '
        lblPeriodMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPeriodMB.Location = New System.Drawing.Point(24, 265)
        lblPeriodMB.Name = "lblPeriodMB"
        lblPeriodMB.Size = New System.Drawing.Size(105, 21)
        lblPeriodMB.TabIndex = 142
        lblPeriodMB.Text = "Period"
        lblPeriodMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblPeriodMB.valrevexDpName = "Period"
        lblPeriodMB.valrevexGrpIndex = 4
        '
        'lblAgeMB
        '
        lblAgeMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAgeMB.Location = New System.Drawing.Point(24, 243)
        lblAgeMB.Name = "lblAgeMB"
        lblAgeMB.Size = New System.Drawing.Size(105, 21)
        lblAgeMB.TabIndex = 141
        lblAgeMB.Text = "Age"
        lblAgeMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblAgeMB.valrevexDpName = "Age"
        lblAgeMB.valrevexGrpIndex = 4
        '
        'lblEchoVnaMB
        '
        lblEchoVnaMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblEchoVnaMB.Location = New System.Drawing.Point(7, 221)
        lblEchoVnaMB.Name = "lblEchoVnaMB"
        lblEchoVnaMB.Size = New System.Drawing.Size(121, 21)
        lblEchoVnaMB.TabIndex = 140
        lblEchoVnaMB.Text = "Last From"
        lblEchoVnaMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblEchoVnaMB.valrevexDpName = "EchoVnaHeader"
        lblEchoVnaMB.valrevexGrpIndex = 4
        '
        'lblDataPortsMB2
        '
        lblDataPortsMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDataPortsMB2.Location = New System.Drawing.Point(256, 10)
        lblDataPortsMB2.Name = "lblDataPortsMB2"
        lblDataPortsMB2.Size = New System.Drawing.Size(120, 16)
        lblDataPortsMB2.TabIndex = 40
        lblDataPortsMB2.Text = "MB #2"
        lblDataPortsMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
