Partial Public Class _4WVF28
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.E_Status2.valrevexDisableText = True
        Me.E_Status2.valrevexDpArrayIndex = 1
        Me.E_Status2.valrevexDpName = "E_Status"
        Me.E_Status2.valrevexGrpIndex = 1
        '
        'M_Status2
        '
        Me.M_Status2.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status2.ForeColor = System.Drawing.Color.Black
        Me.M_Status2.FormatToType = valrevexLabel.FormatType.None
        Me.M_Status2.Location = New System.Drawing.Point(124, 41)
        Me.M_Status2.Name = "M_Status2"
        Me.M_Status2.Size = New System.Drawing.Size(106, 21)
        Me.M_Status2.TabIndex = 59
        Me.M_Status2.Text = "-"
        Me.M_Status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status2.valrevexDisableBackColor = False
        Me.M_Status2.valrevexDisableText = True
        Me.M_Status2.valrevexDpArrayIndex = 1
        Me.M_Status2.valrevexDpName = "M_Status"
        Me.M_Status2.valrevexGrpIndex = 1
        '
        'lblM_Status2
        '
        Me.lblM_Status2.Enabled = False
        Me.lblM_Status2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status2.Location = New System.Drawing.Point(9, 42)
        Me.lblM_Status2.Name = "lblM_Status2"
        Me.lblM_Status2.Size = New System.Drawing.Size(137, 21)
        Me.lblM_Status2.TabIndex = 58
        Me.lblM_Status2.Text = "M Lead"
        Me.lblM_Status2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status2.valrevexDpArrayIndex = 1
        Me.lblM_Status2.valrevexDpName = "M_Status"
        Me.lblM_Status2.valrevexGrpIndex = 1
        '
        'lblE_Status2
        '
        Me.lblE_Status2.Enabled = False
        Me.lblE_Status2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status2.Location = New System.Drawing.Point(9, 18)
        Me.lblE_Status2.Name = "lblE_Status2"
        Me.lblE_Status2.Size = New System.Drawing.Size(137, 21)
        Me.lblE_Status2.TabIndex = 56
        Me.lblE_Status2.Text = "E Lead"
        Me.lblE_Status2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status2.valrevexDpArrayIndex = 1
        Me.lblE_Status2.valrevexDpName = "E_Status"
        Me.lblE_Status2.valrevexGrpIndex = 1
        '
        'grbSignalSetup2
        '
        Me.grbSignalSetup2.Controls.Add(Me.OffHookPattern2)
        Me.grbSignalSetup2.Controls.Add(Me.lblOffHookPattern2)
        Me.grbSignalSetup2.Controls.Add(Me.OnHookPattern2)
        Me.grbSignalSetup2.Controls.Add(Me.lblOnHookPattern2)
        Me.grbSignalSetup2.Controls.Add(Me.SignallingType2)
        Me.grbSignalSetup2.Controls.Add(Me.lblSignallingType2)
        Me.grbSignalSetup2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup2.Location = New System.Drawing.Point(232, 6)
        Me.grbSignalSetup2.Name = "grbSignalSetup2"
        Me.grbSignalSetup2.Size = New System.Drawing.Size(236, 92)
        Me.grbSignalSetup2.TabIndex = 29
        Me.grbSignalSetup2.TabStop = False
        Me.grbSignalSetup2.Text = " Signaling Setup "
        '
        'OffHookPattern2
        '
        Me.OffHookPattern2.BackColor = System.Drawing.SystemColors.Control
        Me.OffHookPattern2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OffHookPattern2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffHookPattern2.ForeColor = System.Drawing.Color.Black
        Me.OffHookPattern2.FormatToType = valrevexComboBox.FormatType.None
        Me.OffHookPattern2.Location = New System.Drawing.Point(124, 63)
        Me.OffHookPattern2.MaxDropDownItems = 5
        Me.OffHookPattern2.Name = "OffHookPattern2"
        Me.OffHookPattern2.Size = New System.Drawing.Size(106, 21)
        Me.OffHookPattern2.TabIndex = 21
        Me.OffHookPattern2.Text = "-"
        Me.OffHookPattern2.ValuesToDiscard = Nothing
        Me.OffHookPattern2.ValuesToKeep = Nothing
        Me.OffHookPattern2.valrevexDisableText = True
        Me.OffHookPattern2.valrevexDpAdditionalValue = Nothing
        Me.OffHookPattern2.valrevexDpArrayIndex = 1
        Me.OffHookPattern2.valrevexDpMax = 0
        Me.OffHookPattern2.valrevexDpMin = 0
        Me.OffHookPattern2.valrevexDpName = "OffHookPattern"
        Me.OffHookPattern2.valrevexGrpIndex = 1
        '
        'lblOffHookPattern2
        '
        Me.lblOffHookPattern2.Enabled = False
        Me.lblOffHookPattern2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOffHookPattern2.Location = New System.Drawing.Point(7, 63)
        Me.lblOffHookPattern2.Name = "lblOffHookPattern2"
        Me.lblOffHookPattern2.Size = New System.Drawing.Size(157, 21)
        Me.lblOffHookPattern2.TabIndex = 20
        Me.lblOffHookPattern2.Text = "Off-Hook Pattern"
        Me.lblOffHookPattern2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOffHookPattern2.valrevexDpArrayIndex = 1
        Me.lblOffHookPattern2.valrevexDpName = "OffHookPattern"
        Me.lblOffHookPattern2.valrevexGrpIndex = 1
        '
        'OnHookPattern2
        '
        Me.OnHookPattern2.BackColor = System.Drawing.SystemColors.Control
        Me.OnHookPattern2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OnHookPattern2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnHookPattern2.ForeColor = System.Drawing.Color.Black
        Me.OnHookPattern2.FormatToType = valrevexComboBox.FormatType.None
        Me.OnHookPattern2.Location = New System.Drawing.Point(124, 41)
        Me.OnHookPattern2.MaxDropDownItems = 5
        Me.OnHookPattern2.Name = "OnHookPattern2"
        Me.OnHookPattern2.Size = New System.Drawing.Size(106, 21)
        Me.OnHookPattern2.TabIndex = 19
        Me.OnHookPattern2.Text = "-"
        Me.OnHookPattern2.ValuesToDiscard = Nothing
        Me.OnHookPattern2.ValuesToKeep = Nothing
        Me.OnHookPattern2.valrevexDisableText = True
        Me.OnHookPattern2.valrevexDpAdditionalValue = Nothing
        Me.OnHookPattern2.valrevexDpArrayIndex = 1
        Me.OnHookPattern2.valrevexDpMax = 0
        Me.OnHookPattern2.valrevexDpMin = 0
        Me.OnHookPattern2.valrevexDpName = "OnHookPattern"
        Me.OnHookPattern2.valrevexGrpIndex = 1
        '
        'lblOnHookPattern2
        '
        Me.lblOnHookPattern2.Enabled = False
        Me.lblOnHookPattern2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOnHookPattern2.Location = New System.Drawing.Point(7, 41)
        Me.lblOnHookPattern2.Name = "lblOnHookPattern2"
        Me.lblOnHookPattern2.Size = New System.Drawing.Size(157, 21)
        Me.lblOnHookPattern2.TabIndex = 18
        Me.lblOnHookPattern2.Text = "On-Hook Pattern"
        Me.lblOnHookPattern2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOnHookPattern2.valrevexDpArrayIndex = 1
        Me.lblOnHookPattern2.valrevexDpName = "OnHookPattern"
        Me.lblOnHookPattern2.valrevexGrpIndex = 1
        '
        'SignallingType2
        '
        Me.SignallingType2.BackColor = System.Drawing.SystemColors.Window
        Me.SignallingType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignallingType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignallingType2.ForeColor = System.Drawing.Color.Black
        Me.SignallingType2.FormatToType = valrevexComboBox.FormatType.None
        Me.SignallingType2.Location = New System.Drawing.Point(124, 19)
        Me.SignallingType2.MaxDropDownItems = 5
        Me.SignallingType2.Name = "SignallingType2"
        Me.SignallingType2.Size = New System.Drawing.Size(106, 21)
        Me.SignallingType2.TabIndex = 9
        Me.SignallingType2.ValuesToDiscard = Nothing
        Me.SignallingType2.ValuesToKeep = Nothing
        Me.SignallingType2.valrevexDisableText = False
        Me.SignallingType2.valrevexDpAdditionalValue = Nothing
        Me.SignallingType2.valrevexDpArrayIndex = 1
        Me.SignallingType2.valrevexDpMax = 0
        Me.SignallingType2.valrevexDpMin = 0
        Me.SignallingType2.valrevexDpName = "SignallingType"
        Me.SignallingType2.valrevexGrpIndex = 1
        '
        'lblSignallingType2
        '
        Me.lblSignallingType2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignallingType2.Location = New System.Drawing.Point(7, 19)
        Me.lblSignallingType2.Name = "lblSignallingType2"
        Me.lblSignallingType2.Size = New System.Drawing.Size(157, 21)
        Me.lblSignallingType2.TabIndex = 8
        Me.lblSignallingType2.Text = "Signaling Type"
        Me.lblSignallingType2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingType2.valrevexDpArrayIndex = 1
        Me.lblSignallingType2.valrevexDpName = "SignallingType"
        Me.lblSignallingType2.valrevexGrpIndex = 1
        '
        'tabPort3
        '
        Me.tabPort3.BackColor = System.Drawing.SystemColors.Control
        Me.tabPort3.Controls.Add(Me.grbCircuitAddress3)
        Me.tabPort3.Controls.Add(Me.grbChannelSetup3)
        Me.tabPort3.Controls.Add(Me.grbVFSetup3)
        Me.tabPort3.Controls.Add(Me.grbTestSetup3)
        Me.tabPort3.Controls.Add(Me.grbSignallingMonitor3)
        Me.tabPort3.Controls.Add(Me.grbSignalSetup3)
        Me.tabPort3.Location = New System.Drawing.Point(4, 23)
        Me.tabPort3.Name = "tabPort3"
        Me.tabPort3.Size = New System.Drawing.Size(476, 303)
        Me.tabPort3.TabIndex = 2
        Me.tabPort3.Text = "Port 3"
        '
        'grbCircuitAddress3
        '
        Me.grbCircuitAddress3.Controls.Add(Me.Addressable3)
        Me.grbCircuitAddress3.Controls.Add(Me.XmtAddress3)
        Me.grbCircuitAddress3.Controls.Add(Me.lblXmtAddress3)
        Me.grbCircuitAddress3.Controls.Add(Me.RcvAddress3)
        Me.grbCircuitAddress3.Controls.Add(Me.ExpAddress3)
        Me.grbCircuitAddress3.Controls.Add(Me.lblExpAddress3)
        Me.grbCircuitAddress3.Controls.Add(Me.lblRcvAddress3)
        Me.grbCircuitAddress3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCircuitAddress3.Location = New System.Drawing.Point(3, 174)
        Me.grbCircuitAddress3.Name = "grbCircuitAddress3"
        Me.grbCircuitAddress3.Size = New System.Drawing.Size(223, 125)
        Me.grbCircuitAddress3.TabIndex = 33
        Me.grbCircuitAddress3.TabStop = False
        Me.grbCircuitAddress3.Text = " Circuit Address"
        '
        'Addressable3
        '
        Me.Addressable3.BackColor = System.Drawing.SystemColors.Window
        Me.Addressable3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Addressable3.Checked = True
        Me.Addressable3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Addressable3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addressable3.ForeColor = System.Drawing.Color.Black
        Me.Addressable3.Location = New System.Drawing.Point(8, 19)
        Me.Addressable3.Name = "Addressable3"
        Me.Addressable3.Size = New System.Drawing.Size(154, 21)
        Me.Addressable3.TabIndex = 26
        Me.Addressable3.Text = "Enable Circuit Address"
        Me.Addressable3.UseVisualStyleBackColor = False
        Me.Addressable3.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable3.valrevexDisableBackColor = False
        Me.Addressable3.valrevexDisableText = False
        Me.Addressable3.valrevexDpArrayIndex = 2
        Me.Addressable3.valrevexDpName = "Addressable"
        Me.Addressable3.valrevexGrpIndex = 1
        '
        'XmtAddress3
        '
        Me.XmtAddress3.BackColor = System.Drawing.SystemColors.Control
        Me.XmtAddress3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtAddress3.ForeColor = System.Drawing.SystemColors.Control
        Me.XmtAddress3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.XmtAddress3.Location = New System.Drawing.Point(134, 43)
        Me.XmtAddress3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtAddress3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtAddress3.Name = "XmtAddress3"
        Me.XmtAddress3.ReadOnly = True
        Me.XmtAddress3.Size = New System.Drawing.Size(80, 21)
        Me.XmtAddress3.TabIndex = 7
        Me.XmtAddress3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtAddress3.valrevexDisableText = True
        Me.XmtAddress3.valrevexDpArrayIndex = 2
        Me.XmtAddress3.valrevexDpMax = 4095
        Me.XmtAddress3.valrevexDpMin = 1
        Me.XmtAddress3.valrevexDpName = "XmtAddress"
        Me.XmtAddress3.valrevexGrpIndex = 1
        '
        'lblXmtAddress3
        '
        Me.lblXmtAddress3.Enabled = False
        Me.lblXmtAddress3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtAddress3.Location = New System.Drawing.Point(8, 43)
        Me.lblXmtAddress3.Name = "lblXmtAddress3"
        Me.lblXmtAddress3.Size = New System.Drawing.Size(185, 21)
        Me.lblXmtAddress3.TabIndex = 6
        Me.lblXmtAddress3.Text = "Transmit Address"
        Me.lblXmtAddress3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtAddress3.valrevexDpArrayIndex = 2
        Me.lblXmtAddress3.valrevexDpName = "XmtAddress"
        Me.lblXmtAddress3.valrevexGrpIndex = 1
        '
        'RcvAddress3
        '
        Me.RcvAddress3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvAddress3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvAddress3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvAddress3.ForeColor = System.Drawing.Color.Black
        Me.RcvAddress3.FormatToType = valrevexLabel.FormatType.None
        Me.RcvAddress3.Location = New System.Drawing.Point(134, 91)
        Me.RcvAddress3.Name = "RcvAddress3"
        Me.RcvAddress3.Size = New System.Drawing.Size(80, 21)
        Me.RcvAddress3.TabIndex = 11
        Me.RcvAddress3.Text = "-"
        Me.RcvAddress3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvAddress3.valrevexDisableBackColor = True
        Me.RcvAddress3.valrevexDisableText = True
        Me.RcvAddress3.valrevexDpArrayIndex = 2
        Me.RcvAddress3.valrevexDpName = "RcvAddress"
        Me.RcvAddress3.valrevexGrpIndex = 1
        '
        'ExpAddress3
        '
        Me.ExpAddress3.BackColor = System.Drawing.SystemColors.Control
        Me.ExpAddress3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpAddress3.ForeColor = System.Drawing.SystemColors.Control
        Me.ExpAddress3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ExpAddress3.Location = New System.Drawing.Point(134, 67)
        Me.ExpAddress3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ExpAddress3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ExpAddress3.Name = "ExpAddress3"
        Me.ExpAddress3.ReadOnly = True
        Me.ExpAddress3.Size = New System.Drawing.Size(80, 21)
        Me.ExpAddress3.TabIndex = 9
        Me.ExpAddress3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpAddress3.valrevexDisableText = True
        Me.ExpAddress3.valrevexDpArrayIndex = 2
        Me.ExpAddress3.valrevexDpMax = 4095
        Me.ExpAddress3.valrevexDpMin = 1
        Me.ExpAddress3.valrevexDpName = "ExpAddress"
        Me.ExpAddress3.valrevexGrpIndex = 1
        '
        'lblExpAddress3
        '
        Me.lblExpAddress3.Enabled = False
        Me.lblExpAddress3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpAddress3.Location = New System.Drawing.Point(8, 67)
        Me.lblExpAddress3.Name = "lblExpAddress3"
        Me.lblExpAddress3.Size = New System.Drawing.Size(185, 21)
        Me.lblExpAddress3.TabIndex = 8
        Me.lblExpAddress3.Text = "Expected Address"
        Me.lblExpAddress3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpAddress3.valrevexDpArrayIndex = 2
        Me.lblExpAddress3.valrevexDpName = "ExpAddress"
        Me.lblExpAddress3.valrevexGrpIndex = 1
        '
        'lblRcvAddress3
        '
        Me.lblRcvAddress3.Enabled = False
        Me.lblRcvAddress3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvAddress3.Location = New System.Drawing.Point(8, 91)
        Me.lblRcvAddress3.Name = "lblRcvAddress3"
        Me.lblRcvAddress3.Size = New System.Drawing.Size(185, 21)
        Me.lblRcvAddress3.TabIndex = 10
        Me.lblRcvAddress3.Text = "Received Address"
        Me.lblRcvAddress3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvAddress3.valrevexDpArrayIndex = 2
        Me.lblRcvAddress3.valrevexDpName = "RcvAddress"
        Me.lblRcvAddress3.valrevexGrpIndex = 1
        '
        'grbChannelSetup3
        '
        Me.grbChannelSetup3.Controls.Add(Me.PCMcode3)
        Me.grbChannelSetup3.Controls.Add(Me.lblPCMcode3)
        Me.grbChannelSetup3.Controls.Add(Me.Channel3)
        Me.grbChannelSetup3.Controls.Add(Me.lblChannel3)
        Me.grbChannelSetup3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup3.Location = New System.Drawing.Point(3, 6)
        Me.grbChannelSetup3.Name = "grbChannelSetup3"
        Me.grbChannelSetup3.Size = New System.Drawing.Size(223, 72)
        Me.grbChannelSetup3.TabIndex = 28
        Me.grbChannelSetup3.TabStop = False
        Me.grbChannelSetup3.Text = " Channel Setup "
        '
        'PCMcode3
        '
        Me.PCMcode3.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcode3.ForeColor = System.Drawing.Color.Black
        Me.PCMcode3.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcode3.Location = New System.Drawing.Point(118, 43)
        Me.PCMcode3.MaxDropDownItems = 5
        Me.PCMcode3.Name = "PCMcode3"
        Me.PCMcode3.Size = New System.Drawing.Size(98, 21)
        Me.PCMcode3.TabIndex = 6
        Me.PCMcode3.ValuesToDiscard = Nothing
        Me.PCMcode3.ValuesToKeep = Nothing
        Me.PCMcode3.valrevexDisableText = False
        Me.PCMcode3.valrevexDpAdditionalValue = Nothing
        Me.PCMcode3.valrevexDpMax = 0
        Me.PCMcode3.valrevexDpMin = 0
        Me.PCMcode3.valrevexDpName = "PCMcode"
        Me.PCMcode3.valrevexGrpIndex = 1
        '
        'lblPCMcode3
        '
        Me.lblPCMcode3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcode3.Location = New System.Drawing.Point(7, 43)
        Me.lblPCMcode3.Name = "lblPCMcode3"
        Me.lblPCMcode3.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcode3.TabIndex = 5
        Me.lblPCMcode3.Text = "PCM Companding"
        Me.lblPCMcode3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcode3.valrevexDpName = "PCMcode"
        Me.lblPCMcode3.valrevexGrpIndex = 1
        '
        'Channel3
        '
        Me.Channel3.BackColor = System.Drawing.SystemColors.Window
        Me.Channel3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel3.ForeColor = System.Drawing.Color.Black
        Me.Channel3.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel3.Location = New System.Drawing.Point(118, 19)
        Me.Channel3.MaxDropDownItems = 26
        Me.Channel3.Name = "Channel3"
        Me.Channel3.Size = New System.Drawing.Size(98, 21)
        Me.Channel3.TabIndex = 4
        Me.Channel3.ValuesToDiscard = Nothing
        Me.Channel3.ValuesToKeep = Nothing
        Me.Channel3.valrevexDisableText = False
        Me.Channel3.valrevexDpAdditionalValue = "-"
        Me.Channel3.valrevexDpArrayIndex = 2
        Me.Channel3.valrevexDpFillType = 1
        Me.Channel3.valrevexDpMax = 24
        Me.Channel3.valrevexDpMin = 1
        Me.Channel3.valrevexDpName = "Channel"
        Me.Channel3.valrevexGrpIndex = 1
        '
        'lblChannel3
        '
        Me.lblChannel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel3.Location = New System.Drawing.Point(7, 19)
        Me.lblChannel3.Name = "lblChannel3"
        Me.lblChannel3.Size = New System.Drawing.Size(160, 21)
        Me.lblChannel3.TabIndex = 3
        Me.lblChannel3.Text = "Channel "
        Me.lblChannel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel3.valrevexDpArrayIndex = 2
        Me.lblChannel3.valrevexDpName = "Channel"
        Me.lblChannel3.valrevexGrpIndex = 1
        '
        'grbVFSetup3
        '
        Me.grbVFSetup3.Controls.Add(Me.RcvLevel3)
        Me.grbVFSetup3.Controls.Add(Me.XmtLevel3)
        Me.grbVFSetup3.Controls.Add(Me.lblRcvLevel3)
        Me.grbVFSetup3.Controls.Add(Me.lblXmtLevel3)
        Me.grbVFSetup3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup3.Location = New System.Drawing.Point(3, 87)
        Me.grbVFSetup3.Name = "grbVFSetup3"
        Me.grbVFSetup3.Size = New System.Drawing.Size(223, 77)
        Me.grbVFSetup3.TabIndex = 30
        Me.grbVFSetup3.TabStop = False
        Me.grbVFSetup3.Text = " VF Setup "
        '
        'RcvLevel3
        '
        Me.RcvLevel3.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel3.DecimalPlaces = 1
        Me.RcvLevel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel3.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel3.Location = New System.Drawing.Point(142, 42)
        Me.RcvLevel3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel3.Name = "RcvLevel3"
        Me.RcvLevel3.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevel3.TabIndex = 16
        Me.RcvLevel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel3.valrevexDisableText = False
        Me.RcvLevel3.valrevexDpArrayIndex = 2
        Me.RcvLevel3.valrevexDpMax = 13.0!
        Me.RcvLevel3.valrevexDpMin = -11.0!
        Me.RcvLevel3.valrevexDpName = "RcvLevel"
        Me.RcvLevel3.valrevexGrpIndex = 1
        '
        'XmtLevel3
        '
        Me.XmtLevel3.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevel3.DecimalPlaces = 1
        Me.XmtLevel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel3.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevel3.Location = New System.Drawing.Point(142, 18)
        Me.XmtLevel3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel3.Name = "XmtLevel3"
        Me.XmtLevel3.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevel3.TabIndex = 14
        Me.XmtLevel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel3.valrevexDisableText = False
        Me.XmtLevel3.valrevexDpArrayIndex = 2
        Me.XmtLevel3.valrevexDpMax = 6.5!
        Me.XmtLevel3.valrevexDpMin = -17.5!
        Me.XmtLevel3.valrevexDpName = "XmtLevel"
        Me.XmtLevel3.valrevexGrpIndex = 1
        '
        'lblRcvLevel3
        '
        Me.lblRcvLevel3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevel3.Location = New System.Drawing.Point(7, 42)
        Me.lblRcvLevel3.Name = "lblRcvLevel3"
        Me.lblRcvLevel3.Size = New System.Drawing.Size(152, 21)
        Me.lblRcvLevel3.TabIndex = 15
        Me.lblRcvLevel3.Text = "Receive Level [dBm]"
        Me.lblRcvLevel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel3.valrevexDpArrayIndex = 2
        Me.lblRcvLevel3.valrevexDpName = "RcvLevel"
        Me.lblRcvLevel3.valrevexGrpIndex = 1
        '
        'lblXmtLevel3
        '
        Me.lblXmtLevel3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevel3.Location = New System.Drawing.Point(7, 18)
        Me.lblXmtLevel3.Name = "lblXmtLevel3"
        Me.lblXmtLevel3.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevel3.TabIndex = 13
        Me.lblXmtLevel3.Text = "Transmit Level [dBm]"
        Me.lblXmtLevel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel3.valrevexDpArrayIndex = 2
        Me.lblXmtLevel3.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel3.valrevexGrpIndex = 1
        '
        'grbTestSetup3
        '
        Me.grbTestSetup3.Controls.Add(Me.cb1kHz0dBmTone3)
        Me.grbTestSetup3.Controls.Add(Me.lbl1kHz0dBmTone3)
        Me.grbTestSetup3.Controls.Add(Me.Loopback3)
        Me.grbTestSetup3.Controls.Add(Me.lblLoopback3)
        Me.grbTestSetup3.Controls.Add(Me.XmtSigTestMode3)
        Me.grbTestSetup3.Controls.Add(Me.lblXmtSigTestMode3)
        Me.grbTestSetup3.Controls.Add(Me.RcvSigTestMode3)
        Me.grbTestSetup3.Controls.Add(Me.lblRcvSigTestMode3)
        Me.grbTestSetup3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup3.Location = New System.Drawing.Point(232, 104)
        Me.grbTestSetup3.Name = "grbTestSetup3"
        Me.grbTestSetup3.Size = New System.Drawing.Size(236, 116)
        Me.grbTestSetup3.TabIndex = 31
        Me.grbTestSetup3.TabStop = False
        Me.grbTestSetup3.Text = " Test Setup "
        '
        'cb1kHz0dBmTone3
        '
        Me.cb1kHz0dBmTone3.BackColor = System.Drawing.SystemColors.Window
        Me.cb1kHz0dBmTone3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb1kHz0dBmTone3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1kHz0dBmTone3.ForeColor = System.Drawing.Color.Black
        Me.cb1kHz0dBmTone3.FormatToType = valrevexComboBox.FormatType.None
        Me.cb1kHz0dBmTone3.Location = New System.Drawing.Point(124, 39)
        Me.cb1kHz0dBmTone3.MaxDropDownItems = 5
        Me.cb1kHz0dBmTone3.Name = "cb1kHz0dBmTone3"
        Me.cb1kHz0dBmTone3.Size = New System.Drawing.Size(106, 21)
        Me.cb1kHz0dBmTone3.TabIndex = 54
        Me.cb1kHz0dBmTone3.ValuesToDiscard = Nothing
        Me.cb1kHz0dBmTone3.ValuesToKeep = Nothing
        Me.cb1kHz0dBmTone3.valrevexDisableText = False
        Me.cb1kHz0dBmTone3.valrevexDpAdditionalValue = Nothing
        Me.cb1kHz0dBmTone3.valrevexDpArrayIndex = 2
        Me.cb1kHz0dBmTone3.valrevexDpMax = 0
        Me.cb1kHz0dBmTone3.valrevexDpMin = 0
        Me.cb1kHz0dBmTone3.valrevexDpName = "1kHz0dBmTone"
        Me.cb1kHz0dBmTone3.valrevexGrpIndex = 1
        '
        'lbl1kHz0dBmTone3
        '
        Me.lbl1kHz0dBmTone3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbl1kHz0dBmTone3.Location = New System.Drawing.Point(7, 39)
        Me.lbl1kHz0dBmTone3.Name = "lbl1kHz0dBmTone3"
        Me.lbl1kHz0dBmTone3.Size = New System.Drawing.Size(139, 21)
        Me.lbl1kHz0dBmTone3.TabIndex = 53
        Me.lbl1kHz0dBmTone3.Text = "1 kHz, 0 dBm0 Tone"
        Me.lbl1kHz0dBmTone3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1kHz0dBmTone3.valrevexDpArrayIndex = 2
        Me.lbl1kHz0dBmTone3.valrevexDpName = "1kHz0dBmTone"
        Me.lbl1kHz0dBmTone3.valrevexGrpIndex = 1
        '
        'Loopback3
        '
        Me.Loopback3.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback3.ForeColor = System.Drawing.Color.Black
        Me.Loopback3.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback3.Location = New System.Drawing.Point(124, 16)
        Me.Loopback3.MaxDropDownItems = 5
        Me.Loopback3.Name = "Loopback3"
        Me.Loopback3.Size = New System.Drawing.Size(106, 21)
        Me.Loopback3.TabIndex = 52
        Me.Loopback3.ValuesToDiscard = Nothing
        Me.Loopback3.ValuesToKeep = Nothing
        Me.Loopback3.valrevexDisableText = False
        Me.Loopback3.valrevexDpAdditionalValue = Nothing
        Me.Loopback3.valrevexDpArrayIndex = 2
        Me.Loopback3.valrevexDpMax = 0
        Me.Loopback3.valrevexDpMin = 0
        Me.Loopback3.valrevexDpName = "Loopback"
        Me.Loopback3.valrevexGrpIndex = 1
        '
        'lblLoopback3
        '
        Me.lblLoopback3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopback3.Location = New System.Drawing.Point(7, 16)
        Me.lblLoopback3.Name = "lblLoopback3"
        Me.lblLoopback3.Size = New System.Drawing.Size(139, 21)
        Me.lblLoopback3.TabIndex = 51
        Me.lblLoopback3.Text = "Loopback"
        Me.lblLoopback3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback3.valrevexDpArrayIndex = 2
        Me.lblLoopback3.valrevexDpName = "Loopback"
        Me.lblLoopback3.valrevexGrpIndex = 1
        '
        'XmtSigTestMode3
        '
        Me.XmtSigTestMode3.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigTestMode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtSigTestMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigTestMode3.ForeColor = System.Drawing.Color.Black
        Me.XmtSigTestMode3.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtSigTestMode3.Location = New System.Drawing.Point(124, 62)
        Me.XmtSigTestMode3.MaxDropDownItems = 5
        Me.XmtSigTestMode3.Name = "XmtSigTestMode3"
        Me.XmtSigTestMode3.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigTestMode3.TabIndex = 23
        Me.XmtSigTestMode3.Text = "-"
        Me.XmtSigTestMode3.ValuesToDiscard = Nothing
        Me.XmtSigTestMode3.ValuesToKeep = Nothing
        Me.XmtSigTestMode3.valrevexDisableText = True
        Me.XmtSigTestMode3.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode3.valrevexDpArrayIndex = 2
        Me.XmtSigTestMode3.valrevexDpMax = 0
        Me.XmtSigTestMode3.valrevexDpMin = 0
        Me.XmtSigTestMode3.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode3.valrevexGrpIndex = 1
        '
        'lblXmtSigTestMode3
        '
        Me.lblXmtSigTestMode3.Enabled = False
        Me.lblXmtSigTestMode3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigTestMode3.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtSigTestMode3.Name = "lblXmtSigTestMode3"
        Me.lblXmtSigTestMode3.Size = New System.Drawing.Size(139, 21)
        Me.lblXmtSigTestMode3.TabIndex = 22
        Me.lblXmtSigTestMode3.Text = "XMT Signaling"
        Me.lblXmtSigTestMode3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigTestMode3.valrevexDpArrayIndex = 2
        Me.lblXmtSigTestMode3.valrevexDpName = "XmtSigTestMode"
        Me.lblXmtSigTestMode3.valrevexGrpIndex = 1
        '
        'RcvSigTestMode3
        '
        Me.RcvSigTestMode3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigTestMode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvSigTestMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigTestMode3.ForeColor = System.Drawing.Color.Black
        Me.RcvSigTestMode3.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvSigTestMode3.Location = New System.Drawing.Point(124, 85)
        Me.RcvSigTestMode3.MaxDropDownItems = 5
        Me.RcvSigTestMode3.Name = "RcvSigTestMode3"
        Me.RcvSigTestMode3.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigTestMode3.TabIndex = 25
        Me.RcvSigTestMode3.Text = "-"
        Me.RcvSigTestMode3.ValuesToDiscard = Nothing
        Me.RcvSigTestMode3.ValuesToKeep = Nothing
        Me.RcvSigTestMode3.valrevexDisableText = True
        Me.RcvSigTestMode3.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode3.valrevexDpArrayIndex = 2
        Me.RcvSigTestMode3.valrevexDpMax = 0
        Me.RcvSigTestMode3.valrevexDpMin = 0
        Me.RcvSigTestMode3.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode3.valrevexGrpIndex = 1
        '
        'lblRcvSigTestMode3
        '
        Me.lblRcvSigTestMode3.Enabled = False
        Me.lblRcvSigTestMode3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigTestMode3.Location = New System.Drawing.Point(7, 85)
        Me.lblRcvSigTestMode3.Name = "lblRcvSigTestMode3"
        Me.lblRcvSigTestMode3.Size = New System.Drawing.Size(139, 21)
        Me.lblRcvSigTestMode3.TabIndex = 24
        Me.lblRcvSigTestMode3.Text = "RCV Signaling"
        Me.lblRcvSigTestMode3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigTestMode3.valrevexDpArrayIndex = 2
        Me.lblRcvSigTestMode3.valrevexDpName = "RcvSigTestMode"
        Me.lblRcvSigTestMode3.valrevexGrpIndex = 1
        '
        'grbSignallingMonitor3
        '
        Me.grbSignallingMonitor3.Controls.Add(Me.E_Status3)
        Me.grbSignallingMonitor3.Controls.Add(Me.M_Status3)
        Me.grbSignallingMonitor3.Controls.Add(Me.lblM_Status3)
        Me.grbSignallingMonitor3.Controls.Add(Me.lblE_Status3)
        Me.grbSignallingMonitor3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignallingMonitor3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignallingMonitor3.Location = New System.Drawing.Point(232, 227)
        Me.grbSignallingMonitor3.Name = "grbSignallingMonitor3"
        Me.grbSignallingMonitor3.Size = New System.Drawing.Size(236, 72)
        Me.grbSignallingMonitor3.TabIndex = 32
        Me.grbSignallingMonitor3.TabStop = False
        Me.grbSignallingMonitor3.Text = " Signaling Monitor"
        '
        'E_Status3
        '
        Me.E_Status3.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status3.ForeColor = System.Drawing.Color.Black
        Me.E_Status3.FormatToType = valrevexLabel.FormatType.None
        Me.E_Status3.Location = New System.Drawing.Point(124, 17)
        Me.E_Status3.Name = "E_Status3"
        Me.E_Status3.Size = New System.Drawing.Size(106, 21)
        Me.E_Status3.TabIndex = 57
        Me.E_Status3.Text = "-"
        Me.E_Status3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status3.valrevexDisableBackColor = False
        Me.E_Status3.valrevexDisableText = True
        Me.E_Status3.valrevexDpArrayIndex = 2
        Me.E_Status3.valrevexDpName = "E_Status"
        Me.E_Status3.valrevexGrpIndex = 1
        '
        'M_Status3
        '
        Me.M_Status3.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status3.ForeColor = System.Drawing.Color.Black
        Me.M_Status3.FormatToType = valrevexLabel.FormatType.None
        Me.M_Status3.Location = New System.Drawing.Point(124, 41)
        Me.M_Status3.Name = "M_Status3"
        Me.M_Status3.Size = New System.Drawing.Size(106, 21)
        Me.M_Status3.TabIndex = 59
        Me.M_Status3.Text = "-"
        Me.M_Status3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status3.valrevexDisableBackColor = False
        Me.M_Status3.valrevexDisableText = True
        Me.M_Status3.valrevexDpArrayIndex = 2
        Me.M_Status3.valrevexDpName = "M_Status"
        Me.M_Status3.valrevexGrpIndex = 1
        '
        'lblM_Status3
        '
        Me.lblM_Status3.Enabled = False
        Me.lblM_Status3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status3.Location = New System.Drawing.Point(9, 42)
        Me.lblM_Status3.Name = "lblM_Status3"
        Me.lblM_Status3.Size = New System.Drawing.Size(137, 21)
        Me.lblM_Status3.TabIndex = 58
        Me.lblM_Status3.Text = "M Lead"
        Me.lblM_Status3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status3.valrevexDpArrayIndex = 2
        Me.lblM_Status3.valrevexDpName = "M_Status"
        Me.lblM_Status3.valrevexGrpIndex = 1
        '
        'lblE_Status3
        '
        Me.lblE_Status3.Enabled = False
        Me.lblE_Status3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status3.Location = New System.Drawing.Point(9, 18)
        Me.lblE_Status3.Name = "lblE_Status3"
        Me.lblE_Status3.Size = New System.Drawing.Size(137, 21)
        Me.lblE_Status3.TabIndex = 56
        Me.lblE_Status3.Text = "E Lead"
        Me.lblE_Status3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status3.valrevexDpArrayIndex = 2
        Me.lblE_Status3.valrevexDpName = "E_Status"
        Me.lblE_Status3.valrevexGrpIndex = 1
        '
        'grbSignalSetup3
        '
        Me.grbSignalSetup3.Controls.Add(Me.OffHookPattern3)
        Me.grbSignalSetup3.Controls.Add(Me.lblOffHookPattern3)
        Me.grbSignalSetup3.Controls.Add(Me.OnHookPattern3)
        Me.grbSignalSetup3.Controls.Add(Me.lblOnHookPattern3)
        Me.grbSignalSetup3.Controls.Add(Me.SignallingType3)
        Me.grbSignalSetup3.Controls.Add(Me.lblSignallingType3)
        Me.grbSignalSetup3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup3.Location = New System.Drawing.Point(232, 6)
        Me.grbSignalSetup3.Name = "grbSignalSetup3"
        Me.grbSignalSetup3.Size = New System.Drawing.Size(236, 92)
        Me.grbSignalSetup3.TabIndex = 29
        Me.grbSignalSetup3.TabStop = False
        Me.grbSignalSetup3.Text = " Signaling Setup "
        '
        'OffHookPattern3
        '
        Me.OffHookPattern3.BackColor = System.Drawing.SystemColors.Control
        Me.OffHookPattern3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OffHookPattern3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffHookPattern3.ForeColor = System.Drawing.Color.Black
        Me.OffHookPattern3.FormatToType = valrevexComboBox.FormatType.None
        Me.OffHookPattern3.Location = New System.Drawing.Point(124, 63)
        Me.OffHookPattern3.MaxDropDownItems = 5
        Me.OffHookPattern3.Name = "OffHookPattern3"
        Me.OffHookPattern3.Size = New System.Drawing.Size(106, 21)
        Me.OffHookPattern3.TabIndex = 21
        Me.OffHookPattern3.Text = "-"
        Me.OffHookPattern3.ValuesToDiscard = Nothing
        Me.OffHookPattern3.ValuesToKeep = Nothing
        Me.OffHookPattern3.valrevexDisableText = True
        Me.OffHookPattern3.valrevexDpAdditionalValue = Nothing
        Me.OffHookPattern3.valrevexDpArrayIndex = 2
        Me.OffHookPattern3.valrevexDpMax = 0
        Me.OffHookPattern3.valrevexDpMin = 0
        Me.OffHookPattern3.valrevexDpName = "OffHookPattern"
        Me.OffHookPattern3.valrevexGrpIndex = 1
        '
        'lblOffHookPattern3
        '
        Me.lblOffHookPattern3.Enabled = False
        Me.lblOffHookPattern3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOffHookPattern3.Location = New System.Drawing.Point(7, 63)
        Me.lblOffHookPattern3.Name = "lblOffHookPattern3"
        Me.lblOffHookPattern3.Size = New System.Drawing.Size(157, 21)
        Me.lblOffHookPattern3.TabIndex = 20
        Me.lblOffHookPattern3.Text = "Off-Hook Pattern"
        Me.lblOffHookPattern3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOffHookPattern3.valrevexDpArrayIndex = 2
        Me.lblOffHookPattern3.valrevexDpName = "OffHookPattern"
        Me.lblOffHookPattern3.valrevexGrpIndex = 1
        '
        'OnHookPattern3
        '
        Me.OnHookPattern3.BackColor = System.Drawing.SystemColors.Control
        Me.OnHookPattern3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple

    End Sub
End Class
