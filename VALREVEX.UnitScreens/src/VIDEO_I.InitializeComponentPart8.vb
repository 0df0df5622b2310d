Option Strict Off
Option Explicit On

Imports ValrevexControls

Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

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
        Me.lblEchoGroupMB2.valrevexDpArrayIndex = 1
        Me.lblEchoGroupMB2.valrevexDpName = "EchoGroupNumber"
        Me.lblEchoGroupMB2.valrevexGrpIndex = 3
        '
        'lblInterfaceTypeMB2
        '
        Me.lblInterfaceTypeMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeMB2.Location = New System.Drawing.Point(7, 16)
        Me.lblInterfaceTypeMB2.Name = "lblInterfaceTypeMB2"
        Me.lblInterfaceTypeMB2.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeMB2.TabIndex = 204
        Me.lblInterfaceTypeMB2.Text = "Interface"
        Me.lblInterfaceTypeMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeMB2.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeMB2.valrevexGrpIndex = 3
        '
        'lblAddressModeMB2
        '
        Me.lblAddressModeMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressModeMB2.Location = New System.Drawing.Point(7, 48)
        Me.lblAddressModeMB2.Name = "lblAddressModeMB2"
        Me.lblAddressModeMB2.Size = New System.Drawing.Size(121, 21)
        Me.lblAddressModeMB2.TabIndex = 137
        Me.lblAddressModeMB2.Text = "Address Mode"
        Me.lblAddressModeMB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddressModeMB2.valrevexDpArrayIndex = 1
        Me.lblAddressModeMB2.valrevexDpName = "AddressMode"
        Me.lblAddressModeMB2.valrevexGrpIndex = 3
        '
        'grbDynamicMB2
        '
        Me.grbDynamicMB2.Controls.Add(Me.ESC1MB2)
        Me.grbDynamicMB2.Controls.Add(Me.ESC2MB2)
        Me.grbDynamicMB2.Controls.Add(Me.lblESC2MB2)
        Me.grbDynamicMB2.Controls.Add(Me.lblESC1MB2)
        Me.grbDynamicMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDynamicMB2.Location = New System.Drawing.Point(8, 88)
        Me.grbDynamicMB2.Name = "grbDynamicMB2"
        Me.grbDynamicMB2.Size = New System.Drawing.Size(214, 64)
        Me.grbDynamicMB2.TabIndex = 142
        Me.grbDynamicMB2.TabStop = False
        '
        'ESC1MB2
        '
        Me.ESC1MB2.BackColor = System.Drawing.SystemColors.Window
        Me.ESC1MB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC1MB2.ForeColor = System.Drawing.Color.Black
        Me.ESC1MB2.Hexadecimal = True
        Me.ESC1MB2.Location = New System.Drawing.Point(136, 12)
        Me.ESC1MB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC1MB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC1MB2.Name = "ESC1MB2"
        Me.ESC1MB2.Size = New System.Drawing.Size(70, 21)
        Me.ESC1MB2.TabIndex = 233
        Me.ESC1MB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC1MB2.valrevexDpArrayIndex = 1
        Me.ESC1MB2.valrevexDpMax = 254
        Me.ESC1MB2.valrevexDpMin = 1
        Me.ESC1MB2.valrevexDpName = "ESC#1"
        Me.ESC1MB2.valrevexGrpIndex = 3
        '
        'ESC2MB2
        '
        Me.ESC2MB2.BackColor = System.Drawing.SystemColors.Window
        Me.ESC2MB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC2MB2.ForeColor = System.Drawing.Color.Black
        Me.ESC2MB2.Hexadecimal = True
        Me.ESC2MB2.Location = New System.Drawing.Point(136, 36)
        Me.ESC2MB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC2MB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC2MB2.Name = "ESC2MB2"
        Me.ESC2MB2.Size = New System.Drawing.Size(70, 21)
        Me.ESC2MB2.TabIndex = 234
        Me.ESC2MB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC2MB2.valrevexDpArrayIndex = 1
        Me.ESC2MB2.valrevexDpMax = 254
        Me.ESC2MB2.valrevexDpMin = 1
        Me.ESC2MB2.valrevexDpName = "ESC#2"
        Me.ESC2MB2.valrevexGrpIndex = 3
        '
        'lblESC2MB2
        '
        Me.lblESC2MB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC2MB2.Location = New System.Drawing.Point(8, 36)
        Me.lblESC2MB2.Name = "lblESC2MB2"
        Me.lblESC2MB2.Size = New System.Drawing.Size(112, 21)
        Me.lblESC2MB2.TabIndex = 230
        Me.lblESC2MB2.Text = "Byte  2"
        Me.lblESC2MB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC2MB2.valrevexDpArrayIndex = 1
        Me.lblESC2MB2.valrevexDpName = "ESC#2"
        Me.lblESC2MB2.valrevexGrpIndex = 3
        '
        'lblESC1MB2
        '
        Me.lblESC1MB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblESC1MB2.Location = New System.Drawing.Point(8, 12)
        Me.lblESC1MB2.Name = "lblESC1MB2"
        Me.lblESC1MB2.Size = New System.Drawing.Size(112, 21)
        Me.lblESC1MB2.TabIndex = 226
        Me.lblESC1MB2.Text = "Byte  1"
        Me.lblESC1MB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblESC1MB2.valrevexDpArrayIndex = 1
        Me.lblESC1MB2.valrevexDpName = "ESC#1"
        Me.lblESC1MB2.valrevexGrpIndex = 3
        '
        'tpDataPortsMB
        '
        Me.tpDataPortsMB.Controls.Add(Me.grbDataPortsMB)
        Me.tpDataPortsMB.Location = New System.Drawing.Point(4, 4)
        Me.tpDataPortsMB.Name = "tpDataPortsMB"
        Me.tpDataPortsMB.Size = New System.Drawing.Size(488, 351)
        Me.tpDataPortsMB.TabIndex = 0
        Me.tpDataPortsMB.Text = "Data Ports"
        '
        'grbDataPortsMB
        '
        Me.grbDataPortsMB.Controls.Add(Me.Label16)
        Me.grbDataPortsMB.Controls.Add(Me.ClrCvCountMB)
        Me.grbDataPortsMB.Controls.Add(Me.InterfaceTypeMB1Data)
        Me.grbDataPortsMB.Controls.Add(Me.InterfaceTypeMB2Data)
        Me.grbDataPortsMB.Controls.Add(Me.BitRateMB1)
        Me.grbDataPortsMB.Controls.Add(Me.BitRateMB2)
        Me.grbDataPortsMB.Controls.Add(Me.ParityMB1)
        Me.grbDataPortsMB.Controls.Add(Me.ParityMB2)
        Me.grbDataPortsMB.Controls.Add(Me.ParityStopBitsMB1)
        Me.grbDataPortsMB.Controls.Add(Me.ParityStopBitsMB2)
        Me.grbDataPortsMB.Controls.Add(Me.ParityErrorCountMB1)
        Me.grbDataPortsMB.Controls.Add(Me.ParityErrorCountMB2)
        Me.grbDataPortsMB.Controls.Add(Me.TimeoutMB1)
        Me.grbDataPortsMB.Controls.Add(Me.TimeoutMB2)
        Me.grbDataPortsMB.Controls.Add(Me.XmtTestMB1)
        Me.grbDataPortsMB.Controls.Add(Me.XmtTestMB2)
        Me.grbDataPortsMB.Controls.Add(Me.HeadersEnabledMB1)
        Me.grbDataPortsMB.Controls.Add(Me.HeadersEnabledMB2)
        Me.grbDataPortsMB.Controls.Add(Me.EchoVnaMB1)
        Me.grbDataPortsMB.Controls.Add(Me.EchoVportMB1)
        Me.grbDataPortsMB.Controls.Add(Me.EchoVnaMB2)
        Me.grbDataPortsMB.Controls.Add(Me.EchoVportMB2)
        Me.grbDataPortsMB.Controls.Add(Me.AgeMB1)
        Me.grbDataPortsMB.Controls.Add(Me.PeriodMB1)
        Me.grbDataPortsMB.Controls.Add(Me.AgeMB2)
        Me.grbDataPortsMB.Controls.Add(Me.PeriodMB2)
        Me.grbDataPortsMB.Controls.Add(Me.Label22)
        Me.grbDataPortsMB.Controls.Add(Me.Label12)
        Me.grbDataPortsMB.Controls.Add(Me.Label11)
        Me.grbDataPortsMB.Controls.Add(Me.lblPeriodMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblAgeMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblEchoVnaMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblDataPortsMB2)
        Me.grbDataPortsMB.Controls.Add(Me.lblHeadersEnabledMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblXmtTestMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblTimeoutMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblParityErrorCountMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblBitRateMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblInterfaceTypeMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblDataPortsMB1)
        Me.grbDataPortsMB.Controls.Add(Me.lblParityStopBitsMB)
        Me.grbDataPortsMB.Controls.Add(Me.lblParityMB)
        Me.grbDataPortsMB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDataPortsMB.Location = New System.Drawing.Point(38, 4)
        Me.grbDataPortsMB.Name = "grbDataPortsMB"
        Me.grbDataPortsMB.Size = New System.Drawing.Size(384, 332)
        Me.grbDataPortsMB.TabIndex = 24
        Me.grbDataPortsMB.TabStop = False
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(1, 295)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(382, 2)
        Me.Label16.TabIndex = 269
        '
        'ClrCvCountMB
        '
        Me.ClrCvCountMB.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrCvCountMB.BackColor = System.Drawing.SystemColors.Control
        Me.ClrCvCountMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClrCvCountMB.ForeColor = System.Drawing.Color.Black
        Me.ClrCvCountMB.Location = New System.Drawing.Point(280, 304)
        Me.ClrCvCountMB.Name = "ClrCvCountMB"
        Me.ClrCvCountMB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrCvCountMB.Size = New System.Drawing.Size(96, 20)
        Me.ClrCvCountMB.TabIndex = 268
        Me.ClrCvCountMB.Text = "Clear Counts"
        Me.ClrCvCountMB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrCvCountMB.valrevexDisableBackColor = False
        Me.ClrCvCountMB.valrevexDisableText = False
        Me.ClrCvCountMB.valrevexDpName = "ClrCvCount"
        Me.ClrCvCountMB.valrevexGrpIndex = 1
        '
        'InterfaceTypeMB1Data
        '
        Me.InterfaceTypeMB1Data.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeMB1Data.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeMB1Data.Location = New System.Drawing.Point(128, 27)
        Me.InterfaceTypeMB1Data.Name = "InterfaceTypeMB1Data"
        Me.InterfaceTypeMB1Data.Size = New System.Drawing.Size(120, 21)
        Me.InterfaceTypeMB1Data.TabIndex = 203
        Me.InterfaceTypeMB1Data.Text = "RS-232"
        Me.InterfaceTypeMB1Data.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeMB1Data.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeMB1Data.valrevexGrpIndex = 4
        '
        'InterfaceTypeMB2Data
        '
        Me.InterfaceTypeMB2Data.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeMB2Data.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeMB2Data.Location = New System.Drawing.Point(256, 27)
        Me.InterfaceTypeMB2Data.Name = "InterfaceTypeMB2Data"
        Me.InterfaceTypeMB2Data.Size = New System.Drawing.Size(120, 21)
        Me.InterfaceTypeMB2Data.TabIndex = 204
        Me.InterfaceTypeMB2Data.Text = "RS-232"
        Me.InterfaceTypeMB2Data.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeMB2Data.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeMB2Data.valrevexGrpIndex = 4
        '
        'BitRateMB1
        '
        Me.BitRateMB1.BackColor = System.Drawing.SystemColors.Window
        Me.BitRateMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BitRateMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitRateMB1.ForeColor = System.Drawing.Color.Black
        Me.BitRateMB1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.BitRateMB1.ItemHeight = 13
        Me.BitRateMB1.Location = New System.Drawing.Point(128, 62)
        Me.BitRateMB1.MaxDropDownItems = 15
        Me.BitRateMB1.Name = "BitRateMB1"
        Me.BitRateMB1.Size = New System.Drawing.Size(120, 21)
        Me.BitRateMB1.TabIndex = 149
        Me.BitRateMB1.valrevexDisableText = False
        Me.BitRateMB1.valrevexDpAdditionalValue = Nothing
        Me.BitRateMB1.valrevexDpMax = 0
        Me.BitRateMB1.valrevexDpMin = 0
        Me.BitRateMB1.valrevexDpName = "BitRate"
        Me.BitRateMB1.valrevexGrpIndex = 4
        '
        'BitRateMB2
        '
        Me.BitRateMB2.BackColor = System.Drawing.SystemColors.Window
        Me.BitRateMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BitRateMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitRateMB2.ForeColor = System.Drawing.Color.Black
        Me.BitRateMB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.BitRateMB2.ItemHeight = 13
        Me.BitRateMB2.Location = New System.Drawing.Point(256, 62)
        Me.BitRateMB2.MaxDropDownItems = 15
        Me.BitRateMB2.Name = "BitRateMB2"
        Me.BitRateMB2.Size = New System.Drawing.Size(120, 21)
        Me.BitRateMB2.TabIndex = 150
        Me.BitRateMB2.valrevexDisableText = False
        Me.BitRateMB2.valrevexDpAdditionalValue = Nothing
        Me.BitRateMB2.valrevexDpArrayIndex = 1
        Me.BitRateMB2.valrevexDpMax = 0
        Me.BitRateMB2.valrevexDpMin = 0
        Me.BitRateMB2.valrevexDpName = "BitRate"
        Me.BitRateMB2.valrevexGrpIndex = 4
        '
        'ParityMB1
        '
        Me.ParityMB1.BackColor = System.Drawing.SystemColors.Window
        Me.ParityMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ParityMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParityMB1.ForeColor = System.Drawing.Color.Black
        Me.ParityMB1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ParityMB1.ItemHeight = 13
        Me.ParityMB1.Location = New System.Drawing.Point(128, 84)
        Me.ParityMB1.MaxDropDownItems = 15
        Me.ParityMB1.Name = "ParityMB1"
        Me.ParityMB1.Size = New System.Drawing.Size(70, 21)
        Me.ParityMB1.TabIndex = 151
        Me.ParityMB1.valrevexDisableText = False
        Me.ParityMB1.valrevexDpAdditionalValue = Nothing
        Me.ParityMB1.valrevexDpMax = 0
        Me.ParityMB1.valrevexDpMin = 0
        Me.ParityMB1.valrevexDpName = "Parity"
        Me.ParityMB1.valrevexGrpIndex = 4
        '
        'ParityMB2
        '
        Me.ParityMB2.BackColor = System.Drawing.SystemColors.Window
        Me.ParityMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ParityMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParityMB2.ForeColor = System.Drawing.Color.Black
        Me.ParityMB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ParityMB2.ItemHeight = 13
        Me.ParityMB2.Location = New System.Drawing.Point(256, 84)
        Me.ParityMB2.MaxDropDownItems = 15
        Me.ParityMB2.Name = "ParityMB2"
        Me.ParityMB2.Size = New System.Drawing.Size(70, 21)
        Me.ParityMB2.TabIndex = 152
        Me.ParityMB2.valrevexDisableText = False
        Me.ParityMB2.valrevexDpAdditionalValue = Nothing
        Me.ParityMB2.valrevexDpArrayIndex = 1
        Me.ParityMB2.valrevexDpMax = 0
        Me.ParityMB2.valrevexDpMin = 0
        Me.ParityMB2.valrevexDpName = "Parity"
        Me.ParityMB2.valrevexGrpIndex = 4
        '
        'ParityStopBitsMB1
        '
        Me.ParityStopBitsMB1.BackColor = System.Drawing.SystemColors.Window
        Me.ParityStopBitsMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ParityStopBitsMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParityStopBitsMB1.ForeColor = System.Drawing.Color.Black
        Me.ParityStopBitsMB1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ParityStopBitsMB1.ItemHeight = 13
        Me.ParityStopBitsMB1.Location = New System.Drawing.Point(198, 84)
        Me.ParityStopBitsMB1.MaxDropDownItems = 15
        Me.ParityStopBitsMB1.Name = "ParityStopBitsMB1"
        Me.ParityStopBitsMB1.Size = New System.Drawing.Size(50, 21)
        Me.ParityStopBitsMB1.TabIndex = 190
        Me.ParityStopBitsMB1.valrevexDisableText = False
        Me.ParityStopBitsMB1.valrevexDpAdditionalValue = Nothing
        Me.ParityStopBitsMB1.valrevexDpMax = 0
        Me.ParityStopBitsMB1.valrevexDpMin = 0
        Me.ParityStopBitsMB1.valrevexDpName = "ParityStopBits"
        Me.ParityStopBitsMB1.valrevexGrpIndex = 4
        '
        'ParityStopBitsMB2
        '
        Me.ParityStopBitsMB2.BackColor = System.Drawing.SystemColors.Window
        Me.ParityStopBitsMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ParityStopBitsMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParityStopBitsMB2.ForeColor = System.Drawing.Color.Black
        Me.ParityStopBitsMB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ParityStopBitsMB2.ItemHeight = 13
        Me.ParityStopBitsMB2.Location = New System.Drawing.Point(326, 84)
        Me.ParityStopBitsMB2.MaxDropDownItems = 15
        Me.ParityStopBitsMB2.Name = "ParityStopBitsMB2"
        Me.ParityStopBitsMB2.Size = New System.Drawing.Size(50, 21)
        Me.ParityStopBitsMB2.TabIndex = 191
        Me.ParityStopBitsMB2.valrevexDisableText = False
        Me.ParityStopBitsMB2.valrevexDpAdditionalValue = Nothing
        Me.ParityStopBitsMB2.valrevexDpArrayIndex = 1
        Me.ParityStopBitsMB2.valrevexDpMax = 0
        Me.ParityStopBitsMB2.valrevexDpMin = 0
        Me.ParityStopBitsMB2.valrevexDpName = "ParityStopBits"
        Me.ParityStopBitsMB2.valrevexGrpIndex = 4
        '
        'ParityErrorCountMB1
        '
        Me.ParityErrorCountMB1.BackColor = System.Drawing.SystemColors.Control
        Me.ParityErrorCountMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ParityErrorCountMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParityErrorCountMB1.ForeColor = System.Drawing.Color.Black
        Me.ParityErrorCountMB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ParityErrorCountMB1.Location = New System.Drawing.Point(128, 106)
        Me.ParityErrorCountMB1.Name = "ParityErrorCountMB1"
        Me.ParityErrorCountMB1.Size = New System.Drawing.Size(120, 21)
        Me.ParityErrorCountMB1.TabIndex = 77
        Me.ParityErrorCountMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ParityErrorCountMB1.valrevexDisableBackColor = False
        Me.ParityErrorCountMB1.valrevexDisableText = False
        Me.ParityErrorCountMB1.valrevexDpName = "ParityErrorCount"
        Me.ParityErrorCountMB1.valrevexGrpIndex = 4
        '
        'ParityErrorCountMB2
        '
        Me.ParityErrorCountMB2.BackColor = System.Drawing.SystemColors.Control
        Me.ParityErrorCountMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ParityErrorCountMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParityErrorCountMB2.ForeColor = System.Drawing.Color.Black
        Me.ParityErrorCountMB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ParityErrorCountMB2.Location = New System.Drawing.Point(256, 106)
        Me.ParityErrorCountMB2.Name = "ParityErrorCountMB2"
        Me.ParityErrorCountMB2.Size = New System.Drawing.Size(120, 21)
        Me.ParityErrorCountMB2.TabIndex = 92
        Me.ParityErrorCountMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ParityErrorCountMB2.valrevexDisableBackColor = False
        Me.ParityErrorCountMB2.valrevexDisableText = False
        Me.ParityErrorCountMB2.valrevexDpArrayIndex = 1
        Me.ParityErrorCountMB2.valrevexDpName = "ParityErrorCount"
        Me.ParityErrorCountMB2.valrevexGrpIndex = 4
        '
        'TimeoutMB1
        '
        Me.TimeoutMB1.BackColor = System.Drawing.SystemColors.Window
        Me.TimeoutMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimeoutMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutMB1.ForeColor = System.Drawing.Color.Black
        Me.TimeoutMB1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TimeoutMB1.ItemHeight = 13
        Me.TimeoutMB1.Location = New System.Drawing.Point(128, 143)
        Me.TimeoutMB1.MaxDropDownItems = 15
        Me.TimeoutMB1.Name = "TimeoutMB1"
        Me.TimeoutMB1.Size = New System.Drawing.Size(120, 21)
        Me.TimeoutMB1.TabIndex = 153
        Me.TimeoutMB1.valrevexDisableText = False
        Me.TimeoutMB1.valrevexDpAdditionalValue = Nothing
        Me.TimeoutMB1.valrevexDpMax = 0
        Me.TimeoutMB1.valrevexDpMin = 0
        Me.TimeoutMB1.valrevexDpName = "Timeout"
        Me.TimeoutMB1.valrevexGrpIndex = 4
        '
        'TimeoutMB2
        '
        Me.TimeoutMB2.BackColor = System.Drawing.SystemColors.Window
        Me.TimeoutMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimeoutMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutMB2.ForeColor = System.Drawing.Color.Black
        Me.TimeoutMB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TimeoutMB2.ItemHeight = 13
        Me.TimeoutMB2.Location = New System.Drawing.Point(256, 143)
        Me.TimeoutMB2.MaxDropDownItems = 15
        Me.TimeoutMB2.Name = "TimeoutMB2"
        Me.TimeoutMB2.Size = New System.Drawing.Size(120, 21)
        Me.TimeoutMB2.TabIndex = 154
        Me.TimeoutMB2.valrevexDisableText = False
        Me.TimeoutMB2.valrevexDpAdditionalValue = Nothing
        Me.TimeoutMB2.valrevexDpArrayIndex = 1
        Me.TimeoutMB2.valrevexDpMax = 0
        Me.TimeoutMB2.valrevexDpMin = 0
        Me.TimeoutMB2.valrevexDpName = "Timeout"
        Me.TimeoutMB2.valrevexGrpIndex = 4
        '
        'XmtTestMB1
        '
        Me.XmtTestMB1.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestMB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestMB1.ForeColor = System.Drawing.Color.Black
        Me.XmtTestMB1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtTestMB1.ItemHeight = 13
        Me.XmtTestMB1.Location = New System.Drawing.Point(128, 177)
        Me.XmtTestMB1.MaxDropDownItems = 15
        Me.XmtTestMB1.Name = "XmtTestMB1"
        Me.XmtTestMB1.Size = New System.Drawing.Size(120, 21)
        Me.XmtTestMB1.TabIndex = 159
        Me.XmtTestMB1.valrevexDisableText = False
        Me.XmtTestMB1.valrevexDpAdditionalValue = Nothing
        Me.XmtTestMB1.valrevexDpMax = 0
        Me.XmtTestMB1.valrevexDpMin = 0
        Me.XmtTestMB1.valrevexDpName = "XmtTest"
        Me.XmtTestMB1.valrevexGrpIndex = 4
        '
        'XmtTestMB2
        '
        Me.XmtTestMB2.BackColor = System.Drawing.SystemColors.Window
        Me.XmtTestMB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestMB2.ForeColor = System.Drawing.Color.Black
        Me.XmtTestMB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtTestMB2.ItemHeight = 13
        Me.XmtTestMB2.Location = New System.Drawing.Point(256, 177)
        Me.XmtTestMB2.MaxDropDownItems = 15
        Me.XmtTestMB2.Name = "XmtTestMB2"
        Me.XmtTestMB2.Size = New System.Drawing.Size(120, 21)
        Me.XmtTestMB2.TabIndex = 160
        Me.XmtTestMB2.valrevexDisableText = False
        Me.XmtTestMB2.valrevexDpAdditionalValue = Nothing
        Me.XmtTestMB2.valrevexDpArrayIndex = 1
        Me.XmtTestMB2.valrevexDpMax = 0
        Me.XmtTestMB2.valrevexDpMin = 0
        Me.XmtTestMB2.valrevexDpName = "XmtTest"
        Me.XmtTestMB2.valrevexGrpIndex = 4
        '
        'HeadersEnabledMB1
        '
        Me.HeadersEnabledMB1.BackColor = System.Drawing.SystemColors.Window
        Me.HeadersEnabledMB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadersEnabledMB1.ForeColor = System.Drawing.Color.Black
        Me.HeadersEnabledMB1.Location = New System.Drawing.Point(182, 199)
        Me.HeadersEnabledMB1.Name = "HeadersEnabledMB1"
        Me.HeadersEnabledMB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeadersEnabledMB1.Size = New System.Drawing.Size(16, 21)
        Me.HeadersEnabledMB1.TabIndex = 181
        Me.HeadersEnabledMB1.valrevexDisableBackColor = False
        Me.HeadersEnabledMB1.valrevexDisableText = False
        Me.HeadersEnabledMB1.valrevexDpName = "HeadersEnabled"
        Me.HeadersEnabledMB1.valrevexGrpIndex = 4
        '
        'HeadersEnabledMB2
        '
        Me.HeadersEnabledMB2.BackColor = System.Drawing.SystemColors.Window
        Me.HeadersEnabledMB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadersEnabledMB2.ForeColor = System.Drawing.Color.Black
        Me.HeadersEnabledMB2.Location = New System.Drawing.Point(310, 199)
        Me.HeadersEnabledMB2.Name = "HeadersEnabledMB2"
        Me.HeadersEnabledMB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeadersEnabledMB2.Size = New System.Drawing.Size(16, 21)
        Me.HeadersEnabledMB2.TabIndex = 182
        Me.HeadersEnabledMB2.valrevexDisableBackColor = False
        Me.HeadersEnabledMB2.valrevexDisableText = False
        Me.HeadersEnabledMB2.valrevexDpArrayIndex = 1
        Me.HeadersEnabledMB2.valrevexDpName = "HeadersEnabled"
        Me.HeadersEnabledMB2.valrevexGrpIndex = 4
        '
        'EchoVnaMB1
        '
        Me.EchoVnaMB1.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaMB1.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaMB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaMB1.Location = New System.Drawing.Point(128, 221)
        Me.EchoVnaMB1.Name = "EchoVnaMB1"
        Me.EchoVnaMB1.Size = New System.Drawing.Size(60, 21)
        Me.EchoVnaMB1.TabIndex = 143
        Me.EchoVnaMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaMB1.valrevexDisableBackColor = False
        Me.EchoVnaMB1.valrevexDisableText = False
        Me.EchoVnaMB1.valrevexDpName = "EchoVna"
        Me.EchoVnaMB1.valrevexGrpIndex = 4
        '
        'EchoVportMB1
        '
        Me.EchoVportMB1.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportMB1.ForeColor = System.Drawing.Color.Black
        Me.EchoVportMB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportMB1.Location = New System.Drawing.Point(188, 221)
        Me.EchoVportMB1.Name = "EchoVportMB1"
        Me.EchoVportMB1.Size = New System.Drawing.Size(60, 21)
        Me.EchoVportMB1.TabIndex = 201
        Me.EchoVportMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportMB1.valrevexDisableBackColor = False
        Me.EchoVportMB1.valrevexDisableText = False
        Me.EchoVportMB1.valrevexDpName = "EchoVport"
        Me.EchoVportMB1.valrevexGrpIndex = 4
        '
        'EchoVnaMB2
        '
        Me.EchoVnaMB2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaMB2.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaMB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaMB2.Location = New System.Drawing.Point(256, 221)
        Me.EchoVnaMB2.Name = "EchoVnaMB2"
        Me.EchoVnaMB2.Size = New System.Drawing.Size(60, 21)
        Me.EchoVnaMB2.TabIndex = 146
        Me.EchoVnaMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaMB2.valrevexDisableBackColor = False
        Me.EchoVnaMB2.valrevexDisableText = False
        Me.EchoVnaMB2.valrevexDpArrayIndex = 1
        Me.EchoVnaMB2.valrevexDpName = "EchoVna"
        Me.EchoVnaMB2.valrevexGrpIndex = 4
        '
        'EchoVportMB2
        '
        Me.EchoVportMB2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportMB2.ForeColor = System.Drawing.Color.Black
        Me.EchoVportMB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportMB2.Location = New System.Drawing.Point(316, 221)
        Me.EchoVportMB2.Name = "EchoVportMB2"
        Me.EchoVportMB2.Size = New System.Drawing.Size(60, 21)
        Me.EchoVportMB2.TabIndex = 202
        Me.EchoVportMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportMB2.valrevexDisableBackColor = False
        Me.EchoVportMB2.valrevexDisableText = False
        Me.EchoVportMB2.valrevexDpArrayIndex = 1
        Me.EchoVportMB2.valrevexDpName = "EchoVport"
        Me.EchoVportMB2.valrevexGrpIndex = 4
        '
        'AgeMB1
        '
        Me.AgeMB1.BackColor = System.Drawing.SystemColors.Control
        Me.AgeMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeMB1.ForeColor = System.Drawing.Color.Black
        Me.AgeMB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeMB1.Location = New System.Drawing.Point(128, 243)
        Me.AgeMB1.Name = "AgeMB1"
        Me.AgeMB1.Size = New System.Drawing.Size(120, 21)
        Me.AgeMB1.TabIndex = 144
        Me.AgeMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeMB1.valrevexDisableBackColor = False
        Me.AgeMB1.valrevexDisableText = False
        Me.AgeMB1.valrevexDpName = "Age"
        Me.AgeMB1.valrevexGrpIndex = 4
        '
        'PeriodMB1
        '
        Me.PeriodMB1.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodMB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodMB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodMB1.ForeColor = System.Drawing.Color.Black
        Me.PeriodMB1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodMB1.Location = New System.Drawing.Point(128, 265)
        Me.PeriodMB1.Name = "PeriodMB1"
        Me.PeriodMB1.Size = New System.Drawing.Size(120, 21)
        Me.PeriodMB1.TabIndex = 145
        Me.PeriodMB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodMB1.valrevexDisableBackColor = False
        Me.PeriodMB1.valrevexDisableText = False
        Me.PeriodMB1.valrevexDpName = "Period"
        Me.PeriodMB1.valrevexGrpIndex = 4
        '
        'AgeMB2
        '
        Me.AgeMB2.BackColor = System.Drawing.SystemColors.Control
        Me.AgeMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeMB2.ForeColor = System.Drawing.Color.Black
        Me.AgeMB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeMB2.Location = New System.Drawing.Point(256, 243)
        Me.AgeMB2.Name = "AgeMB2"
        Me.AgeMB2.Size = New System.Drawing.Size(120, 21)
        Me.AgeMB2.TabIndex = 147
        Me.AgeMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeMB2.valrevexDisableBackColor = False
        Me.AgeMB2.valrevexDisableText = False
        Me.AgeMB2.valrevexDpArrayIndex = 1
        Me.AgeMB2.valrevexDpName = "Age"
        Me.AgeMB2.valrevexGrpIndex = 4
        '
        'PeriodMB2
        '
        Me.PeriodMB2.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodMB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodMB2.ForeColor = System.Drawing.Color.Black
        Me.PeriodMB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodMB2.Location = New System.Drawing.Point(256, 265)
        Me.PeriodMB2.Name = "PeriodMB2"
        Me.PeriodMB2.Size = New System.Drawing.Size(120, 21)
        Me.PeriodMB2.TabIndex = 148
        Me.PeriodMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodMB2.valrevexDisableBackColor = False
        Me.PeriodMB2.valrevexDisableText = False
        Me.PeriodMB2.valrevexDpArrayIndex = 1
        Me.PeriodMB2.valrevexDpName = "Period"
        Me.PeriodMB2.valrevexGrpIndex = 4
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(1, 170)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(382, 2)
        Me.Label22.TabIndex = 267
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(1, 134)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(382, 2)
        Me.Label12.TabIndex = 266
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(1, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(382, 2)
        Me.Label11.TabIndex = 265
        '
        'lblPeriodMB
        '
        Me.lblPeriodMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodMB.Location = New System.Drawing.Point(24, 265)
        Me.lblPeriodMB.Name = "lblPeriodMB"
        Me.lblPeriodMB.Size = New System.Drawing.Size(105, 21)
        Me.lblPeriodMB.TabIndex = 142
        Me.lblPeriodMB.Text = "Period"
        Me.lblPeriodMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodMB.valrevexDpName = "Period"
        Me.lblPeriodMB.valrevexGrpIndex = 4
        '
        'lblAgeMB
        '
        Me.lblAgeMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeMB.Location = New System.Drawing.Point(24, 243)
        Me.lblAgeMB.Name = "lblAgeMB"
        Me.lblAgeMB.Size = New System.Drawing.Size(105, 21)
        Me.lblAgeMB.TabIndex = 141
        Me.lblAgeMB.Text = "Age"
        Me.lblAgeMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeMB.valrevexDpName = "Age"
        Me.lblAgeMB.valrevexGrpIndex = 4
        '
        'lblEchoVnaMB
        '
        Me.lblEchoVnaMB.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaMB.Location = New System.Drawing.Point(7, 221)
        Me.lblEchoVnaMB.Name = "lblEchoVnaMB"
        Me.lblEchoVnaMB.Size = New System.Drawing.Size(121, 21)
        Me.lblEchoVnaMB.TabIndex = 140
        Me.lblEchoVnaMB.Text = "Last From"
        Me.lblEchoVnaMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaMB.valrevexDpName = "EchoVna"
        Me.lblEchoVnaMB.valrevexGrpIndex = 4
        '
        'lblDataPortsMB2
        '
        Me.lblDataPortsMB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPortsMB2.Location = New System.Drawing.Point(256, 10)
        Me.lblDataPortsMB2.Name = "lblDataPortsMB2"
        Me.lblDataPortsMB2.Size = New System.Drawing.Size(120, 16)
        Me.lblDataPortsMB2.TabIndex = 40
        Me.lblDataPortsMB2.Text = "MB #2"
        Me.lblDataPortsMB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
    End Sub

End Class
