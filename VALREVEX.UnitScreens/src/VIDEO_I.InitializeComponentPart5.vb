Imports ValrevexControls.valrevexButton
Imports ValrevexControls.valrevexLabel
Imports ValrevexControls.Tooltip
Imports ValrevexControls.valrevexComboBox
Imports ValrevexControls.valrevexCheckBox
Imports ValrevexControls.valrevexHeader
Imports ValrevexControls.valrevexSpinBoxInt
Imports System.Drawing
Imports ValrevexControls.RadioButtonColored


Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    ' 7/18/2016 Increase checkbox font to 9
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.tpMain2.Controls.Add(Me.grbVport)
        Me.tpMain2.Controls.Add(Me.grbUnitMonitor)
        Me.tpMain2.Location = New System.Drawing.Point(4, 21)
        Me.tpMain2.Name = "tpMain2"
        Me.tpMain2.Size = New System.Drawing.Size(492, 391)
        Me.tpMain2.TabIndex = 4
        Me.tpMain2.Text = "Main 2"
        '
        'grbVideoAlarms
        '
        Me.grbVideoAlarms.Controls.Add(Me.grbVideoInput)
        Me.grbVideoAlarms.Controls.Add(Me.grbMotion)
        Me.grbVideoAlarms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoAlarms.Location = New System.Drawing.Point(14, 0)
        Me.grbVideoAlarms.Name = "grbVideoAlarms"
        Me.grbVideoAlarms.Size = New System.Drawing.Size(464, 243)
        Me.grbVideoAlarms.TabIndex = 34
        Me.grbVideoAlarms.TabStop = False
        Me.grbVideoAlarms.Text = " Video Alerts"
        '
        'grbVideoInput
        '
        Me.grbVideoInput.Controls.Add(Me.VideoInputStatus)
        Me.grbVideoInput.Controls.Add(Me.lblVideoInputStatus)
        Me.grbVideoInput.Controls.Add(Me.VideoInputAlertEnabled)
        Me.grbVideoInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoInput.Location = New System.Drawing.Point(8, 17)
        Me.grbVideoInput.Name = "grbVideoInput"
        Me.grbVideoInput.Size = New System.Drawing.Size(448, 44)
        Me.grbVideoInput.TabIndex = 30
        Me.grbVideoInput.TabStop = False
        Me.grbVideoInput.Text = " Video Input"
        '
        'VideoInputStatus
        '
        Me.VideoInputStatus.BackColor = System.Drawing.SystemColors.Control
        Me.VideoInputStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoInputStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoInputStatus.ForeColor = System.Drawing.Color.Black
        Me.VideoInputStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VideoInputStatus.Location = New System.Drawing.Point(104, 16)
        Me.VideoInputStatus.Name = "VideoInputStatus"
        Me.VideoInputStatus.Size = New System.Drawing.Size(75, 21)
        Me.VideoInputStatus.TabIndex = 29
        Me.VideoInputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoInputStatus.valrevexDisableBackColor = False
        Me.VideoInputStatus.valrevexDisableText = False
        Me.VideoInputStatus.valrevexDpName = "VideoInputStatus"
        Me.VideoInputStatus.valrevexGrpIndex = 1
        '
        'lblVideoInputStatus
        '
        Me.lblVideoInputStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoInputStatus.Location = New System.Drawing.Point(7, 16)
        Me.lblVideoInputStatus.Name = "lblVideoInputStatus"
        Me.lblVideoInputStatus.Size = New System.Drawing.Size(96, 21)
        Me.lblVideoInputStatus.TabIndex = 0
        Me.lblVideoInputStatus.Text = "Status"
        Me.lblVideoInputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoInputStatus.valrevexDpName = "VideoInputStatus"
        Me.lblVideoInputStatus.valrevexGrpIndex = 1
        '
        'VideoInputAlertEnabled
        '
        Me.VideoInputAlertEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.VideoInputAlertEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoInputAlertEnabled.ForeColor = System.Drawing.Color.Black
        Me.VideoInputAlertEnabled.Location = New System.Drawing.Point(216, 16)
        Me.VideoInputAlertEnabled.Name = "VideoInputAlertEnabled"
        Me.VideoInputAlertEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VideoInputAlertEnabled.Size = New System.Drawing.Size(120, 21)
        Me.VideoInputAlertEnabled.TabIndex = 35
        Me.VideoInputAlertEnabled.Text = "  Enable Alarm"
        Me.VideoInputAlertEnabled.valrevexDisableBackColor = False
        Me.VideoInputAlertEnabled.valrevexDisableText = False
        Me.VideoInputAlertEnabled.valrevexDpName = "VideoInputAlertEnabled"
        Me.VideoInputAlertEnabled.valrevexGrpIndex = 1
        '
        'grbMotion
        '
        Me.grbMotion.Controls.Add(Me.MotionNow)
        Me.grbMotion.Controls.Add(Me.MotionThreshold)
        Me.grbMotion.Controls.Add(Me.MotionAlarmEnabled)
        Me.grbMotion.Controls.Add(Me.MotionAlarmMessage)
        Me.grbMotion.Controls.Add(Me.MotionMessagesEnabled)
        Me.grbMotion.Controls.Add(Me.MotionMessageCount)
        Me.grbMotion.Controls.Add(Me.Label10)
        Me.grbMotion.Controls.Add(Me.lblMotionMessageCount)
        Me.grbMotion.Controls.Add(Me.lblMotionNow)
        Me.grbMotion.Controls.Add(Me.lblMotionThreshold)
        Me.grbMotion.Controls.Add(Me.ValrevexHeader1)
        Me.grbMotion.Controls.Add(Me.MotionMessageDestType)
        Me.grbMotion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMotion.Location = New System.Drawing.Point(8, 64)
        Me.grbMotion.Name = "grbMotion"
        Me.grbMotion.Size = New System.Drawing.Size(448, 172)
        Me.grbMotion.TabIndex = 31
        Me.grbMotion.TabStop = False
        Me.grbMotion.Text = " Motion"
        '
        'MotionNow
        '
        Me.MotionNow.BackColor = System.Drawing.SystemColors.Control
        Me.MotionNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MotionNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionNow.ForeColor = System.Drawing.Color.Black
        Me.MotionNow.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.MotionNow.Location = New System.Drawing.Point(104, 16)
        Me.MotionNow.Name = "MotionNow"
        Me.MotionNow.Size = New System.Drawing.Size(75, 21)
        Me.MotionNow.TabIndex = 189
        Me.MotionNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MotionNow.valrevexDisableBackColor = False
        Me.MotionNow.valrevexDisableText = False
        Me.MotionNow.valrevexDpName = "MotionNow"
        Me.MotionNow.valrevexGrpIndex = 1
        '
        'MotionThreshold
        '
        Me.MotionThreshold.BackColor = System.Drawing.SystemColors.Window
        Me.MotionThreshold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionThreshold.ForeColor = System.Drawing.Color.Black
        Me.MotionThreshold.Location = New System.Drawing.Point(352, 16)
        Me.MotionThreshold.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MotionThreshold.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MotionThreshold.Name = "MotionThreshold"
        Me.MotionThreshold.Size = New System.Drawing.Size(75, 21)
        Me.MotionThreshold.TabIndex = 270
        Me.MotionThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotionThreshold.valrevexDpMax = 9999
        Me.MotionThreshold.valrevexDpMin = 0
        Me.MotionThreshold.valrevexDpName = "MotionThreshold"
        Me.MotionThreshold.valrevexGrpIndex = 1
        '
        'MotionAlarmEnabled
        '
        Me.MotionAlarmEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.MotionAlarmEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MotionAlarmEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionAlarmEnabled.ForeColor = System.Drawing.Color.Black
        Me.MotionAlarmEnabled.Location = New System.Drawing.Point(8, 38)
        Me.MotionAlarmEnabled.Name = "MotionAlarmEnabled"
        Me.MotionAlarmEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MotionAlarmEnabled.Size = New System.Drawing.Size(171, 22)
        Me.MotionAlarmEnabled.TabIndex = 194
        Me.MotionAlarmEnabled.Text = "Enable Motion Alarm"
        Me.MotionAlarmEnabled.valrevexDisableBackColor = False
        Me.MotionAlarmEnabled.valrevexDisableText = False
        Me.MotionAlarmEnabled.valrevexDpName = "MotionAlarmEnabled"
        Me.MotionAlarmEnabled.valrevexGrpIndex = 1
        '
        'MotionAlarmMessage
        '
        Me.MotionAlarmMessage.BackColor = System.Drawing.SystemColors.Control
        Me.MotionAlarmMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MotionAlarmMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionAlarmMessage.ForeColor = System.Drawing.Color.Black
        Me.MotionAlarmMessage.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.MotionAlarmMessage.Location = New System.Drawing.Point(352, 39)
        Me.MotionAlarmMessage.Name = "MotionAlarmMessage"
        Me.MotionAlarmMessage.Size = New System.Drawing.Size(75, 21)
        Me.MotionAlarmMessage.TabIndex = 269
        Me.MotionAlarmMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MotionAlarmMessage.valrevexDisableBackColor = False
        Me.MotionAlarmMessage.valrevexDisableText = False
        Me.MotionAlarmMessage.valrevexDpName = "MotionAlarmMessage"
        Me.MotionAlarmMessage.valrevexGrpIndex = 1
        '
        'MotionMessagesEnabled
        '
        Me.MotionMessagesEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.MotionMessagesEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MotionMessagesEnabled.Checked = True
        Me.MotionMessagesEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MotionMessagesEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionMessagesEnabled.ForeColor = System.Drawing.Color.Black
        Me.MotionMessagesEnabled.Location = New System.Drawing.Point(8, 69)
        Me.MotionMessagesEnabled.Name = "MotionMessagesEnabled"
        Me.MotionMessagesEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MotionMessagesEnabled.Size = New System.Drawing.Size(171, 22)
        Me.MotionMessagesEnabled.TabIndex = 193
        Me.MotionMessagesEnabled.Text = "Enable Motion Messages"
        Me.MotionMessagesEnabled.valrevexDisableBackColor = False
        Me.MotionMessagesEnabled.valrevexDisableText = False
        Me.MotionMessagesEnabled.valrevexDpName = "MotionMessagesEnabled"
        Me.MotionMessagesEnabled.valrevexGrpIndex = 1
        '
        'MotionMessageCount
        '
        Me.MotionMessageCount.BackColor = System.Drawing.SystemColors.Control
        Me.MotionMessageCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MotionMessageCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionMessageCount.ForeColor = System.Drawing.Color.Black
        Me.MotionMessageCount.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.MotionMessageCount.Location = New System.Drawing.Point(352, 69)
        Me.MotionMessageCount.Name = "MotionMessageCount"
        Me.MotionMessageCount.Size = New System.Drawing.Size(75, 21)
        Me.MotionMessageCount.TabIndex = 267
        Me.MotionMessageCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MotionMessageCount.valrevexDisableBackColor = False
        Me.MotionMessageCount.valrevexDisableText = False
        Me.MotionMessageCount.valrevexDpName = "MotionMessageCount"
        Me.MotionMessageCount.valrevexGrpIndex = 1
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(1, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(446, 2)
        Me.Label10.TabIndex = 268
        '
        'lblMotionMessageCount
        '
        Me.lblMotionMessageCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotionMessageCount.Location = New System.Drawing.Point(216, 69)
        Me.lblMotionMessageCount.Name = "lblMotionMessageCount"
        Me.lblMotionMessageCount.Size = New System.Drawing.Size(103, 21)
        Me.lblMotionMessageCount.TabIndex = 266
        Me.lblMotionMessageCount.Text = "Messages Count"
        Me.lblMotionMessageCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMotionMessageCount.valrevexDpName = "MotionMessageCount"
        Me.lblMotionMessageCount.valrevexGrpIndex = 1
        '
        'lblMotionNow
        '
        Me.lblMotionNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotionNow.Location = New System.Drawing.Point(7, 16)
        Me.lblMotionNow.Name = "lblMotionNow"
        Me.lblMotionNow.Size = New System.Drawing.Size(97, 21)
        Me.lblMotionNow.TabIndex = 187
        Me.lblMotionNow.Text = "Now"
        Me.lblMotionNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMotionNow.valrevexDpName = "MotionNow"
        Me.lblMotionNow.valrevexGrpIndex = 1
        '
        'lblMotionThreshold
        '
        Me.lblMotionThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotionThreshold.Location = New System.Drawing.Point(216, 16)
        Me.lblMotionThreshold.Name = "lblMotionThreshold"
        Me.lblMotionThreshold.Size = New System.Drawing.Size(144, 21)
        Me.lblMotionThreshold.TabIndex = 188
        Me.lblMotionThreshold.Text = "Threshold"
        Me.lblMotionThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMotionThreshold.valrevexDpName = "MotionThreshold"
        Me.lblMotionThreshold.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(216, 39)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(144, 21)
        Me.ValrevexHeader1.TabIndex = 271
        Me.ValrevexHeader1.Text = "Alarm Status"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "MotionThreshold"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'MotionMessageDestType
        '
        Me.MotionMessageDestType.Controls.Add(Me.pMotionMessageDestType)
        Me.MotionMessageDestType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionMessageDestType.Location = New System.Drawing.Point(17, 94)
        Me.MotionMessageDestType.Name = "MotionMessageDestType"
        Me.MotionMessageDestType.Size = New System.Drawing.Size(419, 75)
        Me.MotionMessageDestType.TabIndex = 37
        Me.MotionMessageDestType.TabStop = False
        Me.MotionMessageDestType.Text = "Destination"
        '
        'pMotionMessageDestType
        '
        Me.pMotionMessageDestType.Controls.Add(Me.rbVNA)
        Me.pMotionMessageDestType.Controls.Add(Me.rbBroadcast)
        Me.pMotionMessageDestType.Controls.Add(Me.MotionMessageVportVNA)
        Me.pMotionMessageDestType.Controls.Add(Me.MotionMessageVnaNum)
        Me.pMotionMessageDestType.Controls.Add(Me.MotionMessageVnaBrdc)
        Me.pMotionMessageDestType.Controls.Add(Me.MotionMessageVportBrdc)
        Me.pMotionMessageDestType.Controls.Add(Me.lblMotionMessageVna)
        Me.pMotionMessageDestType.Controls.Add(Me.lblMotionMessageVportBrdc)
        Me.pMotionMessageDestType.Controls.Add(Me.lblMotionMessageGroup)
        Me.pMotionMessageDestType.Controls.Add(Me.lblMotionMessageVportVna)
        Me.pMotionMessageDestType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pMotionMessageDestType.Location = New System.Drawing.Point(8, 14)
        Me.pMotionMessageDestType.Name = "pMotionMessageDestType"
        Me.pMotionMessageDestType.Size = New System.Drawing.Size(408, 56)
        Me.pMotionMessageDestType.TabIndex = 265
        Me.pMotionMessageDestType.Text = "Destination"
        Me.pMotionMessageDestType.valrevexDisableBackColor = True
        Me.pMotionMessageDestType.valrevexDisableText = False
        Me.pMotionMessageDestType.valrevexDpName = "MotionMessageDestType"
        Me.pMotionMessageDestType.valrevexGrpIndex = 1
        Me.pMotionMessageDestType.valrevexShowValueAsLabel = False
        Me.pMotionMessageDestType.valrevexUseOwnStatusColor = False
        '
        'rbVNA
        '
        Me.rbVNA.CausesValidation = False
        Me.rbVNA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbVNA.HiddenValue = Nothing
        Me.rbVNA.Location = New System.Drawing.Point(8, 3)
        Me.rbVNA.Name = "rbVNA"
        Me.rbVNA.SetColor = System.Drawing.Color.Empty
        Me.rbVNA.SetNoCheck = False
        Me.rbVNA.SetReadOnly = False
        Me.rbVNA.Size = New System.Drawing.Size(88, 21)
        Me.rbVNA.StatusColor = System.Drawing.SystemColors.Window
        Me.rbVNA.TabIndex = 0
        Me.rbVNA.Text = "VNA"
        '
        'rbBroadcast
        '
        Me.rbBroadcast.CausesValidation = False
        Me.rbBroadcast.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbBroadcast.HiddenValue = Nothing
        Me.rbBroadcast.Location = New System.Drawing.Point(8, 27)
        Me.rbBroadcast.Name = "rbBroadcast"
        Me.rbBroadcast.SetColor = System.Drawing.Color.Empty
        Me.rbBroadcast.SetNoCheck = False
        Me.rbBroadcast.SetReadOnly = False
        Me.rbBroadcast.Size = New System.Drawing.Size(144, 21)
        Me.rbBroadcast.StatusColor = System.Drawing.SystemColors.Window
        Me.rbBroadcast.TabIndex = 1
        Me.rbBroadcast.Text = "Broadcast/Multicast"
        '
        'MotionMessageVportVNA
        '
        Me.MotionMessageVportVNA.BackColor = System.Drawing.SystemColors.Control
        Me.MotionMessageVportVNA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.MotionMessageVportVNA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionMessageVportVNA.ForeColor = System.Drawing.Color.Black
        Me.MotionMessageVportVNA.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.MotionMessageVportVNA.ItemHeight = 13
        Me.MotionMessageVportVNA.Location = New System.Drawing.Point(331, 5)
        Me.MotionMessageVportVNA.MaxDropDownItems = 15
        Me.MotionMessageVportVNA.Name = "MotionMessageVportVNA"
        Me.MotionMessageVportVNA.Size = New System.Drawing.Size(65, 21)
        Me.MotionMessageVportVNA.TabIndex = 209
        Me.MotionMessageVportVNA.Text = "-"
        Me.MotionMessageVportVNA.valrevexDisableText = True
        Me.MotionMessageVportVNA.valrevexDpAdditionalValue = Nothing
        Me.MotionMessageVportVNA.valrevexDpMax = 0
        Me.MotionMessageVportVNA.valrevexDpMin = 0
        Me.MotionMessageVportVNA.valrevexDpName = "MotionMessageVport"
        Me.MotionMessageVportVNA.valrevexGrpIndex = 1
        '
        'MotionMessageVnaNum
        '
        Me.MotionMessageVnaNum.BackColor = System.Drawing.SystemColors.Control
        Me.MotionMessageVnaNum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionMessageVnaNum.ForeColor = System.Drawing.SystemColors.Control
        Me.MotionMessageVnaNum.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MotionMessageVnaNum.Location = New System.Drawing.Point(224, 5)
        Me.MotionMessageVnaNum.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MotionMessageVnaNum.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MotionMessageVnaNum.Name = "MotionMessageVnaNum"
        Me.MotionMessageVnaNum.ReadOnly = True
        Me.MotionMessageVnaNum.Size = New System.Drawing.Size(65, 21)
        Me.MotionMessageVnaNum.TabIndex = 199
        Me.MotionMessageVnaNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotionMessageVnaNum.valrevexDisableText = True
        Me.MotionMessageVnaNum.valrevexDpMax = 6143
        Me.MotionMessageVnaNum.valrevexDpMin = 1
        Me.MotionMessageVnaNum.valrevexDpName = "MotionMessageVna"
        Me.MotionMessageVnaNum.valrevexGrpIndex = 1
        '
        'MotionMessageVnaBrdc
        '
        Me.MotionMessageVnaBrdc.BackColor = System.Drawing.SystemColors.Control
        Me.MotionMessageVnaBrdc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionMessageVnaBrdc.ForeColor = System.Drawing.SystemColors.Control
        Me.MotionMessageVnaBrdc.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MotionMessageVnaBrdc.Location = New System.Drawing.Point(224, 31)
        Me.MotionMessageVnaBrdc.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MotionMessageVnaBrdc.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MotionMessageVnaBrdc.Name = "MotionMessageVnaBrdc"
        Me.MotionMessageVnaBrdc.ReadOnly = True
        Me.MotionMessageVnaBrdc.Size = New System.Drawing.Size(65, 21)
        Me.MotionMessageVnaBrdc.TabIndex = 215
        Me.MotionMessageVnaBrdc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MotionMessageVnaBrdc.valrevexDisableText = True
        Me.MotionMessageVnaBrdc.valrevexDpMax = 255
        Me.MotionMessageVnaBrdc.valrevexDpMin = 0
        Me.MotionMessageVnaBrdc.valrevexDpName = "MotionMessageGroup"
        Me.MotionMessageVnaBrdc.valrevexGrpIndex = 1
        '
        'MotionMessageVportBrdc
        '
        Me.MotionMessageVportBrdc.BackColor = System.Drawing.SystemColors.Control
        Me.MotionMessageVportBrdc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.MotionMessageVportBrdc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotionMessageVportBrdc.ForeColor = System.Drawing.Color.Black
        Me.MotionMessageVportBrdc.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.MotionMessageVportBrdc.ItemHeight = 13
        Me.MotionMessageVportBrdc.Location = New System.Drawing.Point(331, 31)
        Me.MotionMessageVportBrdc.MaxDropDownItems = 15
        Me.MotionMessageVportBrdc.Name = "MotionMessageVportBrdc"
        Me.MotionMessageVportBrdc.Size = New System.Drawing.Size(65, 21)
        Me.MotionMessageVportBrdc.TabIndex = 211
        Me.MotionMessageVportBrdc.Text = "-"
        Me.MotionMessageVportBrdc.valrevexDisableText = True
        Me.MotionMessageVportBrdc.valrevexDpAdditionalValue = Nothing
        Me.MotionMessageVportBrdc.valrevexDpMax = 0
        Me.MotionMessageVportBrdc.valrevexDpMin = 0
        Me.MotionMessageVportBrdc.valrevexDpName = "MotionMessageVport"
        Me.MotionMessageVportBrdc.valrevexGrpIndex = 1
        '
        'lblMotionMessageVna
        '
        Me.lblMotionMessageVna.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotionMessageVna.Location = New System.Drawing.Point(176, 5)
        Me.lblMotionMessageVna.Name = "lblMotionMessageVna"
        Me.lblMotionMessageVna.Size = New System.Drawing.Size(52, 21)
        Me.lblMotionMessageVna.TabIndex = 216
        Me.lblMotionMessageVna.Text = "VNA #"
        Me.lblMotionMessageVna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMotionMessageVna.valrevexDpName = "MotionMessageVna"
        Me.lblMotionMessageVna.valrevexGrpIndex = 1
        '
        'lblMotionMessageVportBrdc
        '
        Me.lblMotionMessageVportBrdc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotionMessageVportBrdc.Location = New System.Drawing.Point(291, 31)
        Me.lblMotionMessageVportBrdc.Name = "lblMotionMessageVportBrdc"
        Me.lblMotionMessageVportBrdc.Size = New System.Drawing.Size(52, 21)
        Me.lblMotionMessageVportBrdc.TabIndex = 219
        Me.lblMotionMessageVportBrdc.Text = "Port"
        Me.lblMotionMessageVportBrdc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMotionMessageVportBrdc.valrevexDpName = "MotionMessageVport"
        Me.lblMotionMessageVportBrdc.valrevexGrpIndex = 1
        '
        'lblMotionMessageGroup
        '
        Me.lblMotionMessageGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotionMessageGroup.Location = New System.Drawing.Point(168, 29)
        Me.lblMotionMessageGroup.Name = "lblMotionMessageGroup"
        Me.lblMotionMessageGroup.Size = New System.Drawing.Size(52, 21)
        Me.lblMotionMessageGroup.TabIndex = 218
        Me.lblMotionMessageGroup.Text = "Group #"
        Me.lblMotionMessageGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMotionMessageGroup.valrevexDpName = "MotionMessageGroup"
        Me.lblMotionMessageGroup.valrevexGrpIndex = 1
        '
        'lblMotionMessageVportVna
        '
        Me.lblMotionMessageVportVna.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotionMessageVportVna.Location = New System.Drawing.Point(291, 5)
        Me.lblMotionMessageVportVna.Name = "lblMotionMessageVportVna"
        Me.lblMotionMessageVportVna.Size = New System.Drawing.Size(52, 21)
        Me.lblMotionMessageVportVna.TabIndex = 217
        Me.lblMotionMessageVportVna.Text = "Port"
        Me.lblMotionMessageVportVna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMotionMessageVportVna.valrevexDpName = "MotionMessageVport"
        Me.lblMotionMessageVportVna.valrevexGrpIndex = 1
        '
        'grbVport
        '
        Me.grbVport.Controls.Add(Me.VideoMargin)
        Me.grbVport.Controls.Add(Me.VportCount)
        Me.grbVport.Controls.Add(Me.VportBer)
        Me.grbVport.Controls.Add(Me.SignalStatus)
        Me.grbVport.Controls.Add(Me.VmVport)
        Me.grbVport.Controls.Add(Me.VmVna)
        Me.grbVport.Controls.Add(Me.PaddleBoard)
        Me.grbVport.Controls.Add(Me.lblVideoMargin)
        Me.grbVport.Controls.Add(Me.lblSignalStatus)
        Me.grbVport.Controls.Add(Me.lblVmVport)
        Me.grbVport.Controls.Add(Me.lblVmVna)
        Me.grbVport.Controls.Add(Me.lblPaddleBoard)
        Me.grbVport.Controls.Add(Me.Label21)
        Me.grbVport.Controls.Add(Me.lblVportBer)
        Me.grbVport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVport.Location = New System.Drawing.Point(15, 247)
        Me.grbVport.Name = "grbVport"
        Me.grbVport.Size = New System.Drawing.Size(289, 136)
        Me.grbVport.TabIndex = 36
        Me.grbVport.TabStop = False
        Me.grbVport.Text = " Vport"
        '
        'VideoMargin
        '
        Me.VideoMargin.BackColor = System.Drawing.SystemColors.Control
        Me.VideoMargin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoMargin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoMargin.ForeColor = System.Drawing.Color.Black
        Me.VideoMargin.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VideoMargin.Location = New System.Drawing.Point(176, 109)
        Me.VideoMargin.Name = "VideoMargin"
        Me.VideoMargin.Size = New System.Drawing.Size(104, 21)
        Me.VideoMargin.TabIndex = 40
        Me.VideoMargin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoMargin.valrevexDisableBackColor = False
        Me.VideoMargin.valrevexDisableText = False
        Me.VideoMargin.valrevexDpName = "VideoMargin"
        Me.VideoMargin.valrevexGrpIndex = 1
        '
        'VportCount
        '
        Me.VportCount.BackColor = System.Drawing.SystemColors.Control
        Me.VportCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VportCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VportCount.ForeColor = System.Drawing.Color.Black
        Me.VportCount.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VportCount.Location = New System.Drawing.Point(198, 86)
        Me.VportCount.Name = "VportCount"
        Me.VportCount.Size = New System.Drawing.Size(82, 21)
        Me.VportCount.TabIndex = 38
        Me.VportCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VportCount.valrevexDisableBackColor = False
        Me.VportCount.valrevexDisableText = False
        Me.VportCount.valrevexDpName = "VportCount"
        Me.VportCount.valrevexGrpIndex = 1
        '
        'VportBer
        '
        Me.VportBer.BackColor = System.Drawing.SystemColors.Control
        Me.VportBer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VportBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VportBer.ForeColor = System.Drawing.Color.Black
        Me.VportBer.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VportBer.Location = New System.Drawing.Point(114, 86)
        Me.VportBer.Name = "VportBer"
        Me.VportBer.Size = New System.Drawing.Size(82, 21)
        Me.VportBer.TabIndex = 36
        Me.VportBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VportBer.valrevexDisableBackColor = False
        Me.VportBer.valrevexDisableText = False
        Me.VportBer.valrevexDpName = "VportBer"
        Me.VportBer.valrevexGrpIndex = 1
        '
        'SignalStatus
        '
        Me.SignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SignalStatus.Location = New System.Drawing.Point(114, 63)
        Me.SignalStatus.Name = "SignalStatus"
        Me.SignalStatus.Size = New System.Drawing.Size(166, 21)
        Me.SignalStatus.TabIndex = 34
        Me.SignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStatus.valrevexDisableBackColor = False
        Me.SignalStatus.valrevexDisableText = False
        Me.SignalStatus.valrevexDpName = "SignalStatus"
        Me.SignalStatus.valrevexGrpIndex = 1
        '
        'VmVport
        '
        Me.VmVport.BackColor = System.Drawing.SystemColors.Control
        Me.VmVport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VmVport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VmVport.ForeColor = System.Drawing.Color.Black
        Me.VmVport.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VmVport.Location = New System.Drawing.Point(232, 40)
        Me.VmVport.Name = "VmVport"
        Me.VmVport.Size = New System.Drawing.Size(48, 21)
        Me.VmVport.TabIndex = 32
        Me.VmVport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VmVport.valrevexDisableBackColor = False
        Me.VmVport.valrevexDisableText = False
        Me.VmVport.valrevexDpName = "VmVport"
        Me.VmVport.valrevexGrpIndex = 1
        '
        'VmVna
        '
        Me.VmVna.BackColor = System.Drawing.SystemColors.Control
        Me.VmVna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VmVna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VmVna.ForeColor = System.Drawing.Color.Black
        Me.VmVna.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.VmVna.Location = New System.Drawing.Point(114, 40)
        Me.VmVna.Name = "VmVna"
        Me.VmVna.Size = New System.Drawing.Size(65, 21)
        Me.VmVna.TabIndex = 31
        Me.VmVna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VmVna.valrevexDisableBackColor = False
        Me.VmVna.valrevexDisableText = False
        Me.VmVna.valrevexDpName = "VmVna"
        Me.VmVna.valrevexGrpIndex = 1
        '
        'PaddleBoard
        '
        Me.PaddleBoard.BackColor = System.Drawing.SystemColors.Control
        Me.PaddleBoard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaddleBoard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaddleBoard.ForeColor = System.Drawing.Color.Black
        Me.PaddleBoard.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PaddleBoard.Location = New System.Drawing.Point(114, 17)
        Me.PaddleBoard.Name = "PaddleBoard"
        Me.PaddleBoard.Size = New System.Drawing.Size(166, 21)
        Me.PaddleBoard.TabIndex = 29
        Me.PaddleBoard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PaddleBoard.valrevexDisableBackColor = False
        Me.PaddleBoard.valrevexDisableText = False
        Me.PaddleBoard.valrevexDpName = "PaddleBoard"
        Me.PaddleBoard.valrevexGrpIndex = 1
        '
        'lblVideoMargin
        '
        Me.lblVideoMargin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoMargin.Location = New System.Drawing.Point(8, 109)
        Me.lblVideoMargin.Name = "lblVideoMargin"
        Me.lblVideoMargin.Size = New System.Drawing.Size(176, 21)
        Me.lblVideoMargin.TabIndex = 39
        Me.lblVideoMargin.Text = "Margin (Available Bandwidth)"
        Me.lblVideoMargin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoMargin.valrevexDpName = "VideoMargin"
        Me.lblVideoMargin.valrevexGrpIndex = 1
        '
        'lblSignalStatus
        '
        Me.lblSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalStatus.Location = New System.Drawing.Point(7, 63)
        Me.lblSignalStatus.Name = "lblSignalStatus"
        Me.lblSignalStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblSignalStatus.TabIndex = 7
        Me.lblSignalStatus.Text = "Signal Status"
        Me.lblSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalStatus.valrevexDpName = "SignalStatus"
        Me.lblSignalStatus.valrevexGrpIndex = 1
        '
        'lblVmVport
        '
        Me.lblVmVport.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVmVport.Location = New System.Drawing.Point(189, 40)
        Me.lblVmVport.Name = "lblVmVport"
        Me.lblVmVport.Size = New System.Drawing.Size(49, 21)
        Me.lblVmVport.TabIndex = 3
        Me.lblVmVport.Text = "Vport#"
        Me.lblVmVport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVmVport.valrevexDpName = "VmVport"
        Me.lblVmVport.valrevexGrpIndex = 1
        '
        'lblVmVna
        '
        Me.lblVmVna.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVmVna.Location = New System.Drawing.Point(77, 40)
        Me.lblVmVna.Name = "lblVmVna"
        Me.lblVmVna.Size = New System.Drawing.Size(64, 21)
        Me.lblVmVna.TabIndex = 1
        Me.lblVmVna.Text = "VNA#"
        Me.lblVmVna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVmVna.valrevexDpName = "VmVna"
        Me.lblVmVna.valrevexGrpIndex = 1
        '
        'lblPaddleBoard
        '
        Me.lblPaddleBoard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleBoard.Location = New System.Drawing.Point(7, 17)
        Me.lblPaddleBoard.Name = "lblPaddleBoard"
        Me.lblPaddleBoard.Size = New System.Drawing.Size(137, 21)
        Me.lblPaddleBoard.TabIndex = 0
        Me.lblPaddleBoard.Text = "Paddleboard Type"
        Me.lblPaddleBoard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleBoard.valrevexDpName = "PaddleBoard"
        Me.lblPaddleBoard.valrevexGrpIndex = 1
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 21)
        Me.Label21.TabIndex = 138
        Me.Label21.Text = "VMapper"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVportBer
        '
        Me.lblVportBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVportBer.Location = New System.Drawing.Point(7, 86)
        Me.lblVportBer.Name = "lblVportBer"
        Me.lblVportBer.Size = New System.Drawing.Size(48, 21)
        Me.lblVportBer.TabIndex = 35
        Me.lblVportBer.Text = "Errors"
        Me.lblVportBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVportBer.valrevexDpName = "VportBer"
        Me.lblVportBer.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.Vcxo)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblVcxo)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.ClrCounters)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.Location = New System.Drawing.Point(312, 247)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(168, 137)
        Me.grbUnitMonitor.TabIndex = 32
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'Vcxo
        '
        Me.Vcxo.BackColor = System.Drawing.SystemColors.Control
        Me.Vcxo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vcxo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcxo.ForeColor = System.Drawing.Color.Black
        Me.Vcxo.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Vcxo.Location = New System.Drawing.Point(85, 28)
        Me.Vcxo.Name = "Vcxo"
        Me.Vcxo.Size = New System.Drawing.Size(75, 21)
        Me.Vcxo.TabIndex = 44
        Me.Vcxo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vcxo.valrevexDisableBackColor = False
        Me.Vcxo.valrevexDisableText = False
        Me.Vcxo.valrevexDpName = "Vcxo"
        Me.Vcxo.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(85, 52)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(75, 21)
        Me.UnitTemperature.TabIndex = 41
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblVcxo
        '
        Me.lblVcxo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVcxo.Location = New System.Drawing.Point(7, 28)
        Me.lblVcxo.Name = "lblVcxo"
        Me.lblVcxo.Size = New System.Drawing.Size(113, 21)
        Me.lblVcxo.TabIndex = 43
        Me.lblVcxo.Text = "PLL Voltage"
        Me.lblVcxo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVcxo.valrevexDpName = "Vcxo"
        Me.lblVcxo.valrevexGrpIndex = 1
    End Sub

End Class
