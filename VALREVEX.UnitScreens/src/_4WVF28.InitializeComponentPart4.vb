Partial Public Class _4WVF28
    Inherits UnitBaseControl


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'OnHookPattern3
        '
        Me.OnHookPattern3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnHookPattern3.ForeColor = System.Drawing.Color.Black
        Me.OnHookPattern3.FormatToType = valrevexComboBox.FormatType.None
        Me.OnHookPattern3.Location = New System.Drawing.Point(124, 41)
        Me.OnHookPattern3.MaxDropDownItems = 5
        Me.OnHookPattern3.Name = "OnHookPattern3"
        Me.OnHookPattern3.Size = New System.Drawing.Size(106, 21)
        Me.OnHookPattern3.TabIndex = 19
        Me.OnHookPattern3.Text = "-"
        Me.OnHookPattern3.ValuesToDiscard = Nothing
        Me.OnHookPattern3.ValuesToKeep = Nothing
        Me.OnHookPattern3.valrevexDisableText = True
        Me.OnHookPattern3.valrevexDpAdditionalValue = Nothing
        Me.OnHookPattern3.valrevexDpArrayIndex = 2
        Me.OnHookPattern3.valrevexDpMax = 0
        Me.OnHookPattern3.valrevexDpMin = 0
        Me.OnHookPattern3.valrevexDpName = "OnHookPattern"
        Me.OnHookPattern3.valrevexGrpIndex = 1
        '
        'lblOnHookPattern3
        '
        Me.lblOnHookPattern3.Enabled = False
        Me.lblOnHookPattern3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOnHookPattern3.Location = New System.Drawing.Point(7, 41)
        Me.lblOnHookPattern3.Name = "lblOnHookPattern3"
        Me.lblOnHookPattern3.Size = New System.Drawing.Size(157, 21)
        Me.lblOnHookPattern3.TabIndex = 18
        Me.lblOnHookPattern3.Text = "On-Hook Pattern"
        Me.lblOnHookPattern3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOnHookPattern3.valrevexDpArrayIndex = 2
        Me.lblOnHookPattern3.valrevexDpName = "OnHookPattern"
        Me.lblOnHookPattern3.valrevexGrpIndex = 1
        '
        'SignallingType3
        '
        Me.SignallingType3.BackColor = System.Drawing.SystemColors.Window
        Me.SignallingType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignallingType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignallingType3.ForeColor = System.Drawing.Color.Black
        Me.SignallingType3.FormatToType = valrevexComboBox.FormatType.None
        Me.SignallingType3.Location = New System.Drawing.Point(124, 19)
        Me.SignallingType3.MaxDropDownItems = 5
        Me.SignallingType3.Name = "SignallingType3"
        Me.SignallingType3.Size = New System.Drawing.Size(106, 21)
        Me.SignallingType3.TabIndex = 9
        Me.SignallingType3.ValuesToDiscard = Nothing
        Me.SignallingType3.ValuesToKeep = Nothing
        Me.SignallingType3.valrevexDisableText = False
        Me.SignallingType3.valrevexDpAdditionalValue = Nothing
        Me.SignallingType3.valrevexDpArrayIndex = 2
        Me.SignallingType3.valrevexDpMax = 0
        Me.SignallingType3.valrevexDpMin = 0
        Me.SignallingType3.valrevexDpName = "SignallingType"
        Me.SignallingType3.valrevexGrpIndex = 1
        '
        'lblSignallingType3
        '
        Me.lblSignallingType3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignallingType3.Location = New System.Drawing.Point(7, 19)
        Me.lblSignallingType3.Name = "lblSignallingType3"
        Me.lblSignallingType3.Size = New System.Drawing.Size(157, 21)
        Me.lblSignallingType3.TabIndex = 8
        Me.lblSignallingType3.Text = "Signaling Type"
        Me.lblSignallingType3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingType3.valrevexDpArrayIndex = 2
        Me.lblSignallingType3.valrevexDpName = "SignallingType"
        Me.lblSignallingType3.valrevexGrpIndex = 1
        '
        'tabPort4
        '
        Me.tabPort4.BackColor = System.Drawing.SystemColors.Control
        Me.tabPort4.Controls.Add(Me.grbCircuitAddress4)
        Me.tabPort4.Controls.Add(Me.grbChannelSetup4)
        Me.tabPort4.Controls.Add(Me.grbVFSetup4)
        Me.tabPort4.Controls.Add(Me.grbTestSetup4)
        Me.tabPort4.Controls.Add(Me.grbSignallingMonitor4)
        Me.tabPort4.Controls.Add(Me.grbSignalSetup4)
        Me.tabPort4.Location = New System.Drawing.Point(4, 23)
        Me.tabPort4.Name = "tabPort4"
        Me.tabPort4.Size = New System.Drawing.Size(476, 303)
        Me.tabPort4.TabIndex = 3
        Me.tabPort4.Text = "Port 4"
        '
        'grbCircuitAddress4
        '
        Me.grbCircuitAddress4.Controls.Add(Me.Addressable4)
        Me.grbCircuitAddress4.Controls.Add(Me.XmtAddress4)
        Me.grbCircuitAddress4.Controls.Add(Me.lblXmtAddress4)
        Me.grbCircuitAddress4.Controls.Add(Me.RcvAddress4)
        Me.grbCircuitAddress4.Controls.Add(Me.ExpAddress4)
        Me.grbCircuitAddress4.Controls.Add(Me.lblExpAddress4)
        Me.grbCircuitAddress4.Controls.Add(Me.lblRcvAddress4)
        Me.grbCircuitAddress4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCircuitAddress4.Location = New System.Drawing.Point(3, 174)
        Me.grbCircuitAddress4.Name = "grbCircuitAddress4"
        Me.grbCircuitAddress4.Size = New System.Drawing.Size(223, 125)
        Me.grbCircuitAddress4.TabIndex = 33
        Me.grbCircuitAddress4.TabStop = False
        Me.grbCircuitAddress4.Text = " Circuit Address"
        '
        'Addressable4
        '
        Me.Addressable4.BackColor = System.Drawing.SystemColors.Window
        Me.Addressable4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Addressable4.Checked = True
        Me.Addressable4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Addressable4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addressable4.ForeColor = System.Drawing.Color.Black
        Me.Addressable4.Location = New System.Drawing.Point(8, 19)
        Me.Addressable4.Name = "Addressable4"
        Me.Addressable4.Size = New System.Drawing.Size(154, 21)
        Me.Addressable4.TabIndex = 26
        Me.Addressable4.Text = "Enable Circuit Address"
        Me.Addressable4.UseVisualStyleBackColor = False
        Me.Addressable4.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable4.valrevexDisableBackColor = False
        Me.Addressable4.valrevexDisableText = False
        Me.Addressable4.valrevexDpArrayIndex = 3
        Me.Addressable4.valrevexDpName = "Addressable"
        Me.Addressable4.valrevexGrpIndex = 1
        '
        'XmtAddress4
        '
        Me.XmtAddress4.BackColor = System.Drawing.SystemColors.Control
        Me.XmtAddress4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtAddress4.ForeColor = System.Drawing.SystemColors.Control
        Me.XmtAddress4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.XmtAddress4.Location = New System.Drawing.Point(134, 43)
        Me.XmtAddress4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtAddress4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtAddress4.Name = "XmtAddress4"
        Me.XmtAddress4.ReadOnly = True
        Me.XmtAddress4.Size = New System.Drawing.Size(80, 21)
        Me.XmtAddress4.TabIndex = 7
        Me.XmtAddress4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtAddress4.valrevexDisableText = True
        Me.XmtAddress4.valrevexDpArrayIndex = 3
        Me.XmtAddress4.valrevexDpMax = 4095
        Me.XmtAddress4.valrevexDpMin = 1
        Me.XmtAddress4.valrevexDpName = "XmtAddress"
        Me.XmtAddress4.valrevexGrpIndex = 1
        '
        'lblXmtAddress4
        '
        Me.lblXmtAddress4.Enabled = False
        Me.lblXmtAddress4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtAddress4.Location = New System.Drawing.Point(8, 43)
        Me.lblXmtAddress4.Name = "lblXmtAddress4"
        Me.lblXmtAddress4.Size = New System.Drawing.Size(185, 21)
        Me.lblXmtAddress4.TabIndex = 6
        Me.lblXmtAddress4.Text = "Transmit Address"
        Me.lblXmtAddress4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtAddress4.valrevexDpArrayIndex = 3
        Me.lblXmtAddress4.valrevexDpName = "XmtAddress"
        Me.lblXmtAddress4.valrevexGrpIndex = 1
        '
        'RcvAddress4
        '
        Me.RcvAddress4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvAddress4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvAddress4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvAddress4.ForeColor = System.Drawing.Color.Black
        Me.RcvAddress4.FormatToType = valrevexLabel.FormatType.None
        Me.RcvAddress4.Location = New System.Drawing.Point(134, 91)
        Me.RcvAddress4.Name = "RcvAddress4"
        Me.RcvAddress4.Size = New System.Drawing.Size(80, 21)
        Me.RcvAddress4.TabIndex = 11
        Me.RcvAddress4.Text = "-"
        Me.RcvAddress4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvAddress4.valrevexDisableBackColor = True
        Me.RcvAddress4.valrevexDisableText = True
        Me.RcvAddress4.valrevexDpArrayIndex = 3
        Me.RcvAddress4.valrevexDpName = "RcvAddress"
        Me.RcvAddress4.valrevexGrpIndex = 1
        '
        'ExpAddress4
        '
        Me.ExpAddress4.BackColor = System.Drawing.SystemColors.Control
        Me.ExpAddress4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpAddress4.ForeColor = System.Drawing.SystemColors.Control
        Me.ExpAddress4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ExpAddress4.Location = New System.Drawing.Point(134, 67)
        Me.ExpAddress4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ExpAddress4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ExpAddress4.Name = "ExpAddress4"
        Me.ExpAddress4.ReadOnly = True
        Me.ExpAddress4.Size = New System.Drawing.Size(80, 21)
        Me.ExpAddress4.TabIndex = 9
        Me.ExpAddress4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpAddress4.valrevexDisableText = True
        Me.ExpAddress4.valrevexDpArrayIndex = 3
        Me.ExpAddress4.valrevexDpMax = 4095
        Me.ExpAddress4.valrevexDpMin = 1
        Me.ExpAddress4.valrevexDpName = "ExpAddress"
        Me.ExpAddress4.valrevexGrpIndex = 1
        '
        'lblExpAddress4
        '
        Me.lblExpAddress4.Enabled = False
        Me.lblExpAddress4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpAddress4.Location = New System.Drawing.Point(8, 67)
        Me.lblExpAddress4.Name = "lblExpAddress4"
        Me.lblExpAddress4.Size = New System.Drawing.Size(185, 21)
        Me.lblExpAddress4.TabIndex = 8
        Me.lblExpAddress4.Text = "Expected Address"
        Me.lblExpAddress4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpAddress4.valrevexDpArrayIndex = 3
        Me.lblExpAddress4.valrevexDpName = "ExpAddress"
        Me.lblExpAddress4.valrevexGrpIndex = 1
        '
        'lblRcvAddress4
        '
        Me.lblRcvAddress4.Enabled = False
        Me.lblRcvAddress4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvAddress4.Location = New System.Drawing.Point(8, 91)
        Me.lblRcvAddress4.Name = "lblRcvAddress4"
        Me.lblRcvAddress4.Size = New System.Drawing.Size(185, 21)
        Me.lblRcvAddress4.TabIndex = 10
        Me.lblRcvAddress4.Text = "Received Address"
        Me.lblRcvAddress4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvAddress4.valrevexDpArrayIndex = 3
        Me.lblRcvAddress4.valrevexDpName = "RcvAddress"
        Me.lblRcvAddress4.valrevexGrpIndex = 1
        '
        'grbChannelSetup4
        '
        Me.grbChannelSetup4.Controls.Add(Me.PCMcode4)
        Me.grbChannelSetup4.Controls.Add(Me.lblPCMcode4)
        Me.grbChannelSetup4.Controls.Add(Me.Channel4)
        Me.grbChannelSetup4.Controls.Add(Me.lblChannel4)
        Me.grbChannelSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup4.Location = New System.Drawing.Point(3, 6)
        Me.grbChannelSetup4.Name = "grbChannelSetup4"
        Me.grbChannelSetup4.Size = New System.Drawing.Size(223, 72)
        Me.grbChannelSetup4.TabIndex = 28
        Me.grbChannelSetup4.TabStop = False
        Me.grbChannelSetup4.Text = " Channel Setup "
        '
        'PCMcode4
        '
        Me.PCMcode4.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcode4.ForeColor = System.Drawing.Color.Black
        Me.PCMcode4.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcode4.Location = New System.Drawing.Point(118, 43)
        Me.PCMcode4.MaxDropDownItems = 5
        Me.PCMcode4.Name = "PCMcode4"
        Me.PCMcode4.Size = New System.Drawing.Size(98, 21)
        Me.PCMcode4.TabIndex = 6
        Me.PCMcode4.ValuesToDiscard = Nothing
        Me.PCMcode4.ValuesToKeep = Nothing
        Me.PCMcode4.valrevexDisableText = False
        Me.PCMcode4.valrevexDpAdditionalValue = Nothing
        Me.PCMcode4.valrevexDpMax = 0
        Me.PCMcode4.valrevexDpMin = 0
        Me.PCMcode4.valrevexDpName = "PCMcode"
        Me.PCMcode4.valrevexGrpIndex = 1
        '
        'lblPCMcode4
        '
        Me.lblPCMcode4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcode4.Location = New System.Drawing.Point(7, 43)
        Me.lblPCMcode4.Name = "lblPCMcode4"
        Me.lblPCMcode4.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcode4.TabIndex = 5
        Me.lblPCMcode4.Text = "PCM Companding"
        Me.lblPCMcode4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcode4.valrevexDpName = "PCMcode"
        Me.lblPCMcode4.valrevexGrpIndex = 1
        '
        'Channel4
        '
        Me.Channel4.BackColor = System.Drawing.SystemColors.Window
        Me.Channel4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel4.ForeColor = System.Drawing.Color.Black
        Me.Channel4.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel4.Location = New System.Drawing.Point(118, 19)
        Me.Channel4.MaxDropDownItems = 26
        Me.Channel4.Name = "Channel4"
        Me.Channel4.Size = New System.Drawing.Size(98, 21)
        Me.Channel4.TabIndex = 4
        Me.Channel4.ValuesToDiscard = Nothing
        Me.Channel4.ValuesToKeep = Nothing
        Me.Channel4.valrevexDisableText = False
        Me.Channel4.valrevexDpAdditionalValue = "-"
        Me.Channel4.valrevexDpArrayIndex = 3
        Me.Channel4.valrevexDpFillType = 1
        Me.Channel4.valrevexDpMax = 24
        Me.Channel4.valrevexDpMin = 1
        Me.Channel4.valrevexDpName = "Channel"
        Me.Channel4.valrevexGrpIndex = 1
        '
        'lblChannel4
        '
        Me.lblChannel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel4.Location = New System.Drawing.Point(7, 19)
        Me.lblChannel4.Name = "lblChannel4"
        Me.lblChannel4.Size = New System.Drawing.Size(160, 21)
        Me.lblChannel4.TabIndex = 3
        Me.lblChannel4.Text = "Channel "
        Me.lblChannel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel4.valrevexDpArrayIndex = 3
        Me.lblChannel4.valrevexDpName = "Channel"
        Me.lblChannel4.valrevexGrpIndex = 1
        '
        'grbVFSetup4
        '
        Me.grbVFSetup4.Controls.Add(Me.RcvLevel4)
        Me.grbVFSetup4.Controls.Add(Me.XmtLevel4)
        Me.grbVFSetup4.Controls.Add(Me.lblRcvLevel4)
        Me.grbVFSetup4.Controls.Add(Me.lblXmtLevel4)
        Me.grbVFSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup4.Location = New System.Drawing.Point(3, 87)
        Me.grbVFSetup4.Name = "grbVFSetup4"
        Me.grbVFSetup4.Size = New System.Drawing.Size(223, 77)
        Me.grbVFSetup4.TabIndex = 30
        Me.grbVFSetup4.TabStop = False
        Me.grbVFSetup4.Text = " VF Setup "
        '
        'RcvLevel4
        '
        Me.RcvLevel4.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel4.DecimalPlaces = 1
        Me.RcvLevel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel4.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel4.Location = New System.Drawing.Point(142, 42)
        Me.RcvLevel4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel4.Name = "RcvLevel4"
        Me.RcvLevel4.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevel4.TabIndex = 16
        Me.RcvLevel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel4.valrevexDisableText = False
        Me.RcvLevel4.valrevexDpArrayIndex = 3
        Me.RcvLevel4.valrevexDpMax = 13.0!
        Me.RcvLevel4.valrevexDpMin = -11.0!
        Me.RcvLevel4.valrevexDpName = "RcvLevel"
        Me.RcvLevel4.valrevexGrpIndex = 1
        '
        'XmtLevel4
        '
        Me.XmtLevel4.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevel4.DecimalPlaces = 1
        Me.XmtLevel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel4.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevel4.Location = New System.Drawing.Point(142, 18)
        Me.XmtLevel4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel4.Name = "XmtLevel4"
        Me.XmtLevel4.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevel4.TabIndex = 14
        Me.XmtLevel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel4.valrevexDisableText = False
        Me.XmtLevel4.valrevexDpArrayIndex = 3
        Me.XmtLevel4.valrevexDpMax = 6.5!
        Me.XmtLevel4.valrevexDpMin = -17.5!
        Me.XmtLevel4.valrevexDpName = "XmtLevel"
        Me.XmtLevel4.valrevexGrpIndex = 1
        '
        'lblRcvLevel4
        '
        Me.lblRcvLevel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevel4.Location = New System.Drawing.Point(7, 42)
        Me.lblRcvLevel4.Name = "lblRcvLevel4"
        Me.lblRcvLevel4.Size = New System.Drawing.Size(152, 21)
        Me.lblRcvLevel4.TabIndex = 15
        Me.lblRcvLevel4.Text = "Receive Level [dBm]"
        Me.lblRcvLevel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel4.valrevexDpArrayIndex = 3
        Me.lblRcvLevel4.valrevexDpName = "RcvLevel"
        Me.lblRcvLevel4.valrevexGrpIndex = 1
        '
        'lblXmtLevel4
        '
        Me.lblXmtLevel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevel4.Location = New System.Drawing.Point(7, 18)
        Me.lblXmtLevel4.Name = "lblXmtLevel4"
        Me.lblXmtLevel4.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevel4.TabIndex = 13
        Me.lblXmtLevel4.Text = "Transmit Level [dBm]"
        Me.lblXmtLevel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel4.valrevexDpArrayIndex = 3
        Me.lblXmtLevel4.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel4.valrevexGrpIndex = 1
        '
        'grbTestSetup4
        '
        Me.grbTestSetup4.Controls.Add(Me.cb1kHz0dBmTone4)
        Me.grbTestSetup4.Controls.Add(Me.lbl1kHz0dBmTone4)
        Me.grbTestSetup4.Controls.Add(Me.Loopback4)
        Me.grbTestSetup4.Controls.Add(Me.lblLoopback4)
        Me.grbTestSetup4.Controls.Add(Me.XmtSigTestMode4)
        Me.grbTestSetup4.Controls.Add(Me.lblXmtSigTestMode4)
        Me.grbTestSetup4.Controls.Add(Me.RcvSigTestMode4)
        Me.grbTestSetup4.Controls.Add(Me.lblRcvSigTestMode4)
        Me.grbTestSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup4.Location = New System.Drawing.Point(232, 104)
        Me.grbTestSetup4.Name = "grbTestSetup4"
        Me.grbTestSetup4.Size = New System.Drawing.Size(236, 116)
        Me.grbTestSetup4.TabIndex = 31
        Me.grbTestSetup4.TabStop = False
        Me.grbTestSetup4.Text = " Test Setup "
        '
        'cb1kHz0dBmTone4
        '
        Me.cb1kHz0dBmTone4.BackColor = System.Drawing.SystemColors.Window
        Me.cb1kHz0dBmTone4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb1kHz0dBmTone4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1kHz0dBmTone4.ForeColor = System.Drawing.Color.Black
        Me.cb1kHz0dBmTone4.FormatToType = valrevexComboBox.FormatType.None
        Me.cb1kHz0dBmTone4.Location = New System.Drawing.Point(124, 39)
        Me.cb1kHz0dBmTone4.MaxDropDownItems = 5
        Me.cb1kHz0dBmTone4.Name = "cb1kHz0dBmTone4"
        Me.cb1kHz0dBmTone4.Size = New System.Drawing.Size(106, 21)
        Me.cb1kHz0dBmTone4.TabIndex = 54
        Me.cb1kHz0dBmTone4.ValuesToDiscard = Nothing
        Me.cb1kHz0dBmTone4.ValuesToKeep = Nothing
        Me.cb1kHz0dBmTone4.valrevexDisableText = False
        Me.cb1kHz0dBmTone4.valrevexDpAdditionalValue = Nothing
        Me.cb1kHz0dBmTone4.valrevexDpArrayIndex = 3
        Me.cb1kHz0dBmTone4.valrevexDpMax = 0
        Me.cb1kHz0dBmTone4.valrevexDpMin = 0
        Me.cb1kHz0dBmTone4.valrevexDpName = "1kHz0dBmTone"
        Me.cb1kHz0dBmTone4.valrevexGrpIndex = 1
        '
        'lbl1kHz0dBmTone4
        '
        Me.lbl1kHz0dBmTone4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbl1kHz0dBmTone4.Location = New System.Drawing.Point(7, 39)
        Me.lbl1kHz0dBmTone4.Name = "lbl1kHz0dBmTone4"
        Me.lbl1kHz0dBmTone4.Size = New System.Drawing.Size(139, 21)
        Me.lbl1kHz0dBmTone4.TabIndex = 53
        Me.lbl1kHz0dBmTone4.Text = "1 kHz, 0 dBm0 Tone"
        Me.lbl1kHz0dBmTone4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1kHz0dBmTone4.valrevexDpArrayIndex = 3
        Me.lbl1kHz0dBmTone4.valrevexDpName = "1kHz0dBmTone"
        Me.lbl1kHz0dBmTone4.valrevexGrpIndex = 1
        '
        'Loopback4
        '
        Me.Loopback4.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback4.ForeColor = System.Drawing.Color.Black
        Me.Loopback4.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback4.Location = New System.Drawing.Point(124, 16)
        Me.Loopback4.MaxDropDownItems = 5
        Me.Loopback4.Name = "Loopback4"
        Me.Loopback4.Size = New System.Drawing.Size(106, 21)
        Me.Loopback4.TabIndex = 52
        Me.Loopback4.ValuesToDiscard = Nothing
        Me.Loopback4.ValuesToKeep = Nothing
        Me.Loopback4.valrevexDisableText = False
        Me.Loopback4.valrevexDpAdditionalValue = Nothing
        Me.Loopback4.valrevexDpArrayIndex = 3
        Me.Loopback4.valrevexDpMax = 0
        Me.Loopback4.valrevexDpMin = 0
        Me.Loopback4.valrevexDpName = "Loopback"
        Me.Loopback4.valrevexGrpIndex = 1
        '
        'lblLoopback4
        '
        Me.lblLoopback4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopback4.Location = New System.Drawing.Point(7, 16)
        Me.lblLoopback4.Name = "lblLoopback4"
        Me.lblLoopback4.Size = New System.Drawing.Size(139, 21)
        Me.lblLoopback4.TabIndex = 51
        Me.lblLoopback4.Text = "Loopback"
        Me.lblLoopback4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback4.valrevexDpArrayIndex = 3
        Me.lblLoopback4.valrevexDpName = "Loopback"
        Me.lblLoopback4.valrevexGrpIndex = 1
        '
        'XmtSigTestMode4
        '
        Me.XmtSigTestMode4.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigTestMode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtSigTestMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigTestMode4.ForeColor = System.Drawing.Color.Black
        Me.XmtSigTestMode4.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtSigTestMode4.Location = New System.Drawing.Point(124, 62)
        Me.XmtSigTestMode4.MaxDropDownItems = 5
        Me.XmtSigTestMode4.Name = "XmtSigTestMode4"
        Me.XmtSigTestMode4.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigTestMode4.TabIndex = 23
        Me.XmtSigTestMode4.Text = "-"
        Me.XmtSigTestMode4.ValuesToDiscard = Nothing
        Me.XmtSigTestMode4.ValuesToKeep = Nothing
        Me.XmtSigTestMode4.valrevexDisableText = True
        Me.XmtSigTestMode4.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode4.valrevexDpArrayIndex = 3
        Me.XmtSigTestMode4.valrevexDpMax = 0
        Me.XmtSigTestMode4.valrevexDpMin = 0
        Me.XmtSigTestMode4.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode4.valrevexGrpIndex = 1
        '
        'lblXmtSigTestMode4
        '
        Me.lblXmtSigTestMode4.Enabled = False
        Me.lblXmtSigTestMode4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigTestMode4.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtSigTestMode4.Name = "lblXmtSigTestMode4"
        Me.lblXmtSigTestMode4.Size = New System.Drawing.Size(139, 21)
        Me.lblXmtSigTestMode4.TabIndex = 22
        Me.lblXmtSigTestMode4.Text = "XMT Signaling"
        Me.lblXmtSigTestMode4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigTestMode4.valrevexDpArrayIndex = 3
        Me.lblXmtSigTestMode4.valrevexDpName = "XmtSigTestMode"
        Me.lblXmtSigTestMode4.valrevexGrpIndex = 1
        '
        'RcvSigTestMode4
        '
        Me.RcvSigTestMode4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigTestMode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvSigTestMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigTestMode4.ForeColor = System.Drawing.Color.Black
        Me.RcvSigTestMode4.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvSigTestMode4.Location = New System.Drawing.Point(124, 85)
        Me.RcvSigTestMode4.MaxDropDownItems = 5
        Me.RcvSigTestMode4.Name = "RcvSigTestMode4"
        Me.RcvSigTestMode4.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigTestMode4.TabIndex = 25
        Me.RcvSigTestMode4.Text = "-"
        Me.RcvSigTestMode4.ValuesToDiscard = Nothing
        Me.RcvSigTestMode4.ValuesToKeep = Nothing
        Me.RcvSigTestMode4.valrevexDisableText = True
        Me.RcvSigTestMode4.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode4.valrevexDpArrayIndex = 3
        Me.RcvSigTestMode4.valrevexDpMax = 0
        Me.RcvSigTestMode4.valrevexDpMin = 0
        Me.RcvSigTestMode4.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode4.valrevexGrpIndex = 1
        '
        'lblRcvSigTestMode4
        '
        Me.lblRcvSigTestMode4.Enabled = False
        Me.lblRcvSigTestMode4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigTestMode4.Location = New System.Drawing.Point(7, 85)
        Me.lblRcvSigTestMode4.Name = "lblRcvSigTestMode4"
        Me.lblRcvSigTestMode4.Size = New System.Drawing.Size(139, 21)
        Me.lblRcvSigTestMode4.TabIndex = 24
        Me.lblRcvSigTestMode4.Text = "RCV Signaling"
        Me.lblRcvSigTestMode4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigTestMode4.valrevexDpArrayIndex = 3
        Me.lblRcvSigTestMode4.valrevexDpName = "RcvSigTestMode"
        Me.lblRcvSigTestMode4.valrevexGrpIndex = 1
        '
        'grbSignallingMonitor4
        '
        Me.grbSignallingMonitor4.Controls.Add(Me.E_Status4)
        Me.grbSignallingMonitor4.Controls.Add(Me.M_Status4)
        Me.grbSignallingMonitor4.Controls.Add(Me.lblM_Status4)
        Me.grbSignallingMonitor4.Controls.Add(Me.lblE_Status4)
        Me.grbSignallingMonitor4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignallingMonitor4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignallingMonitor4.Location = New System.Drawing.Point(232, 227)
        Me.grbSignallingMonitor4.Name = "grbSignallingMonitor4"
        Me.grbSignallingMonitor4.Size = New System.Drawing.Size(236, 72)
        Me.grbSignallingMonitor4.TabIndex = 32
        Me.grbSignallingMonitor4.TabStop = False
        Me.grbSignallingMonitor4.Text = " Signaling Monitor"
        '
        'E_Status4
        '
        Me.E_Status4.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status4.ForeColor = System.Drawing.Color.Black
        Me.E_Status4.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.E_Status4.Location = New System.Drawing.Point(124, 17)
        Me.E_Status4.Name = "E_Status4"
        Me.E_Status4.Size = New System.Drawing.Size(106, 21)
        Me.E_Status4.TabIndex = 57
        Me.E_Status4.Text = "-"
        Me.E_Status4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status4.valrevexDisableBackColor = False
        Me.E_Status4.valrevexDisableText = True
        Me.E_Status4.valrevexDpArrayIndex = 3
        Me.E_Status4.valrevexDpName = "E_Status"
        Me.E_Status4.valrevexGrpIndex = 1
        '
        'M_Status4
        '
        Me.M_Status4.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status4.ForeColor = System.Drawing.Color.Black
        Me.M_Status4.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.M_Status4.Location = New System.Drawing.Point(124, 41)
        Me.M_Status4.Name = "M_Status4"
        Me.M_Status4.Size = New System.Drawing.Size(106, 21)
        Me.M_Status4.TabIndex = 59
        Me.M_Status4.Text = "-"
        Me.M_Status4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status4.valrevexDisableBackColor = False
        Me.M_Status4.valrevexDisableText = True
        Me.M_Status4.valrevexDpArrayIndex = 3
        Me.M_Status4.valrevexDpName = "M_Status"
        Me.M_Status4.valrevexGrpIndex = 1
        '
        'lblM_Status4
        '
        Me.lblM_Status4.Enabled = False
        Me.lblM_Status4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status4.Location = New System.Drawing.Point(9, 42)
        Me.lblM_Status4.Name = "lblM_Status4"
        Me.lblM_Status4.Size = New System.Drawing.Size(137, 21)
        Me.lblM_Status4.TabIndex = 58
        Me.lblM_Status4.Text = "M Lead"
        Me.lblM_Status4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status4.valrevexDpArrayIndex = 3
        Me.lblM_Status4.valrevexDpName = "M_Status"
        Me.lblM_Status4.valrevexGrpIndex = 1
        '
        'lblE_Status4
        '
        Me.lblE_Status4.Enabled = False
        Me.lblE_Status4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status4.Location = New System.Drawing.Point(9, 18)
        Me.lblE_Status4.Name = "lblE_Status4"
        Me.lblE_Status4.Size = New System.Drawing.Size(137, 21)
        Me.lblE_Status4.TabIndex = 56
        Me.lblE_Status4.Text = "E Lead"
        Me.lblE_Status4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status4.valrevexDpArrayIndex = 3
        Me.lblE_Status4.valrevexDpName = "E_Status"
        Me.lblE_Status4.valrevexGrpIndex = 1
        '
        'grbSignalSetup4
        '
        Me.grbSignalSetup4.Controls.Add(Me.OffHookPattern4)
        Me.grbSignalSetup4.Controls.Add(Me.lblOffHookPattern4)
        Me.grbSignalSetup4.Controls.Add(Me.OnHookPattern4)
        Me.grbSignalSetup4.Controls.Add(Me.lblOnHookPattern4)
        Me.grbSignalSetup4.Controls.Add(Me.SignallingType4)
        Me.grbSignalSetup4.Controls.Add(Me.lblSignallingType4)
        Me.grbSignalSetup4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup4.Location = New System.Drawing.Point(232, 6)
        Me.grbSignalSetup4.Name = "grbSignalSetup4"
        Me.grbSignalSetup4.Size = New System.Drawing.Size(236, 92)
        Me.grbSignalSetup4.TabIndex = 29
        Me.grbSignalSetup4.TabStop = False
        Me.grbSignalSetup4.Text = " Signaling Setup "
        '
        'OffHookPattern4
        '
        Me.OffHookPattern4.BackColor = System.Drawing.SystemColors.Control
        Me.OffHookPattern4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OffHookPattern4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffHookPattern4.ForeColor = System.Drawing.Color.Black
        Me.OffHookPattern4.FormatToType = valrevexComboBox.FormatType.None
        Me.OffHookPattern4.Location = New System.Drawing.Point(124, 63)
        Me.OffHookPattern4.MaxDropDownItems = 5
        Me.OffHookPattern4.Name = "OffHookPattern4"
        Me.OffHookPattern4.Size = New System.Drawing.Size(106, 21)
        Me.OffHookPattern4.TabIndex = 21
        Me.OffHookPattern4.Text = "-"
        Me.OffHookPattern4.ValuesToDiscard = Nothing
        Me.OffHookPattern4.ValuesToKeep = Nothing
        Me.OffHookPattern4.valrevexDisableText = True
        Me.OffHookPattern4.valrevexDpAdditionalValue = Nothing
        Me.OffHookPattern4.valrevexDpArrayIndex = 3
        Me.OffHookPattern4.valrevexDpMax = 0
        Me.OffHookPattern4.valrevexDpMin = 0
        Me.OffHookPattern4.valrevexDpName = "OffHookPattern"
        Me.OffHookPattern4.valrevexGrpIndex = 1
        '
        'lblOffHookPattern4
        '
        Me.lblOffHookPattern4.Enabled = False
        Me.lblOffHookPattern4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOffHookPattern4.Location = New System.Drawing.Point(7, 63)
        Me.lblOffHookPattern4.Name = "lblOffHookPattern4"
        Me.lblOffHookPattern4.Size = New System.Drawing.Size(157, 21)
        Me.lblOffHookPattern4.TabIndex = 20
        Me.lblOffHookPattern4.Text = "Off-Hook Pattern"
        Me.lblOffHookPattern4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOffHookPattern4.valrevexDpArrayIndex = 3
        Me.lblOffHookPattern4.valrevexDpName = "OffHookPattern"
        Me.lblOffHookPattern4.valrevexGrpIndex = 1
        '
        'OnHookPattern4
        '
        Me.OnHookPattern4.BackColor = System.Drawing.SystemColors.Control
        Me.OnHookPattern4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OnHookPattern4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnHookPattern4.ForeColor = System.Drawing.Color.Black
        Me.OnHookPattern4.FormatToType = valrevexComboBox.FormatType.None
        Me.OnHookPattern4.Location = New System.Drawing.Point(124, 41)
        Me.OnHookPattern4.MaxDropDownItems = 5
        Me.OnHookPattern4.Name = "OnHookPattern4"
        Me.OnHookPattern4.Size = New System.Drawing.Size(106, 21)
        Me.OnHookPattern4.TabIndex = 19
        Me.OnHookPattern4.Text = "-"
        Me.OnHookPattern4.ValuesToDiscard = Nothing
        Me.OnHookPattern4.ValuesToKeep = Nothing
        Me.OnHookPattern4.valrevexDisableText = True
        Me.OnHookPattern4.valrevexDpAdditionalValue = Nothing
        Me.OnHookPattern4.valrevexDpArrayIndex = 3
        Me.OnHookPattern4.valrevexDpMax = 0
        Me.OnHookPattern4.valrevexDpMin = 0
        Me.OnHookPattern4.valrevexDpName = "OnHookPattern"
        Me.OnHookPattern4.valrevexGrpIndex = 1
        '
        'lblOnHookPattern4
        '
        Me.lblOnHookPattern4.Enabled = False
        Me.lblOnHookPattern4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOnHookPattern4.Location = New System.Drawing.Point(7, 41)
        Me.lblOnHookPattern4.Name = "lblOnHookPattern4"
        Me.lblOnHookPattern4.Size = New System.Drawing.Size(157, 21)
        Me.lblOnHookPattern4.TabIndex = 18
        Me.lblOnHookPattern4.Text = "On-Hook Pattern"
        Me.lblOnHookPattern4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOnHookPattern4.valrevexDpArrayIndex = 3
        Me.lblOnHookPattern4.valrevexDpName = "OnHookPattern"
        Me.lblOnHookPattern4.valrevexGrpIndex = 1
        '
        'SignallingType4
        '
        Me.SignallingType4.BackColor = System.Drawing.SystemColors.Window
        Me.SignallingType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignallingType4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignallingType4.ForeColor = System.Drawing.Color.Black
        Me.SignallingType4.FormatToType = valrevexComboBox.FormatType.None
        Me.SignallingType4.Location = New System.Drawing.Point(124, 19)
        Me.SignallingType4.MaxDropDownItems = 5
        Me.SignallingType4.Name = "SignallingType4"
        Me.SignallingType4.Size = New System.Drawing.Size(106, 21)
        Me.SignallingType4.TabIndex = 9
        Me.SignallingType4.ValuesToDiscard = Nothing
        Me.SignallingType4.ValuesToKeep = Nothing
        Me.SignallingType4.valrevexDisableText = False
        Me.SignallingType4.valrevexDpAdditionalValue = Nothing
        Me.SignallingType4.valrevexDpArrayIndex = 3
        Me.SignallingType4.valrevexDpMax = 0
        Me.SignallingType4.valrevexDpMin = 0
        Me.SignallingType4.valrevexDpName = "SignallingType"
        Me.SignallingType4.valrevexGrpIndex = 1
        '
        'lblSignallingType4
        '
        Me.lblSignallingType4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignallingType4.Location = New System.Drawing.Point(7, 19)
        Me.lblSignallingType4.Name = "lblSignallingType4"
        Me.lblSignallingType4.Size = New System.Drawing.Size(157, 21)
        Me.lblSignallingType4.TabIndex = 8
        Me.lblSignallingType4.Text = "Signaling Type"
        Me.lblSignallingType4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingType4.valrevexDpArrayIndex = 3
        Me.lblSignallingType4.valrevexDpName = "SignallingType"
        Me.lblSignallingType4.valrevexGrpIndex = 1
        '
        'tabFirmware
        '
        Me.tabFirmware.BackColor = System.Drawing.SystemColors.Control
        Me.tabFirmware.Controls.Add(Me.grbFirmware)
        Me.tabFirmware.Location = New System.Drawing.Point(4, 23)
        Me.tabFirmware.Name = "tabFirmware"
        Me.tabFirmware.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFirmware.Size = New System.Drawing.Size(487, 409)
        Me.tabFirmware.TabIndex = 1
        Me.tabFirmware.Text = "Firmware"
        '
        'grbFirmware
        '
        Me.grbFirmware.Controls.Add(Me.grbPackage2)
        Me.grbFirmware.Controls.Add(Me.grbPackage1)
        Me.grbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFirmware.Location = New System.Drawing.Point(6, 22)
        Me.grbFirmware.Name = "grbFirmware"
        Me.grbFirmware.Size = New System.Drawing.Size(460, 166)
        Me.grbFirmware.TabIndex = 443
        Me.grbFirmware.TabStop = False
        Me.grbFirmware.Text = " Firmware "
        '
        'grbPackage2
        '
        Me.grbPackage2.Controls.Add(Me.BootPackage2)
        Me.grbPackage2.Controls.Add(Me.Reboot2)
        Me.grbPackage2.Controls.Add(Me.Package2Status)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Status)
        Me.grbPackage2.Controls.Add(Me.Package2Version)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Version)
        Me.grbPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage2.Location = New System.Drawing.Point(236, 32)
        Me.grbPackage2.Name = "grbPackage2"
        Me.grbPackage2.Size = New System.Drawing.Size(216, 111)
        Me.grbPackage2.TabIndex = 444
        Me.grbPackage2.TabStop = False
        Me.grbPackage2.Text = "Package 2"
        '
        'BootPackage2
        '
        Me.BootPackage2.Appearance = System.Windows.Forms.Appearance.Button
    End Sub

End Class
