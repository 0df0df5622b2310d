Partial Public Class VIDEO_O
    Inherits UnitBaseControl


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        '
        'grbAudioQuality
        '
        Me.grbAudioQuality.Controls.Add(Me.lblFarEnd)
        Me.grbAudioQuality.Controls.Add(Me.lblWanted)
        Me.grbAudioQuality.Controls.Add(Me.lblBoot)
        Me.grbAudioQuality.Controls.Add(Me.lblFrequencyResponseBoot)
        Me.grbAudioQuality.Controls.Add(Me.lblSamplingRateBoot)
        Me.grbAudioQuality.Controls.Add(Me.lblAudioBootEnabled)
        Me.grbAudioQuality.Controls.Add(Me.lblStereoBoot)
        Me.grbAudioQuality.Controls.Add(Me.lblQuantizing)
        Me.grbAudioQuality.Controls.Add(Me.lblLocalTest)
        Me.grbAudioQuality.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAudioQuality.Location = New System.Drawing.Point(32, 43)
        Me.grbAudioQuality.Name = "grbAudioQuality"
        Me.grbAudioQuality.Size = New System.Drawing.Size(430, 216)
        Me.grbAudioQuality.TabIndex = 22
        Me.grbAudioQuality.TabStop = False
        Me.grbAudioQuality.Text = " Audio Quality"
        '
        'AudioWantedEnabled
        '
        Me.AudioWantedEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.AudioWantedEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AudioWantedEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioWantedEnabled.ForeColor = System.Drawing.Color.Black
        Me.AudioWantedEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.AudioWantedEnabled.ItemHeight = 13
        Me.AudioWantedEnabled.Location = New System.Drawing.Point(216, 28)
        Me.AudioWantedEnabled.MaxDropDownItems = 15
        Me.AudioWantedEnabled.Name = "AudioWantedEnabled"
        Me.AudioWantedEnabled.Size = New System.Drawing.Size(100, 21)
        Me.AudioWantedEnabled.TabIndex = 147
        Me.AudioWantedEnabled.valrevexDisableText = False
        Me.AudioWantedEnabled.valrevexDpAdditionalValue = Nothing
        Me.AudioWantedEnabled.valrevexDpMax = 0
        Me.AudioWantedEnabled.valrevexDpMin = 0
        Me.AudioWantedEnabled.valrevexDpName = "AudioWantedEnabled"
        Me.AudioWantedEnabled.valrevexGrpIndex = 2
        '
        'AudioBootEnabled
        '
        Me.AudioBootEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.AudioBootEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AudioBootEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioBootEnabled.ForeColor = System.Drawing.Color.Black
        Me.AudioBootEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.AudioBootEnabled.ItemHeight = 13
        Me.AudioBootEnabled.Location = New System.Drawing.Point(112, 28)
        Me.AudioBootEnabled.MaxDropDownItems = 15
        Me.AudioBootEnabled.Name = "AudioBootEnabled"
        Me.AudioBootEnabled.Size = New System.Drawing.Size(100, 21)
        Me.AudioBootEnabled.TabIndex = 146
        Me.AudioBootEnabled.valrevexDisableText = False
        Me.AudioBootEnabled.valrevexDpAdditionalValue = Nothing
        Me.AudioBootEnabled.valrevexDpMax = 0
        Me.AudioBootEnabled.valrevexDpMin = 0
        Me.AudioBootEnabled.valrevexDpName = "AudioBootEnabled"
        Me.AudioBootEnabled.valrevexGrpIndex = 2
        '
        'AudioTestWanted
        '
        Me.AudioTestWanted.BackColor = System.Drawing.SystemColors.Window
        Me.AudioTestWanted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AudioTestWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioTestWanted.ForeColor = System.Drawing.Color.Black
        Me.AudioTestWanted.FormatToType = valrevexComboBox.FormatType.None
        Me.AudioTestWanted.ItemHeight = 13
        Me.AudioTestWanted.Location = New System.Drawing.Point(216, 160)
        Me.AudioTestWanted.MaxDropDownItems = 15
        Me.AudioTestWanted.Name = "AudioTestWanted"
        Me.AudioTestWanted.Size = New System.Drawing.Size(100, 21)
        Me.AudioTestWanted.TabIndex = 145
        Me.AudioTestWanted.valrevexDisableText = False
        Me.AudioTestWanted.valrevexDpAdditionalValue = Nothing
        Me.AudioTestWanted.valrevexDpMax = 0
        Me.AudioTestWanted.valrevexDpMin = 0
        Me.AudioTestWanted.valrevexDpName = "AudioTestWanted"
        Me.AudioTestWanted.valrevexGrpIndex = 2
        '
        'GainWanted
        '
        Me.GainWanted.BackColor = System.Drawing.SystemColors.Window
        Me.GainWanted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GainWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainWanted.ForeColor = System.Drawing.Color.Black
        Me.GainWanted.FormatToType = valrevexComboBox.FormatType.None
        Me.GainWanted.ItemHeight = 13
        Me.GainWanted.Location = New System.Drawing.Point(216, 138)
        Me.GainWanted.MaxDropDownItems = 15
        Me.GainWanted.Name = "GainWanted"
        Me.GainWanted.Size = New System.Drawing.Size(100, 21)
        Me.GainWanted.TabIndex = 144
        Me.GainWanted.valrevexDisableText = False
        Me.GainWanted.valrevexDpAdditionalValue = Nothing
        Me.GainWanted.valrevexDpMax = 0
        Me.GainWanted.valrevexDpMin = 0
        Me.GainWanted.valrevexDpName = "GainWanted"
        Me.GainWanted.valrevexGrpIndex = 2
        '
        'StereoWanted
        '
        Me.StereoWanted.BackColor = System.Drawing.SystemColors.Window
        Me.StereoWanted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StereoWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StereoWanted.ForeColor = System.Drawing.Color.Black
        Me.StereoWanted.FormatToType = valrevexComboBox.FormatType.None
        Me.StereoWanted.ItemHeight = 13
        Me.StereoWanted.Location = New System.Drawing.Point(216, 116)
        Me.StereoWanted.MaxDropDownItems = 15
        Me.StereoWanted.Name = "StereoWanted"
        Me.StereoWanted.Size = New System.Drawing.Size(100, 21)
        Me.StereoWanted.TabIndex = 143
        Me.StereoWanted.valrevexDisableText = False
        Me.StereoWanted.valrevexDpAdditionalValue = Nothing
        Me.StereoWanted.valrevexDpMax = 0
        Me.StereoWanted.valrevexDpMin = 0
        Me.StereoWanted.valrevexDpName = "StereoWanted"
        Me.StereoWanted.valrevexGrpIndex = 2
        '
        'QuantizationWanted
        '
        Me.QuantizationWanted.BackColor = System.Drawing.SystemColors.Window
        Me.QuantizationWanted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.QuantizationWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantizationWanted.ForeColor = System.Drawing.Color.Black
        Me.QuantizationWanted.FormatToType = valrevexComboBox.FormatType.None
        Me.QuantizationWanted.ItemHeight = 13
        Me.QuantizationWanted.Location = New System.Drawing.Point(216, 94)
        Me.QuantizationWanted.MaxDropDownItems = 15
        Me.QuantizationWanted.Name = "QuantizationWanted"
        Me.QuantizationWanted.Size = New System.Drawing.Size(100, 21)
        Me.QuantizationWanted.TabIndex = 142
        Me.QuantizationWanted.valrevexDisableText = False
        Me.QuantizationWanted.valrevexDpAdditionalValue = Nothing
        Me.QuantizationWanted.valrevexDpMax = 0
        Me.QuantizationWanted.valrevexDpMin = 0
        Me.QuantizationWanted.valrevexDpName = "QuantizationWanted"
        Me.QuantizationWanted.valrevexGrpIndex = 2
        '
        'FrequencyResponseWanted
        '
        Me.FrequencyResponseWanted.BackColor = System.Drawing.SystemColors.Window
        Me.FrequencyResponseWanted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrequencyResponseWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyResponseWanted.ForeColor = System.Drawing.Color.Black
        Me.FrequencyResponseWanted.FormatToType = valrevexComboBox.FormatType.None
        Me.FrequencyResponseWanted.ItemHeight = 13
        Me.FrequencyResponseWanted.Location = New System.Drawing.Point(216, 72)
        Me.FrequencyResponseWanted.MaxDropDownItems = 15
        Me.FrequencyResponseWanted.Name = "FrequencyResponseWanted"
        Me.FrequencyResponseWanted.Size = New System.Drawing.Size(100, 21)
        Me.FrequencyResponseWanted.TabIndex = 141
        Me.FrequencyResponseWanted.valrevexDisableText = False
        Me.FrequencyResponseWanted.valrevexDpAdditionalValue = Nothing
        Me.FrequencyResponseWanted.valrevexDpMax = 0
        Me.FrequencyResponseWanted.valrevexDpMin = 0
        Me.FrequencyResponseWanted.valrevexDpName = "FrequencyResponseWanted"
        Me.FrequencyResponseWanted.valrevexGrpIndex = 2
        '
        'SamplingRateBoot
        '
        Me.SamplingRateBoot.BackColor = System.Drawing.SystemColors.Control
        Me.SamplingRateBoot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SamplingRateBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingRateBoot.ForeColor = System.Drawing.Color.Black
        Me.SamplingRateBoot.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.SamplingRateBoot.Location = New System.Drawing.Point(112, 50)
        Me.SamplingRateBoot.Name = "SamplingRateBoot"
        Me.SamplingRateBoot.Size = New System.Drawing.Size(100, 21)
        Me.SamplingRateBoot.TabIndex = 139
        Me.SamplingRateBoot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SamplingRateBoot.valrevexDisableBackColor = False
        Me.SamplingRateBoot.valrevexDisableText = False
        Me.SamplingRateBoot.valrevexDpName = "SamplingRateBoot"
        Me.SamplingRateBoot.valrevexGrpIndex = 2
        '
        'AudioTestBoot
        '
        Me.AudioTestBoot.BackColor = System.Drawing.SystemColors.Window
        Me.AudioTestBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AudioTestBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioTestBoot.ForeColor = System.Drawing.Color.Black
        Me.AudioTestBoot.FormatToType = valrevexComboBox.FormatType.None
        Me.AudioTestBoot.ItemHeight = 13
        Me.AudioTestBoot.Location = New System.Drawing.Point(112, 160)
        Me.AudioTestBoot.MaxDropDownItems = 15
        Me.AudioTestBoot.Name = "AudioTestBoot"
        Me.AudioTestBoot.Size = New System.Drawing.Size(100, 21)
        Me.AudioTestBoot.TabIndex = 138
        Me.AudioTestBoot.valrevexDisableText = False
        Me.AudioTestBoot.valrevexDpAdditionalValue = Nothing
        Me.AudioTestBoot.valrevexDpMax = 0
        Me.AudioTestBoot.valrevexDpMin = 0
        Me.AudioTestBoot.valrevexDpName = "AudioTestBoot"
        Me.AudioTestBoot.valrevexGrpIndex = 2
        '
        'GainBoot
        '
        Me.GainBoot.BackColor = System.Drawing.SystemColors.Window
        Me.GainBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GainBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainBoot.ForeColor = System.Drawing.Color.Black
        Me.GainBoot.FormatToType = valrevexComboBox.FormatType.None
        Me.GainBoot.ItemHeight = 13
        Me.GainBoot.Location = New System.Drawing.Point(112, 138)
        Me.GainBoot.MaxDropDownItems = 15
        Me.GainBoot.Name = "GainBoot"
        Me.GainBoot.Size = New System.Drawing.Size(100, 21)
        Me.GainBoot.TabIndex = 137
        Me.GainBoot.valrevexDisableText = False
        Me.GainBoot.valrevexDpAdditionalValue = Nothing
        Me.GainBoot.valrevexDpMax = 0
        Me.GainBoot.valrevexDpMin = 0
        Me.GainBoot.valrevexDpName = "GainBoot"
        Me.GainBoot.valrevexGrpIndex = 2
        '
        'StereoBoot
        '
        Me.StereoBoot.BackColor = System.Drawing.SystemColors.Window
        Me.StereoBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StereoBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StereoBoot.ForeColor = System.Drawing.Color.Black
        Me.StereoBoot.FormatToType = valrevexComboBox.FormatType.None
        Me.StereoBoot.ItemHeight = 13
        Me.StereoBoot.Location = New System.Drawing.Point(112, 116)
        Me.StereoBoot.MaxDropDownItems = 15
        Me.StereoBoot.Name = "StereoBoot"
        Me.StereoBoot.Size = New System.Drawing.Size(100, 21)
        Me.StereoBoot.TabIndex = 136
        Me.StereoBoot.valrevexDisableText = False
        Me.StereoBoot.valrevexDpAdditionalValue = Nothing
        Me.StereoBoot.valrevexDpMax = 0
        Me.StereoBoot.valrevexDpMin = 0
        Me.StereoBoot.valrevexDpName = "StereoBoot"
        Me.StereoBoot.valrevexGrpIndex = 2
        '
        'QuantizationBoot
        '
        Me.QuantizationBoot.BackColor = System.Drawing.SystemColors.Window
        Me.QuantizationBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.QuantizationBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantizationBoot.ForeColor = System.Drawing.Color.Black
        Me.QuantizationBoot.FormatToType = valrevexComboBox.FormatType.None
        Me.QuantizationBoot.ItemHeight = 13
        Me.QuantizationBoot.Location = New System.Drawing.Point(112, 94)
        Me.QuantizationBoot.MaxDropDownItems = 15
        Me.QuantizationBoot.Name = "QuantizationBoot"
        Me.QuantizationBoot.Size = New System.Drawing.Size(100, 21)
        Me.QuantizationBoot.TabIndex = 135
        Me.QuantizationBoot.valrevexDisableText = False
        Me.QuantizationBoot.valrevexDpAdditionalValue = Nothing
        Me.QuantizationBoot.valrevexDpMax = 0
        Me.QuantizationBoot.valrevexDpMin = 0
        Me.QuantizationBoot.valrevexDpName = "QuantizationBoot"
        Me.QuantizationBoot.valrevexGrpIndex = 2
        '
        'FrequencyResponseBoot
        '
        Me.FrequencyResponseBoot.BackColor = System.Drawing.SystemColors.Window
        Me.FrequencyResponseBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrequencyResponseBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyResponseBoot.ForeColor = System.Drawing.Color.Black
        Me.FrequencyResponseBoot.FormatToType = valrevexComboBox.FormatType.None
        Me.FrequencyResponseBoot.ItemHeight = 13
        Me.FrequencyResponseBoot.Location = New System.Drawing.Point(112, 72)
        Me.FrequencyResponseBoot.MaxDropDownItems = 15
        Me.FrequencyResponseBoot.Name = "FrequencyResponseBoot"
        Me.FrequencyResponseBoot.Size = New System.Drawing.Size(100, 21)
        Me.FrequencyResponseBoot.TabIndex = 134
        Me.FrequencyResponseBoot.valrevexDisableText = False
        Me.FrequencyResponseBoot.valrevexDpAdditionalValue = Nothing
        Me.FrequencyResponseBoot.valrevexDpMax = 0
        Me.FrequencyResponseBoot.valrevexDpMin = 0
        Me.FrequencyResponseBoot.valrevexDpName = "FrequencyResponseBoot"
        Me.FrequencyResponseBoot.valrevexGrpIndex = 2
        '
        'AudioTestFar
        '
        Me.AudioTestFar.BackColor = System.Drawing.SystemColors.Control
        Me.AudioTestFar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioTestFar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioTestFar.ForeColor = System.Drawing.Color.Black
        Me.AudioTestFar.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.AudioTestFar.Location = New System.Drawing.Point(320, 160)
        Me.AudioTestFar.Name = "AudioTestFar"
        Me.AudioTestFar.Size = New System.Drawing.Size(100, 21)
        Me.AudioTestFar.TabIndex = 60
        Me.AudioTestFar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioTestFar.valrevexDisableBackColor = False
        Me.AudioTestFar.valrevexDisableText = False
        Me.AudioTestFar.valrevexDpName = "AudioTestFar"
        Me.AudioTestFar.valrevexGrpIndex = 2
        '
        'GainFarEnd
        '
        Me.GainFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.GainFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GainFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainFarEnd.ForeColor = System.Drawing.Color.Black
        Me.GainFarEnd.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.GainFarEnd.Location = New System.Drawing.Point(320, 138)
        Me.GainFarEnd.Name = "GainFarEnd"
        Me.GainFarEnd.Size = New System.Drawing.Size(100, 21)
        Me.GainFarEnd.TabIndex = 56
        Me.GainFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GainFarEnd.valrevexDisableBackColor = False
        Me.GainFarEnd.valrevexDisableText = False
        Me.GainFarEnd.valrevexDpName = "GainFarEnd"
        Me.GainFarEnd.valrevexGrpIndex = 2
        '
        'StereoFarEnd
        '
        Me.StereoFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.StereoFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StereoFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StereoFarEnd.ForeColor = System.Drawing.Color.Black
        Me.StereoFarEnd.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.StereoFarEnd.Location = New System.Drawing.Point(320, 116)
        Me.StereoFarEnd.Name = "StereoFarEnd"
        Me.StereoFarEnd.Size = New System.Drawing.Size(100, 21)
        Me.StereoFarEnd.TabIndex = 52
        Me.StereoFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StereoFarEnd.valrevexDisableBackColor = False
        Me.StereoFarEnd.valrevexDisableText = False
        Me.StereoFarEnd.valrevexDpName = "StereoFarEnd"
        Me.StereoFarEnd.valrevexGrpIndex = 2
        '
        'AudioFarEnd
        '
        Me.AudioFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.AudioFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioFarEnd.ForeColor = System.Drawing.Color.Black
        Me.AudioFarEnd.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.AudioFarEnd.Location = New System.Drawing.Point(320, 28)
        Me.AudioFarEnd.Name = "AudioFarEnd"
        Me.AudioFarEnd.Size = New System.Drawing.Size(100, 21)
        Me.AudioFarEnd.TabIndex = 48
        Me.AudioFarEnd.Text = "Off"
        Me.AudioFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioFarEnd.valrevexDisableBackColor = False
        Me.AudioFarEnd.valrevexDisableText = False
        Me.AudioFarEnd.valrevexDpName = "AudioFarEndEnabled"
        Me.AudioFarEnd.valrevexGrpIndex = 2
        '
        'QuantizationFarEnd
        '
        Me.QuantizationFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.QuantizationFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantizationFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantizationFarEnd.ForeColor = System.Drawing.Color.Black
        Me.QuantizationFarEnd.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.QuantizationFarEnd.Location = New System.Drawing.Point(320, 94)
        Me.QuantizationFarEnd.Name = "QuantizationFarEnd"
        Me.QuantizationFarEnd.Size = New System.Drawing.Size(100, 21)
        Me.QuantizationFarEnd.TabIndex = 44
        Me.QuantizationFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QuantizationFarEnd.valrevexDisableBackColor = False
        Me.QuantizationFarEnd.valrevexDisableText = False
        Me.QuantizationFarEnd.valrevexDpName = "QuantizationFarEnd"
        Me.QuantizationFarEnd.valrevexGrpIndex = 2
        '
        'FrequencyResponseFarEnd
        '
        Me.FrequencyResponseFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.FrequencyResponseFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrequencyResponseFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyResponseFarEnd.ForeColor = System.Drawing.Color.Black
        Me.FrequencyResponseFarEnd.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FrequencyResponseFarEnd.Location = New System.Drawing.Point(320, 72)
        Me.FrequencyResponseFarEnd.Name = "FrequencyResponseFarEnd"
        Me.FrequencyResponseFarEnd.Size = New System.Drawing.Size(100, 21)
        Me.FrequencyResponseFarEnd.TabIndex = 43
        Me.FrequencyResponseFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrequencyResponseFarEnd.valrevexDisableBackColor = False
        Me.FrequencyResponseFarEnd.valrevexDisableText = False
        Me.FrequencyResponseFarEnd.valrevexDpName = "FrequencyResponseFarEnd"
        Me.FrequencyResponseFarEnd.valrevexGrpIndex = 2
        '
        'SamplingRateFarEnd
        '
        Me.SamplingRateFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.SamplingRateFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SamplingRateFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingRateFarEnd.ForeColor = System.Drawing.Color.Black
        Me.SamplingRateFarEnd.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.SamplingRateFarEnd.Location = New System.Drawing.Point(320, 50)
        Me.SamplingRateFarEnd.Name = "SamplingRateFarEnd"
        Me.SamplingRateFarEnd.Size = New System.Drawing.Size(100, 21)
        Me.SamplingRateFarEnd.TabIndex = 42
        Me.SamplingRateFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SamplingRateFarEnd.valrevexDisableBackColor = False
        Me.SamplingRateFarEnd.valrevexDisableText = False
        Me.SamplingRateFarEnd.valrevexDpName = "SamplingRateFarEnd"
        Me.SamplingRateFarEnd.valrevexGrpIndex = 2
        '
        'SamplingRateWanted
        '
        Me.SamplingRateWanted.BackColor = System.Drawing.SystemColors.Control
        Me.SamplingRateWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SamplingRateWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingRateWanted.ForeColor = System.Drawing.Color.Black
        Me.SamplingRateWanted.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.SamplingRateWanted.Location = New System.Drawing.Point(216, 50)
        Me.SamplingRateWanted.Name = "SamplingRateWanted"
        Me.SamplingRateWanted.Size = New System.Drawing.Size(100, 21)
        Me.SamplingRateWanted.TabIndex = 37
        Me.SamplingRateWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SamplingRateWanted.valrevexDisableBackColor = False
        Me.SamplingRateWanted.valrevexDisableText = False
        Me.SamplingRateWanted.valrevexDpName = "SamplingRateWanted"
        Me.SamplingRateWanted.valrevexGrpIndex = 2
        '
        'LocalTest
        '
        Me.LocalTest.BackColor = System.Drawing.SystemColors.Window
        Me.LocalTest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LocalTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalTest.ForeColor = System.Drawing.Color.Black
        Me.LocalTest.FormatToType = valrevexComboBox.FormatType.None
        Me.LocalTest.ItemHeight = 13
        Me.LocalTest.Location = New System.Drawing.Point(112, 189)
        Me.LocalTest.MaxDropDownItems = 15
        Me.LocalTest.Name = "LocalTest"
        Me.LocalTest.Size = New System.Drawing.Size(100, 21)
        Me.LocalTest.TabIndex = 135
        Me.LocalTest.valrevexDisableText = False
        Me.LocalTest.valrevexDpAdditionalValue = Nothing
        Me.LocalTest.valrevexDpMax = 0
        Me.LocalTest.valrevexDpMin = 0
        Me.LocalTest.valrevexDpName = "LocalTest"
        Me.LocalTest.valrevexGrpIndex = 2
        '
        'lblAudioTestBoot
        '
        Me.lblAudioTestBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioTestBoot.Location = New System.Drawing.Point(8, 160)
        Me.lblAudioTestBoot.Name = "lblAudioTestBoot"
        Me.lblAudioTestBoot.Size = New System.Drawing.Size(121, 21)
        Me.lblAudioTestBoot.TabIndex = 57
        Me.lblAudioTestBoot.Text = "Channel Test"
        Me.lblAudioTestBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioTestBoot.valrevexDpName = "AudioTestBoot"
        Me.lblAudioTestBoot.valrevexGrpIndex = 2
        '
        'lblGainBoot
        '
        Me.lblGainBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGainBoot.Location = New System.Drawing.Point(8, 138)
        Me.lblGainBoot.Name = "lblGainBoot"
        Me.lblGainBoot.Size = New System.Drawing.Size(121, 21)
        Me.lblGainBoot.TabIndex = 53
        Me.lblGainBoot.Text = "Gain"
        Me.lblGainBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGainBoot.valrevexDpName = "GainBoot"
        Me.lblGainBoot.valrevexGrpIndex = 2
        '
        'lblFarEnd
        '
        Me.lblFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarEnd.Location = New System.Drawing.Point(320, 11)
        Me.lblFarEnd.Name = "lblFarEnd"
        Me.lblFarEnd.Size = New System.Drawing.Size(100, 16)
        Me.lblFarEnd.TabIndex = 45
        Me.lblFarEnd.Text = "Far End"
        Me.lblFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWanted
        '
        Me.lblWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanted.Location = New System.Drawing.Point(216, 11)
        Me.lblWanted.Name = "lblWanted"
        Me.lblWanted.Size = New System.Drawing.Size(100, 16)
        Me.lblWanted.TabIndex = 40
        Me.lblWanted.Text = "Wanted"
        Me.lblWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBoot
        '
        Me.lblBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoot.Location = New System.Drawing.Point(112, 11)
        Me.lblBoot.Name = "lblBoot"
        Me.lblBoot.Size = New System.Drawing.Size(100, 16)
        Me.lblBoot.TabIndex = 35
        Me.lblBoot.Text = "Boot"
        Me.lblBoot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFrequencyResponseBoot
        '
        Me.lblFrequencyResponseBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequencyResponseBoot.Location = New System.Drawing.Point(7, 72)
        Me.lblFrequencyResponseBoot.Name = "lblFrequencyResponseBoot"
        Me.lblFrequencyResponseBoot.Size = New System.Drawing.Size(121, 21)
        Me.lblFrequencyResponseBoot.TabIndex = 3
        Me.lblFrequencyResponseBoot.Text = "Freq Response"
        Me.lblFrequencyResponseBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrequencyResponseBoot.valrevexDpName = "FrequencyResponseBoot"
        Me.lblFrequencyResponseBoot.valrevexGrpIndex = 2
        '
        'lblSamplingRateBoot
        '
        Me.lblSamplingRateBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamplingRateBoot.Location = New System.Drawing.Point(7, 50)
        Me.lblSamplingRateBoot.Name = "lblSamplingRateBoot"
        Me.lblSamplingRateBoot.Size = New System.Drawing.Size(121, 21)
        Me.lblSamplingRateBoot.TabIndex = 1
        Me.lblSamplingRateBoot.Text = "Sampling Rate"
        Me.lblSamplingRateBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSamplingRateBoot.valrevexDpName = "SamplingRateBoot"
        Me.lblSamplingRateBoot.valrevexGrpIndex = 2
        '
        'lblAudioBootEnabled
        '
        Me.lblAudioBootEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioBootEnabled.Location = New System.Drawing.Point(7, 28)
        Me.lblAudioBootEnabled.Name = "lblAudioBootEnabled"
        Me.lblAudioBootEnabled.Size = New System.Drawing.Size(121, 21)
        Me.lblAudioBootEnabled.TabIndex = 0
        Me.lblAudioBootEnabled.Text = "Audio Channel"
        Me.lblAudioBootEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioBootEnabled.valrevexDpName = "AudioBootEnabled"
        Me.lblAudioBootEnabled.valrevexGrpIndex = 2
        '
        'lblStereoBoot
        '
        Me.lblStereoBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStereoBoot.Location = New System.Drawing.Point(8, 116)
        Me.lblStereoBoot.Name = "lblStereoBoot"
        Me.lblStereoBoot.Size = New System.Drawing.Size(121, 21)
        Me.lblStereoBoot.TabIndex = 49
        Me.lblStereoBoot.Text = "Mono / Stereo"
        Me.lblStereoBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStereoBoot.valrevexDpName = "StereoBoot"
        Me.lblStereoBoot.valrevexGrpIndex = 2
        '
        'lblQuantizing
        '
        Me.lblQuantizing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantizing.Location = New System.Drawing.Point(7, 94)
        Me.lblQuantizing.Name = "lblQuantizing"
        Me.lblQuantizing.Size = New System.Drawing.Size(121, 21)
        Me.lblQuantizing.TabIndex = 7
        Me.lblQuantizing.Text = "Quantizing"
        Me.lblQuantizing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuantizing.valrevexDpName = "QuantizationBoot"
        Me.lblQuantizing.valrevexGrpIndex = 2
        '
        'lblLocalTest
        '
        Me.lblLocalTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalTest.Location = New System.Drawing.Point(8, 189)
        Me.lblLocalTest.Name = "lblLocalTest"
        Me.lblLocalTest.Size = New System.Drawing.Size(112, 21)
        Me.lblLocalTest.TabIndex = 41
        Me.lblLocalTest.Text = "Local Test"
        Me.lblLocalTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalTest.valrevexDpName = "LocalTest"
        Me.lblLocalTest.valrevexGrpIndex = 2
        '
        'grbRcvAudioPackets
        '
        Me.grbRcvAudioPackets.Controls.Add(Me.AudioBitRate)
        Me.grbRcvAudioPackets.Controls.Add(Me.BufferStatus)
        Me.grbRcvAudioPackets.Controls.Add(Me.AudioAlert)
        Me.grbRcvAudioPackets.Controls.Add(Me.cvRate)
        Me.grbRcvAudioPackets.Controls.Add(Me.cvCount)
        Me.grbRcvAudioPackets.Controls.Add(Me.ClrCountersAudio)
        Me.grbRcvAudioPackets.Controls.Add(Me.lblAudioBitRate)
        Me.grbRcvAudioPackets.Controls.Add(Me.lblBufferStatus)
        Me.grbRcvAudioPackets.Controls.Add(Me.lblcvCount)
        Me.grbRcvAudioPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbRcvAudioPackets.Location = New System.Drawing.Point(238, 263)
        Me.grbRcvAudioPackets.Name = "grbRcvAudioPackets"
        Me.grbRcvAudioPackets.Size = New System.Drawing.Size(224, 106)
        Me.grbRcvAudioPackets.TabIndex = 25
        Me.grbRcvAudioPackets.TabStop = False
        Me.grbRcvAudioPackets.Text = " RCV Audio Packets"
        '
        'AudioBitRate
        '
        Me.AudioBitRate.BackColor = System.Drawing.SystemColors.Control
        Me.AudioBitRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioBitRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioBitRate.ForeColor = System.Drawing.Color.Black
        Me.AudioBitRate.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.AudioBitRate.Location = New System.Drawing.Point(104, 16)
        Me.AudioBitRate.Name = "AudioBitRate"
        Me.AudioBitRate.Size = New System.Drawing.Size(112, 21)
        Me.AudioBitRate.TabIndex = 32
        Me.AudioBitRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioBitRate.valrevexDisableBackColor = False
        Me.AudioBitRate.valrevexDisableText = False
        Me.AudioBitRate.valrevexDpName = "AudioBitRate"
        Me.AudioBitRate.valrevexGrpIndex = 2
        '
        'BufferStatus
        '
        Me.BufferStatus.BackColor = System.Drawing.SystemColors.Control
        Me.BufferStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BufferStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BufferStatus.ForeColor = System.Drawing.Color.Black
        Me.BufferStatus.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.BufferStatus.Location = New System.Drawing.Point(104, 38)
        Me.BufferStatus.Name = "BufferStatus"
        Me.BufferStatus.Size = New System.Drawing.Size(112, 21)
        Me.BufferStatus.TabIndex = 39
        Me.BufferStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BufferStatus.valrevexDisableBackColor = False
        Me.BufferStatus.valrevexDisableText = False
        Me.BufferStatus.valrevexDpName = "BufferStatus"
        Me.BufferStatus.valrevexGrpIndex = 2
        '
        'AudioAlert
        '
        Me.AudioAlert.BackColor = System.Drawing.SystemColors.Window
        Me.AudioAlert.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AudioAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioAlert.ForeColor = System.Drawing.Color.Black
        Me.AudioAlert.Location = New System.Drawing.Point(30, 59)
        Me.AudioAlert.Name = "AudioAlert"
        Me.AudioAlert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AudioAlert.Size = New System.Drawing.Size(88, 21)
        Me.AudioAlert.TabIndex = 47
        Me.AudioAlert.Text = "Enable Alert"
        Me.AudioAlert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AudioAlert.valrevexDisableBackColor = False
        Me.AudioAlert.valrevexDisableText = False
        Me.AudioAlert.valrevexDpName = "AudioAlert"
        Me.AudioAlert.valrevexGrpIndex = 2
        '
        'cvRate
        '
        Me.cvRate.BackColor = System.Drawing.SystemColors.Control
        Me.cvRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cvRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cvRate.ForeColor = System.Drawing.Color.Black
        Me.cvRate.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.cvRate.Location = New System.Drawing.Point(51, 80)
        Me.cvRate.Name = "cvRate"
        Me.cvRate.Size = New System.Drawing.Size(53, 21)
        Me.cvRate.TabIndex = 137
        Me.cvRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cvRate.valrevexDisableBackColor = False
        Me.cvRate.valrevexDisableText = False
        Me.cvRate.valrevexDpName = "cvRate"
        Me.cvRate.valrevexGrpIndex = 2
        '
        'cvCount
        '
        Me.cvCount.BackColor = System.Drawing.SystemColors.Control
        Me.cvCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cvCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cvCount.ForeColor = System.Drawing.Color.Black
        Me.cvCount.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.cvCount.Location = New System.Drawing.Point(104, 80)
        Me.cvCount.Name = "cvCount"
        Me.cvCount.Size = New System.Drawing.Size(59, 21)
        Me.cvCount.TabIndex = 136
        Me.cvCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cvCount.valrevexDisableBackColor = False
        Me.cvCount.valrevexDisableText = False
        Me.cvCount.valrevexDpName = "cvCount"
        Me.cvCount.valrevexGrpIndex = 2
        '
        'ClrCountersAudio
        '
        Me.ClrCountersAudio.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrCountersAudio.BackColor = System.Drawing.SystemColors.Control
        Me.ClrCountersAudio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClrCountersAudio.ForeColor = System.Drawing.Color.Black
        Me.ClrCountersAudio.Location = New System.Drawing.Point(166, 81)
        Me.ClrCountersAudio.Name = "ClrCountersAudio"
        Me.ClrCountersAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrCountersAudio.Size = New System.Drawing.Size(50, 20)
        Me.ClrCountersAudio.TabIndex = 140
        Me.ClrCountersAudio.Text = "Clear"
        Me.ClrCountersAudio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrCountersAudio.valrevexDisableBackColor = False
        Me.ClrCountersAudio.valrevexDisableText = False
        Me.ClrCountersAudio.valrevexDpName = "ClrCvCount"
        Me.ClrCountersAudio.valrevexGrpIndex = 1
        '
        'lblAudioBitRate
        '
        Me.lblAudioBitRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioBitRate.Location = New System.Drawing.Point(7, 16)
        Me.lblAudioBitRate.Name = "lblAudioBitRate"
        Me.lblAudioBitRate.Size = New System.Drawing.Size(145, 21)
        Me.lblAudioBitRate.TabIndex = 3
        Me.lblAudioBitRate.Text = "Bit Rate"
        Me.lblAudioBitRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioBitRate.valrevexDpName = "AudioBitRate"
        Me.lblAudioBitRate.valrevexGrpIndex = 2
        '
        'lblBufferStatus
        '
        Me.lblBufferStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBufferStatus.Location = New System.Drawing.Point(7, 38)
        Me.lblBufferStatus.Name = "lblBufferStatus"
        Me.lblBufferStatus.Size = New System.Drawing.Size(120, 21)
        Me.lblBufferStatus.TabIndex = 36
        Me.lblBufferStatus.Text = "Buffer Status"
        Me.lblBufferStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBufferStatus.valrevexDpName = "BufferStatus"
        Me.lblBufferStatus.valrevexGrpIndex = 2
        '
        'lblcvCount
        '
        Me.lblcvCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcvCount.Location = New System.Drawing.Point(7, 80)
        Me.lblcvCount.Name = "lblcvCount"
        Me.lblcvCount.Size = New System.Drawing.Size(64, 21)
        Me.lblcvCount.TabIndex = 37
        Me.lblcvCount.Text = "Errors"
        Me.lblcvCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblcvCount.valrevexDpName = "cvCount"
        Me.lblcvCount.valrevexGrpIndex = 2
        '
        'grbFarendAgsStatus
        '
        Me.grbFarendAgsStatus.Controls.Add(Me.AudioMargin)
        Me.grbFarendAgsStatus.Controls.Add(Me.CurrentGain)
        Me.grbFarendAgsStatus.Controls.Add(Me.lblAudioMargin)
        Me.grbFarendAgsStatus.Controls.Add(Me.lblCurrentGain)
        Me.grbFarendAgsStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbFarendAgsStatus.Location = New System.Drawing.Point(32, 263)
        Me.grbFarendAgsStatus.Name = "grbFarendAgsStatus"
        Me.grbFarendAgsStatus.Size = New System.Drawing.Size(200, 106)
        Me.grbFarendAgsStatus.TabIndex = 24
        Me.grbFarendAgsStatus.TabStop = False
        Me.grbFarendAgsStatus.Text = " Far-End AGC Status"
        '
        'AudioMargin
        '
        Me.AudioMargin.BackColor = System.Drawing.SystemColors.Control
        Me.AudioMargin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioMargin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioMargin.ForeColor = System.Drawing.Color.Black
        Me.AudioMargin.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.AudioMargin.Location = New System.Drawing.Point(112, 47)
        Me.AudioMargin.Name = "AudioMargin"
        Me.AudioMargin.Size = New System.Drawing.Size(80, 21)
        Me.AudioMargin.TabIndex = 31
        Me.AudioMargin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioMargin.valrevexDisableBackColor = False
        Me.AudioMargin.valrevexDisableText = False
        Me.AudioMargin.valrevexDpName = "AudioMargin"
        Me.AudioMargin.valrevexGrpIndex = 2
        '
        'CurrentGain
        '
        Me.CurrentGain.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentGain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentGain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentGain.ForeColor = System.Drawing.Color.Black
        Me.CurrentGain.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.CurrentGain.Location = New System.Drawing.Point(112, 24)
        Me.CurrentGain.Name = "CurrentGain"
        Me.CurrentGain.Size = New System.Drawing.Size(80, 21)
        Me.CurrentGain.TabIndex = 29
        Me.CurrentGain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentGain.valrevexDisableBackColor = False
    End Sub

End Class
