Partial Public Class _4WVF28
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'SignallingType1
        '
        DirectCast(Me.SignallingType1, Global.System.Windows.Forms.ComboBox).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.SignallingType1, Global.System.Windows.Forms.ComboBox).DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.SignallingType1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.SignallingType1, Global.System.Windows.Forms.ComboBox).ForeColor = Global.System.Drawing.Color.Black
        Me.SignallingType1.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.SignallingType1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(124, 19)
        DirectCast(Me.SignallingType1, Global.System.Windows.Forms.ComboBox).MaxDropDownItems = 5
        CType(Me.SignallingType1, Global.System.Windows.Forms.Control).Name = "SignallingType1"
        CType(Me.SignallingType1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(106, 21)
        CType(Me.SignallingType1, Global.System.Windows.Forms.Control).TabIndex = 9
        Me.SignallingType1.ValuesToDiscard = Nothing
        Me.SignallingType1.ValuesToKeep = Nothing
        Me.SignallingType1.valrevexDisableText = False
        Me.SignallingType1.valrevexDpAdditionalValue = Nothing
        Me.SignallingType1.valrevexDpMax = 0
        Me.SignallingType1.valrevexDpMin = 0
        Me.SignallingType1.valrevexDpName = "SignallingType"
        Me.SignallingType1.valrevexGrpIndex = 1S
        '
        'lblSignallingType1
        '
        CType(Me.lblSignallingType1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblSignallingType1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 19)
        CType(Me.lblSignallingType1, Global.System.Windows.Forms.Control).Name = "lblSignallingType1"
        CType(Me.lblSignallingType1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(157, 21)
        CType(Me.lblSignallingType1, Global.System.Windows.Forms.Control).TabIndex = 8
        DirectCast(Me.lblSignallingType1, Global.System.Windows.Forms.Label).Text = "Signaling Type"
        DirectCast(Me.lblSignallingType1, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingType1.valrevexDpName = "SignallingType"
        Me.lblSignallingType1.valrevexGrpIndex = 1S
        '
        'grbVFSetup1
        '
        Me.grbVFSetup1.Controls.Add(Me.RcvLevel1)
        Me.grbVFSetup1.Controls.Add(Me.XmtLevel1)
        Me.grbVFSetup1.Controls.Add(Me.lblRcvLevel1)
        Me.grbVFSetup1.Controls.Add(Me.lblXmtLevel1)
        Me.grbVFSetup1.Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.grbVFSetup1.ImeMode = Global.System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup1.Location = New Global.System.Drawing.Point(3, 87)
        Me.grbVFSetup1.Name = "grbVFSetup1"
        Me.grbVFSetup1.Size = New Global.System.Drawing.Size(223, 77)
        Me.grbVFSetup1.TabIndex = 135
        Me.grbVFSetup1.TabStop = False
        Me.grbVFSetup1.Text = " VF Setup "
        '
        'RcvLevel1
        '
        DirectCast(Me.RcvLevel1, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.RcvLevel1, Global.System.Windows.Forms.NumericUpDown).DecimalPlaces = 1
        CType(Me.RcvLevel1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.RcvLevel1, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.Color.Black
        DirectCast(Me.RcvLevel1, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        CType(Me.RcvLevel1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(142, 42)
        DirectCast(Me.RcvLevel1, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.RcvLevel1, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.RcvLevel1, Global.System.Windows.Forms.Control).Name = "RcvLevel1"
        CType(Me.RcvLevel1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(74, 21)
        CType(Me.RcvLevel1, Global.System.Windows.Forms.Control).TabIndex = 16
        DirectCast(Me.RcvLevel1, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel1.valrevexDisableText = False
        Me.RcvLevel1.valrevexDpMax = 13.0!
        Me.RcvLevel1.valrevexDpMin = -11.0!
        Me.RcvLevel1.valrevexDpName = "RcvLevel"
        Me.RcvLevel1.valrevexGrpIndex = 1S
        '
        'XmtLevel1
        '
        DirectCast(Me.XmtLevel1, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.XmtLevel1, Global.System.Windows.Forms.NumericUpDown).DecimalPlaces = 1
        CType(Me.XmtLevel1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.XmtLevel1, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.Color.Black
        DirectCast(Me.XmtLevel1, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        CType(Me.XmtLevel1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(142, 18)
        DirectCast(Me.XmtLevel1, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.XmtLevel1, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.XmtLevel1, Global.System.Windows.Forms.Control).Name = "XmtLevel1"
        CType(Me.XmtLevel1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(74, 21)
        CType(Me.XmtLevel1, Global.System.Windows.Forms.Control).TabIndex = 14
        DirectCast(Me.XmtLevel1, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel1.valrevexDisableText = False
        Me.XmtLevel1.valrevexDpMax = 6.5!
        Me.XmtLevel1.valrevexDpMin = -17.5!
        Me.XmtLevel1.valrevexDpName = "XmtLevel"
        Me.XmtLevel1.valrevexGrpIndex = 1S
        '
        'lblRcvLevel1
        '
        CType(Me.lblRcvLevel1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblRcvLevel1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 42)
        CType(Me.lblRcvLevel1, Global.System.Windows.Forms.Control).Name = "lblRcvLevel1"
        CType(Me.lblRcvLevel1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(152, 21)
        CType(Me.lblRcvLevel1, Global.System.Windows.Forms.Control).TabIndex = 15
        DirectCast(Me.lblRcvLevel1, Global.System.Windows.Forms.Label).Text = "Receive Level [dBm]"
        DirectCast(Me.lblRcvLevel1, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel1.valrevexDpName = "RcvLevel"
        Me.lblRcvLevel1.valrevexGrpIndex = 1S
        '
        'lblXmtLevel1
        '
        CType(Me.lblXmtLevel1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblXmtLevel1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 18)
        CType(Me.lblXmtLevel1, Global.System.Windows.Forms.Control).Name = "lblXmtLevel1"
        CType(Me.lblXmtLevel1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(152, 21)
        CType(Me.lblXmtLevel1, Global.System.Windows.Forms.Control).TabIndex = 13
        DirectCast(Me.lblXmtLevel1, Global.System.Windows.Forms.Label).Text = "Transmit Level [dBm]"
        DirectCast(Me.lblXmtLevel1, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel1.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel1.valrevexGrpIndex = 1S
        '
        'grbCircuitAddress1
        '
        Me.grbCircuitAddress1.Controls.Add(Me.Addressable1)
        Me.grbCircuitAddress1.Controls.Add(Me.XmtAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.lblXmtAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.RcvAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.ExpAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.lblExpAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.lblRcvAddress1)
        Me.grbCircuitAddress1.Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.grbCircuitAddress1.Location = New Global.System.Drawing.Point(3, 174)
        Me.grbCircuitAddress1.Name = "grbCircuitAddress1"
        Me.grbCircuitAddress1.Size = New Global.System.Drawing.Size(223, 125)
        Me.grbCircuitAddress1.TabIndex = 138
        Me.grbCircuitAddress1.TabStop = False
        Me.grbCircuitAddress1.Text = " Circuit Address"
        '
        'Addressable1
        '
        DirectCast(Me.Addressable1, Global.System.Windows.Forms.ButtonBase).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.Addressable1, Global.System.Windows.Forms.CheckBox).CheckAlign = Global.System.Drawing.ContentAlignment.MiddleRight
        DirectCast(Me.Addressable1, Global.System.Windows.Forms.CheckBox).Checked = True
        DirectCast(Me.Addressable1, Global.System.Windows.Forms.CheckBox).CheckState = Global.System.Windows.Forms.CheckState.Checked
        CType(Me.Addressable1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Addressable1, Global.System.Windows.Forms.Control).ForeColor = Global.System.Drawing.Color.Black
        CType(Me.Addressable1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 19)
        CType(Me.Addressable1, Global.System.Windows.Forms.Control).Name = "Addressable1"
        CType(Me.Addressable1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(154, 21)
        CType(Me.Addressable1, Global.System.Windows.Forms.Control).TabIndex = 26
        DirectCast(Me.Addressable1, Global.System.Windows.Forms.ButtonBase).Text = "Enable Circuit Address"
        DirectCast(Me.Addressable1, Global.System.Windows.Forms.ButtonBase).UseVisualStyleBackColor = False
        Me.Addressable1.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable1.valrevexDisableBackColor = False
        Me.Addressable1.valrevexDisableText = False
        Me.Addressable1.valrevexDpName = "Addressable"
        Me.Addressable1.valrevexGrpIndex = 1S
        '
        'XmtAddress1
        '
        DirectCast(Me.XmtAddress1, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Control
        CType(Me.XmtAddress1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.XmtAddress1, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.XmtAddress1, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.XmtAddress1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(134, 43)
        DirectCast(Me.XmtAddress1, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.XmtAddress1, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.XmtAddress1, Global.System.Windows.Forms.Control).Name = "XmtAddress1"
        DirectCast(Me.XmtAddress1, Global.System.Windows.Forms.UpDownBase).ReadOnly = True
        CType(Me.XmtAddress1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(80, 21)
        CType(Me.XmtAddress1, Global.System.Windows.Forms.Control).TabIndex = 7
        DirectCast(Me.XmtAddress1, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtAddress1.valrevexDisableText = True
        Me.XmtAddress1.valrevexDpMax = 4095
        Me.XmtAddress1.valrevexDpMin = 1
        Me.XmtAddress1.valrevexDpName = "XmtAddress"
        Me.XmtAddress1.valrevexGrpIndex = 1S
        '
        'lblXmtAddress1
        '
        CType(Me.lblXmtAddress1, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblXmtAddress1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblXmtAddress1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 43)
        CType(Me.lblXmtAddress1, Global.System.Windows.Forms.Control).Name = "lblXmtAddress1"
        CType(Me.lblXmtAddress1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(185, 21)
        CType(Me.lblXmtAddress1, Global.System.Windows.Forms.Control).TabIndex = 6
        DirectCast(Me.lblXmtAddress1, Global.System.Windows.Forms.Label).Text = "Transmit Address"
        DirectCast(Me.lblXmtAddress1, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtAddress1.valrevexDpName = "XmtAddress"
        Me.lblXmtAddress1.valrevexGrpIndex = 1S
        '
        'RcvAddress1
        '
        CType(Me.RcvAddress1, Global.System.Windows.Forms.Control).BackColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.RcvAddress1, Global.System.Windows.Forms.Label).BorderStyle = Global.System.Windows.Forms.BorderStyle.Fixed3D
        CType(Me.RcvAddress1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.RcvAddress1, Global.System.Windows.Forms.Control).ForeColor = Global.System.Drawing.Color.Black
        Me.RcvAddress1.FormatToType = valrevexLabel.FormatType.None
        CType(Me.RcvAddress1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(134, 91)
        CType(Me.RcvAddress1, Global.System.Windows.Forms.Control).Name = "RcvAddress1"
        CType(Me.RcvAddress1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(80, 21)
        CType(Me.RcvAddress1, Global.System.Windows.Forms.Control).TabIndex = 11
        DirectCast(Me.RcvAddress1, Global.System.Windows.Forms.Label).Text = "-"
        DirectCast(Me.RcvAddress1, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvAddress1.valrevexDisableBackColor = True
        Me.RcvAddress1.valrevexDisableText = True
        Me.RcvAddress1.valrevexDpName = "RcvAddress"
        Me.RcvAddress1.valrevexGrpIndex = 1S
        '
        'ExpAddress1
        '
        DirectCast(Me.ExpAddress1, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Control
        CType(Me.ExpAddress1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.ExpAddress1, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.ExpAddress1, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.ExpAddress1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(134, 67)
        DirectCast(Me.ExpAddress1, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.ExpAddress1, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.ExpAddress1, Global.System.Windows.Forms.Control).Name = "ExpAddress1"
        DirectCast(Me.ExpAddress1, Global.System.Windows.Forms.UpDownBase).ReadOnly = True
        CType(Me.ExpAddress1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(80, 21)
        CType(Me.ExpAddress1, Global.System.Windows.Forms.Control).TabIndex = 9
        DirectCast(Me.ExpAddress1, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpAddress1.valrevexDisableText = True
        Me.ExpAddress1.valrevexDpMax = 4095
        Me.ExpAddress1.valrevexDpMin = 1
        Me.ExpAddress1.valrevexDpName = "ExpAddress"
        Me.ExpAddress1.valrevexGrpIndex = 1S
        '
        'lblExpAddress1
        '
        CType(Me.lblExpAddress1, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblExpAddress1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblExpAddress1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 67)
        CType(Me.lblExpAddress1, Global.System.Windows.Forms.Control).Name = "lblExpAddress1"
        CType(Me.lblExpAddress1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(185, 21)
        CType(Me.lblExpAddress1, Global.System.Windows.Forms.Control).TabIndex = 8
        DirectCast(Me.lblExpAddress1, Global.System.Windows.Forms.Label).Text = "Expected Address"
        DirectCast(Me.lblExpAddress1, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpAddress1.valrevexDpName = "ExpAddress"
        Me.lblExpAddress1.valrevexGrpIndex = 1S
        '
        'lblRcvAddress1
        '
        CType(Me.lblRcvAddress1, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblRcvAddress1, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblRcvAddress1, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 91)
        CType(Me.lblRcvAddress1, Global.System.Windows.Forms.Control).Name = "lblRcvAddress1"
        CType(Me.lblRcvAddress1, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(185, 21)
        CType(Me.lblRcvAddress1, Global.System.Windows.Forms.Control).TabIndex = 10
        DirectCast(Me.lblRcvAddress1, Global.System.Windows.Forms.Label).Text = "Received Address"
        DirectCast(Me.lblRcvAddress1, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvAddress1.valrevexDpName = "RcvAddress"
        Me.lblRcvAddress1.valrevexGrpIndex = 1S
        '
        'tabPort2
        '
        Me.tabPort2.BackColor = Global.System.Drawing.SystemColors.Control
        Me.tabPort2.Controls.Add(Me.grbCircuitAddress2)
        Me.tabPort2.Controls.Add(Me.grbChannelSetup2)
        Me.tabPort2.Controls.Add(Me.grbVFSetup2)
        Me.tabPort2.Controls.Add(Me.grbTestSetup2)
        Me.tabPort2.Controls.Add(Me.grbSignallingMonitor2)
        Me.tabPort2.Controls.Add(Me.grbSignalSetup2)
        Me.tabPort2.Location = New Global.System.Drawing.Point(4, 23)
        Me.tabPort2.Name = "tabPort2"
        Me.tabPort2.Padding = New Global.System.Windows.Forms.Padding(3)
        Me.tabPort2.Size = New Global.System.Drawing.Size(476, 303)
        Me.tabPort2.TabIndex = 1
        Me.tabPort2.Text = "Port 2"
        '
        'grbCircuitAddress2
        '
        Me.grbCircuitAddress2.Controls.Add(Me.Addressable2)
        Me.grbCircuitAddress2.Controls.Add(Me.XmtAddress2)
        Me.grbCircuitAddress2.Controls.Add(Me.lblXmtAddress2)
        Me.grbCircuitAddress2.Controls.Add(Me.RcvAddress2)
        Me.grbCircuitAddress2.Controls.Add(Me.ExpAddress2)
        Me.grbCircuitAddress2.Controls.Add(Me.lblExpAddress2)
        Me.grbCircuitAddress2.Controls.Add(Me.lblRcvAddress2)
        Me.grbCircuitAddress2.Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.grbCircuitAddress2.Location = New Global.System.Drawing.Point(3, 174)
        Me.grbCircuitAddress2.Name = "grbCircuitAddress2"
        Me.grbCircuitAddress2.Size = New Global.System.Drawing.Size(223, 125)
        Me.grbCircuitAddress2.TabIndex = 33
        Me.grbCircuitAddress2.TabStop = False
        Me.grbCircuitAddress2.Text = " Circuit Address"
        '
        'Addressable2
        '
        DirectCast(Me.Addressable2, Global.System.Windows.Forms.ButtonBase).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.Addressable2, Global.System.Windows.Forms.CheckBox).CheckAlign = Global.System.Drawing.ContentAlignment.MiddleRight
        DirectCast(Me.Addressable2, Global.System.Windows.Forms.CheckBox).Checked = True
        DirectCast(Me.Addressable2, Global.System.Windows.Forms.CheckBox).CheckState = Global.System.Windows.Forms.CheckState.Checked
        CType(Me.Addressable2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Addressable2, Global.System.Windows.Forms.Control).ForeColor = Global.System.Drawing.Color.Black
        CType(Me.Addressable2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 19)
        CType(Me.Addressable2, Global.System.Windows.Forms.Control).Name = "Addressable2"
        CType(Me.Addressable2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(154, 21)
        CType(Me.Addressable2, Global.System.Windows.Forms.Control).TabIndex = 26
        DirectCast(Me.Addressable2, Global.System.Windows.Forms.ButtonBase).Text = "Enable Circuit Address"
        DirectCast(Me.Addressable2, Global.System.Windows.Forms.ButtonBase).UseVisualStyleBackColor = False
        Me.Addressable2.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable2.valrevexDisableBackColor = False
        Me.Addressable2.valrevexDisableText = False
        Me.Addressable2.valrevexDpArrayIndex = 1
        Me.Addressable2.valrevexDpName = "Addressable"
        Me.Addressable2.valrevexGrpIndex = 1S
        '
        'XmtAddress2
        '
        DirectCast(Me.XmtAddress2, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Control
        CType(Me.XmtAddress2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.XmtAddress2, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.XmtAddress2, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.XmtAddress2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(134, 43)
        DirectCast(Me.XmtAddress2, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.XmtAddress2, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.XmtAddress2, Global.System.Windows.Forms.Control).Name = "XmtAddress2"
        DirectCast(Me.XmtAddress2, Global.System.Windows.Forms.UpDownBase).ReadOnly = True
        CType(Me.XmtAddress2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(80, 21)
        CType(Me.XmtAddress2, Global.System.Windows.Forms.Control).TabIndex = 7
        DirectCast(Me.XmtAddress2, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtAddress2.valrevexDisableText = True
        Me.XmtAddress2.valrevexDpArrayIndex = 1
        Me.XmtAddress2.valrevexDpMax = 4095
        Me.XmtAddress2.valrevexDpMin = 1
        Me.XmtAddress2.valrevexDpName = "XmtAddress"
        Me.XmtAddress2.valrevexGrpIndex = 1S
        '
        'lblXmtAddress2
        '
        CType(Me.lblXmtAddress2, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblXmtAddress2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblXmtAddress2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 43)
        CType(Me.lblXmtAddress2, Global.System.Windows.Forms.Control).Name = "lblXmtAddress2"
        CType(Me.lblXmtAddress2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(185, 21)
        CType(Me.lblXmtAddress2, Global.System.Windows.Forms.Control).TabIndex = 6
        DirectCast(Me.lblXmtAddress2, Global.System.Windows.Forms.Label).Text = "Transmit Address"
        DirectCast(Me.lblXmtAddress2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtAddress2.valrevexDpArrayIndex = 1
        Me.lblXmtAddress2.valrevexDpName = "XmtAddress"
        Me.lblXmtAddress2.valrevexGrpIndex = 1S
        '
        'RcvAddress2
        '
        CType(Me.RcvAddress2, Global.System.Windows.Forms.Control).BackColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.RcvAddress2, Global.System.Windows.Forms.Label).BorderStyle = Global.System.Windows.Forms.BorderStyle.Fixed3D
        CType(Me.RcvAddress2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.RcvAddress2, Global.System.Windows.Forms.Control).ForeColor = Global.System.Drawing.Color.Black
        Me.RcvAddress2.FormatToType = valrevexLabel.FormatType.None
        CType(Me.RcvAddress2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(134, 91)
        CType(Me.RcvAddress2, Global.System.Windows.Forms.Control).Name = "RcvAddress2"
        CType(Me.RcvAddress2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(80, 21)
        CType(Me.RcvAddress2, Global.System.Windows.Forms.Control).TabIndex = 11
        DirectCast(Me.RcvAddress2, Global.System.Windows.Forms.Label).Text = "-"
        DirectCast(Me.RcvAddress2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvAddress2.valrevexDisableBackColor = True
        Me.RcvAddress2.valrevexDisableText = True
        Me.RcvAddress2.valrevexDpArrayIndex = 1
        Me.RcvAddress2.valrevexDpName = "RcvAddress"
        Me.RcvAddress2.valrevexGrpIndex = 1S
        '
        'ExpAddress2
        '
        DirectCast(Me.ExpAddress2, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Control
        CType(Me.ExpAddress2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.ExpAddress2, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.ExpAddress2, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.ExpAddress2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(134, 67)
        DirectCast(Me.ExpAddress2, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.ExpAddress2, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.ExpAddress2, Global.System.Windows.Forms.Control).Name = "ExpAddress2"
        DirectCast(Me.ExpAddress2, Global.System.Windows.Forms.UpDownBase).ReadOnly = True
        CType(Me.ExpAddress2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(80, 21)
        CType(Me.ExpAddress2, Global.System.Windows.Forms.Control).TabIndex = 9
        DirectCast(Me.ExpAddress2, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpAddress2.valrevexDisableText = True
        Me.ExpAddress2.valrevexDpArrayIndex = 1
        Me.ExpAddress2.valrevexDpMax = 4095
        Me.ExpAddress2.valrevexDpMin = 1
        Me.ExpAddress2.valrevexDpName = "ExpAddress"
        Me.ExpAddress2.valrevexGrpIndex = 1S
        '
        'lblExpAddress2
        '
        CType(Me.lblExpAddress2, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblExpAddress2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblExpAddress2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 67)
        CType(Me.lblExpAddress2, Global.System.Windows.Forms.Control).Name = "lblExpAddress2"
        CType(Me.lblExpAddress2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(185, 21)
        CType(Me.lblExpAddress2, Global.System.Windows.Forms.Control).TabIndex = 8
        DirectCast(Me.lblExpAddress2, Global.System.Windows.Forms.Label).Text = "Expected Address"
        DirectCast(Me.lblExpAddress2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpAddress2.valrevexDpArrayIndex = 1
        Me.lblExpAddress2.valrevexDpName = "ExpAddress"
        Me.lblExpAddress2.valrevexGrpIndex = 1S
        '
        'lblRcvAddress2
        '
        CType(Me.lblRcvAddress2, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblRcvAddress2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblRcvAddress2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(8, 91)
        CType(Me.lblRcvAddress2, Global.System.Windows.Forms.Control).Name = "lblRcvAddress2"
        CType(Me.lblRcvAddress2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(185, 21)
        CType(Me.lblRcvAddress2, Global.System.Windows.Forms.Control).TabIndex = 10
        DirectCast(Me.lblRcvAddress2, Global.System.Windows.Forms.Label).Text = "Received Address"
        DirectCast(Me.lblRcvAddress2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvAddress2.valrevexDpArrayIndex = 1
        Me.lblRcvAddress2.valrevexDpName = "RcvAddress"
        Me.lblRcvAddress2.valrevexGrpIndex = 1S
        '
        'grbChannelSetup2
        '
        Me.grbChannelSetup2.Controls.Add(Me.PCMcode2)
        Me.grbChannelSetup2.Controls.Add(Me.lblPCMcode2)
        Me.grbChannelSetup2.Controls.Add(Me.Channel2)
        Me.grbChannelSetup2.Controls.Add(Me.lblChannel2)
        Me.grbChannelSetup2.Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup2.ImeMode = Global.System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup2.Location = New Global.System.Drawing.Point(3, 6)
        Me.grbChannelSetup2.Name = "grbChannelSetup2"
        Me.grbChannelSetup2.Size = New Global.System.Drawing.Size(223, 72)
        Me.grbChannelSetup2.TabIndex = 28
        Me.grbChannelSetup2.TabStop = False
        Me.grbChannelSetup2.Text = " Channel Setup "
        '
        'PCMcode2
        '
        DirectCast(Me.PCMcode2, Global.System.Windows.Forms.ComboBox).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.PCMcode2, Global.System.Windows.Forms.ComboBox).DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.PCMcode2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.PCMcode2, Global.System.Windows.Forms.ComboBox).ForeColor = Global.System.Drawing.Color.Black
        Me.PCMcode2.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.PCMcode2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(118, 43)
        DirectCast(Me.PCMcode2, Global.System.Windows.Forms.ComboBox).MaxDropDownItems = 5
        CType(Me.PCMcode2, Global.System.Windows.Forms.Control).Name = "PCMcode2"
        CType(Me.PCMcode2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(98, 21)
        CType(Me.PCMcode2, Global.System.Windows.Forms.Control).TabIndex = 6
        Me.PCMcode2.ValuesToDiscard = Nothing
        Me.PCMcode2.ValuesToKeep = Nothing
        Me.PCMcode2.valrevexDisableText = False
        Me.PCMcode2.valrevexDpAdditionalValue = Nothing
        Me.PCMcode2.valrevexDpMax = 0
        Me.PCMcode2.valrevexDpMin = 0
        Me.PCMcode2.valrevexDpName = "PCMcode"
        Me.PCMcode2.valrevexGrpIndex = 1S
        '
        'lblPCMcode2
        '
        CType(Me.lblPCMcode2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblPCMcode2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 43)
        CType(Me.lblPCMcode2, Global.System.Windows.Forms.Control).Name = "lblPCMcode2"
        CType(Me.lblPCMcode2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(160, 21)
        CType(Me.lblPCMcode2, Global.System.Windows.Forms.Control).TabIndex = 5
        DirectCast(Me.lblPCMcode2, Global.System.Windows.Forms.Label).Text = "PCM Companding"
        DirectCast(Me.lblPCMcode2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcode2.valrevexDpName = "PCMcode"
        Me.lblPCMcode2.valrevexGrpIndex = 1S
        '
        'Channel2
        '
        DirectCast(Me.Channel2, Global.System.Windows.Forms.ComboBox).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.Channel2, Global.System.Windows.Forms.ComboBox).DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.Channel2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.Channel2, Global.System.Windows.Forms.ComboBox).ForeColor = Global.System.Drawing.Color.Black
        Me.Channel2.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.Channel2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(118, 19)
        DirectCast(Me.Channel2, Global.System.Windows.Forms.ComboBox).MaxDropDownItems = 26
        CType(Me.Channel2, Global.System.Windows.Forms.Control).Name = "Channel2"
        CType(Me.Channel2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(98, 21)
        CType(Me.Channel2, Global.System.Windows.Forms.Control).TabIndex = 4
        Me.Channel2.ValuesToDiscard = Nothing
        Me.Channel2.ValuesToKeep = Nothing
        Me.Channel2.valrevexDisableText = False
        Me.Channel2.valrevexDpAdditionalValue = "-"
        Me.Channel2.valrevexDpArrayIndex = 1
        Me.Channel2.valrevexDpFillType = 1
        Me.Channel2.valrevexDpMax = 24
        Me.Channel2.valrevexDpMin = 1
        Me.Channel2.valrevexDpName = "Channel"
        Me.Channel2.valrevexGrpIndex = 1S
        '
        'lblChannel2
        '
        CType(Me.lblChannel2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.lblChannel2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 19)
        CType(Me.lblChannel2, Global.System.Windows.Forms.Control).Name = "lblChannel2"
        CType(Me.lblChannel2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(160, 21)
        CType(Me.lblChannel2, Global.System.Windows.Forms.Control).TabIndex = 3
        DirectCast(Me.lblChannel2, Global.System.Windows.Forms.Label).Text = "Channel"
        DirectCast(Me.lblChannel2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel2.valrevexDpArrayIndex = 1
        Me.lblChannel2.valrevexDpName = "Channel"
        Me.lblChannel2.valrevexGrpIndex = 1S
        '
        'grbVFSetup2
        '
        Me.grbVFSetup2.Controls.Add(Me.RcvLevel2)
        Me.grbVFSetup2.Controls.Add(Me.XmtLevel2)
        Me.grbVFSetup2.Controls.Add(Me.lblRcvLevel2)
        Me.grbVFSetup2.Controls.Add(Me.lblXmtLevel2)
        Me.grbVFSetup2.Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.grbVFSetup2.ImeMode = Global.System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup2.Location = New Global.System.Drawing.Point(3, 87)
        Me.grbVFSetup2.Name = "grbVFSetup2"
        Me.grbVFSetup2.Size = New Global.System.Drawing.Size(223, 77)
        Me.grbVFSetup2.TabIndex = 30
        Me.grbVFSetup2.TabStop = False
        Me.grbVFSetup2.Text = " VF Setup "
        '
        'RcvLevel2
        '
        DirectCast(Me.RcvLevel2, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.RcvLevel2, Global.System.Windows.Forms.NumericUpDown).DecimalPlaces = 1
        CType(Me.RcvLevel2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.RcvLevel2, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.Color.Black
        DirectCast(Me.RcvLevel2, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        CType(Me.RcvLevel2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(142, 42)
        DirectCast(Me.RcvLevel2, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.RcvLevel2, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.RcvLevel2, Global.System.Windows.Forms.Control).Name = "RcvLevel2"
        CType(Me.RcvLevel2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(74, 21)
        CType(Me.RcvLevel2, Global.System.Windows.Forms.Control).TabIndex = 16
        DirectCast(Me.RcvLevel2, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel2.valrevexDisableText = False
        Me.RcvLevel2.valrevexDpArrayIndex = 1
        Me.RcvLevel2.valrevexDpMax = 13.0!
        Me.RcvLevel2.valrevexDpMin = -11.0!
        Me.RcvLevel2.valrevexDpName = "RcvLevel"
        Me.RcvLevel2.valrevexGrpIndex = 1S
        '
        'XmtLevel2
        '
        DirectCast(Me.XmtLevel2, Global.System.Windows.Forms.UpDownBase).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.XmtLevel2, Global.System.Windows.Forms.NumericUpDown).DecimalPlaces = 1
        CType(Me.XmtLevel2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.XmtLevel2, Global.System.Windows.Forms.UpDownBase).ForeColor = Global.System.Drawing.Color.Black
        DirectCast(Me.XmtLevel2, Global.System.Windows.Forms.NumericUpDown).Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        CType(Me.XmtLevel2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(142, 18)
        DirectCast(Me.XmtLevel2, Global.System.Windows.Forms.NumericUpDown).Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        DirectCast(Me.XmtLevel2, Global.System.Windows.Forms.NumericUpDown).Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        CType(Me.XmtLevel2, Global.System.Windows.Forms.Control).Name = "XmtLevel2"
        CType(Me.XmtLevel2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(74, 21)
        CType(Me.XmtLevel2, Global.System.Windows.Forms.Control).TabIndex = 14
        DirectCast(Me.XmtLevel2, Global.System.Windows.Forms.UpDownBase).TextAlign = Global.System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel2.valrevexDisableText = False
        Me.XmtLevel2.valrevexDpArrayIndex = 1
        Me.XmtLevel2.valrevexDpMax = 6.5!
        Me.XmtLevel2.valrevexDpMin = -17.5!
        Me.XmtLevel2.valrevexDpName = "XmtLevel"
        Me.XmtLevel2.valrevexGrpIndex = 1S
        '
        'lblRcvLevel2
        '
        CType(Me.lblRcvLevel2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblRcvLevel2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 42)
        CType(Me.lblRcvLevel2, Global.System.Windows.Forms.Control).Name = "lblRcvLevel2"
        CType(Me.lblRcvLevel2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(152, 21)
        CType(Me.lblRcvLevel2, Global.System.Windows.Forms.Control).TabIndex = 15
        DirectCast(Me.lblRcvLevel2, Global.System.Windows.Forms.Label).Text = "Receive Level [dBm]"
        DirectCast(Me.lblRcvLevel2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel2.valrevexDpArrayIndex = 1
        Me.lblRcvLevel2.valrevexDpName = "RcvLevel"
        Me.lblRcvLevel2.valrevexGrpIndex = 1S
        '
        'lblXmtLevel2
        '
        CType(Me.lblXmtLevel2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblXmtLevel2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 18)
        CType(Me.lblXmtLevel2, Global.System.Windows.Forms.Control).Name = "lblXmtLevel2"
        CType(Me.lblXmtLevel2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(152, 21)
        CType(Me.lblXmtLevel2, Global.System.Windows.Forms.Control).TabIndex = 13
        DirectCast(Me.lblXmtLevel2, Global.System.Windows.Forms.Label).Text = "Transmit Level [dBm]"
        DirectCast(Me.lblXmtLevel2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel2.valrevexDpArrayIndex = 1
        Me.lblXmtLevel2.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel2.valrevexGrpIndex = 1S
        '
        'grbTestSetup2
        '
        Me.grbTestSetup2.Controls.Add(Me.cb1kHz0dBmTone2)
        Me.grbTestSetup2.Controls.Add(Me.lbl1kHz0dBmTone2)
        Me.grbTestSetup2.Controls.Add(Me.Loopback2)
        Me.grbTestSetup2.Controls.Add(Me.lblLoopback2)
        Me.grbTestSetup2.Controls.Add(Me.XmtSigTestMode2)
        Me.grbTestSetup2.Controls.Add(Me.lblXmtSigTestMode2)
        Me.grbTestSetup2.Controls.Add(Me.RcvSigTestMode2)
        Me.grbTestSetup2.Controls.Add(Me.lblRcvSigTestMode2)
        Me.grbTestSetup2.Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.grbTestSetup2.ImeMode = Global.System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup2.Location = New Global.System.Drawing.Point(232, 104)
        Me.grbTestSetup2.Name = "grbTestSetup2"
        Me.grbTestSetup2.Size = New Global.System.Drawing.Size(236, 116)
        Me.grbTestSetup2.TabIndex = 31
        Me.grbTestSetup2.TabStop = False
        Me.grbTestSetup2.Text = " Test Setup "
        '
        'cb1kHz0dBmTone2
        '
        DirectCast(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.ComboBox).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.ComboBox).DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.ComboBox).ForeColor = Global.System.Drawing.Color.Black
        Me.cb1kHz0dBmTone2.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(124, 39)
        DirectCast(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.ComboBox).MaxDropDownItems = 5
        CType(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.Control).Name = "cb1kHz0dBmTone2"
        CType(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(106, 21)
        CType(Me.cb1kHz0dBmTone2, Global.System.Windows.Forms.Control).TabIndex = 54
        Me.cb1kHz0dBmTone2.ValuesToDiscard = Nothing
        Me.cb1kHz0dBmTone2.ValuesToKeep = Nothing
        Me.cb1kHz0dBmTone2.valrevexDisableText = False
        Me.cb1kHz0dBmTone2.valrevexDpAdditionalValue = Nothing
        Me.cb1kHz0dBmTone2.valrevexDpArrayIndex = 1
        Me.cb1kHz0dBmTone2.valrevexDpMax = 0
        Me.cb1kHz0dBmTone2.valrevexDpMin = 0
        Me.cb1kHz0dBmTone2.valrevexDpName = "1kHz0dBmTone"
        Me.cb1kHz0dBmTone2.valrevexGrpIndex = 1S
        '
        'lbl1kHz0dBmTone2
        '
        CType(Me.lbl1kHz0dBmTone2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lbl1kHz0dBmTone2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 39)
        CType(Me.lbl1kHz0dBmTone2, Global.System.Windows.Forms.Control).Name = "lbl1kHz0dBmTone2"
        CType(Me.lbl1kHz0dBmTone2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(139, 21)
        CType(Me.lbl1kHz0dBmTone2, Global.System.Windows.Forms.Control).TabIndex = 53
        DirectCast(Me.lbl1kHz0dBmTone2, Global.System.Windows.Forms.Label).Text = "1 kHz, 0 dBm0 Tone"
        DirectCast(Me.lbl1kHz0dBmTone2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1kHz0dBmTone2.valrevexDpArrayIndex = 1
        Me.lbl1kHz0dBmTone2.valrevexDpName = "1kHz0dBmTone"
        Me.lbl1kHz0dBmTone2.valrevexGrpIndex = 1S
        '
        'Loopback2
        '
        DirectCast(Me.Loopback2, Global.System.Windows.Forms.ComboBox).BackColor = Global.System.Drawing.SystemColors.Window
        DirectCast(Me.Loopback2, Global.System.Windows.Forms.ComboBox).DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.Loopback2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.Loopback2, Global.System.Windows.Forms.ComboBox).ForeColor = Global.System.Drawing.Color.Black
        Me.Loopback2.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.Loopback2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(124, 16)
        DirectCast(Me.Loopback2, Global.System.Windows.Forms.ComboBox).MaxDropDownItems = 5
        CType(Me.Loopback2, Global.System.Windows.Forms.Control).Name = "Loopback2"
        CType(Me.Loopback2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(106, 21)
        CType(Me.Loopback2, Global.System.Windows.Forms.Control).TabIndex = 52
        Me.Loopback2.ValuesToDiscard = Nothing
        Me.Loopback2.ValuesToKeep = Nothing
        Me.Loopback2.valrevexDisableText = False
        Me.Loopback2.valrevexDpAdditionalValue = Nothing
        Me.Loopback2.valrevexDpArrayIndex = 1
        Me.Loopback2.valrevexDpMax = 0
        Me.Loopback2.valrevexDpMin = 0
        Me.Loopback2.valrevexDpName = "Loopback"
        Me.Loopback2.valrevexGrpIndex = 1S
        '
        'lblLoopback2
        '
        CType(Me.lblLoopback2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblLoopback2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 16)
        CType(Me.lblLoopback2, Global.System.Windows.Forms.Control).Name = "lblLoopback2"
        CType(Me.lblLoopback2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(139, 21)
        CType(Me.lblLoopback2, Global.System.Windows.Forms.Control).TabIndex = 51
        DirectCast(Me.lblLoopback2, Global.System.Windows.Forms.Label).Text = "Loopback"
        DirectCast(Me.lblLoopback2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback2.valrevexDpArrayIndex = 1
        Me.lblLoopback2.valrevexDpName = "Loopback"
        Me.lblLoopback2.valrevexGrpIndex = 1S
        '
        'XmtSigTestMode2
        '
        DirectCast(Me.XmtSigTestMode2, Global.System.Windows.Forms.ComboBox).BackColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.XmtSigTestMode2, Global.System.Windows.Forms.ComboBox).DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.XmtSigTestMode2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.XmtSigTestMode2, Global.System.Windows.Forms.ComboBox).ForeColor = Global.System.Drawing.Color.Black
        Me.XmtSigTestMode2.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.XmtSigTestMode2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(124, 62)
        DirectCast(Me.XmtSigTestMode2, Global.System.Windows.Forms.ComboBox).MaxDropDownItems = 5
        CType(Me.XmtSigTestMode2, Global.System.Windows.Forms.Control).Name = "XmtSigTestMode2"
        CType(Me.XmtSigTestMode2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(106, 21)
        CType(Me.XmtSigTestMode2, Global.System.Windows.Forms.Control).TabIndex = 23
        DirectCast(Me.XmtSigTestMode2, Global.System.Windows.Forms.ComboBox).Text = "-"
        Me.XmtSigTestMode2.ValuesToDiscard = Nothing
        Me.XmtSigTestMode2.ValuesToKeep = Nothing
        Me.XmtSigTestMode2.valrevexDisableText = True
        Me.XmtSigTestMode2.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode2.valrevexDpArrayIndex = 1
        Me.XmtSigTestMode2.valrevexDpMax = 0
        Me.XmtSigTestMode2.valrevexDpMin = 0
        Me.XmtSigTestMode2.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode2.valrevexGrpIndex = 1S
        '
        'lblXmtSigTestMode2
        '
        CType(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 62)
        CType(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Control).Name = "lblXmtSigTestMode2"
        CType(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(139, 21)
        CType(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Control).TabIndex = 22
        DirectCast(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Label).Text = "XMT Signaling"
        DirectCast(Me.lblXmtSigTestMode2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigTestMode2.valrevexDpArrayIndex = 1
        Me.lblXmtSigTestMode2.valrevexDpName = "XmtSigTestMode"
        Me.lblXmtSigTestMode2.valrevexGrpIndex = 1S
        '
        'RcvSigTestMode2
        '
        DirectCast(Me.RcvSigTestMode2, Global.System.Windows.Forms.ComboBox).BackColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.RcvSigTestMode2, Global.System.Windows.Forms.ComboBox).DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.RcvSigTestMode2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.RcvSigTestMode2, Global.System.Windows.Forms.ComboBox).ForeColor = Global.System.Drawing.Color.Black
        Me.RcvSigTestMode2.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.RcvSigTestMode2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(124, 85)
        DirectCast(Me.RcvSigTestMode2, Global.System.Windows.Forms.ComboBox).MaxDropDownItems = 5
        CType(Me.RcvSigTestMode2, Global.System.Windows.Forms.Control).Name = "RcvSigTestMode2"
        CType(Me.RcvSigTestMode2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(106, 21)
        CType(Me.RcvSigTestMode2, Global.System.Windows.Forms.Control).TabIndex = 25
        DirectCast(Me.RcvSigTestMode2, Global.System.Windows.Forms.ComboBox).Text = "-"
        Me.RcvSigTestMode2.ValuesToDiscard = Nothing
        Me.RcvSigTestMode2.ValuesToKeep = Nothing
        Me.RcvSigTestMode2.valrevexDisableText = True
        Me.RcvSigTestMode2.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode2.valrevexDpArrayIndex = 1
        Me.RcvSigTestMode2.valrevexDpMax = 0
        Me.RcvSigTestMode2.valrevexDpMin = 0
        Me.RcvSigTestMode2.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode2.valrevexGrpIndex = 1S
        '
        'lblRcvSigTestMode2
        '
        CType(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Control).Enabled = False
        CType(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 9.0!)
        CType(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(7, 85)
        CType(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Control).Name = "lblRcvSigTestMode2"
        CType(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(139, 21)
        CType(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Control).TabIndex = 24
        DirectCast(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Label).Text = "RCV Signaling"
        DirectCast(Me.lblRcvSigTestMode2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigTestMode2.valrevexDpArrayIndex = 1
        Me.lblRcvSigTestMode2.valrevexDpName = "RcvSigTestMode"
        Me.lblRcvSigTestMode2.valrevexGrpIndex = 1S
        '
        'grbSignallingMonitor2
        '
        Me.grbSignallingMonitor2.Controls.Add(Me.E_Status2)
        Me.grbSignallingMonitor2.Controls.Add(Me.M_Status2)
        Me.grbSignallingMonitor2.Controls.Add(Me.lblM_Status2)
        Me.grbSignallingMonitor2.Controls.Add(Me.lblE_Status2)
        Me.grbSignallingMonitor2.Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Bold)
        Me.grbSignallingMonitor2.ImeMode = Global.System.Windows.Forms.ImeMode.NoControl
        Me.grbSignallingMonitor2.Location = New Global.System.Drawing.Point(232, 227)
        Me.grbSignallingMonitor2.Name = "grbSignallingMonitor2"
        Me.grbSignallingMonitor2.Size = New Global.System.Drawing.Size(236, 72)
        Me.grbSignallingMonitor2.TabIndex = 32
        Me.grbSignallingMonitor2.TabStop = False
        Me.grbSignallingMonitor2.Text = " Signaling Monitor"
        '
        'E_Status2
        '
        CType(Me.E_Status2, Global.System.Windows.Forms.Control).BackColor = Global.System.Drawing.SystemColors.Control
        DirectCast(Me.E_Status2, Global.System.Windows.Forms.Label).BorderStyle = Global.System.Windows.Forms.BorderStyle.Fixed3D
        CType(Me.E_Status2, Global.System.Windows.Forms.Control).Font = New Global.System.Drawing.Font("Tahoma", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.E_Status2, Global.System.Windows.Forms.Control).ForeColor = Global.System.Drawing.Color.Black
        Me.E_Status2.FormatToType = valrevexLabel.FormatType.None
        CType(Me.E_Status2, Global.System.Windows.Forms.Control).Location = New Global.System.Drawing.Point(124, 17)
        CType(Me.E_Status2, Global.System.Windows.Forms.Control).Name = "E_Status2"
        CType(Me.E_Status2, Global.System.Windows.Forms.Control).Size = New Global.System.Drawing.Size(106, 21)
        CType(Me.E_Status2, Global.System.Windows.Forms.Control).TabIndex = 57
        DirectCast(Me.E_Status2, Global.System.Windows.Forms.Label).Text = "-"
        DirectCast(Me.E_Status2, Global.System.Windows.Forms.Label).TextAlign = Global.System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status2.valrevexDisableBackColor = False
    End Sub

End Class
