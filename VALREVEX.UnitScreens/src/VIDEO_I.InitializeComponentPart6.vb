Partial Public Class VIDEO_I
    Inherits UnitBaseControl

#Region "Component part 6"

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 52)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(113, 21)
        Me.lblUnitTemperature.TabIndex = 42
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'ClrCounters
        '
        Me.ClrCounters.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrCounters.BackColor = System.Drawing.SystemColors.Control
        Me.ClrCounters.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClrCounters.ForeColor = System.Drawing.Color.Black
        Me.ClrCounters.Location = New System.Drawing.Point(40, 97)
        Me.ClrCounters.Name = "ClrCounters"
        Me.ClrCounters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrCounters.Size = New System.Drawing.Size(96, 20)
        Me.ClrCounters.TabIndex = 139
        Me.ClrCounters.Text = "Clear Counts"
        Me.ClrCounters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrCounters.valrevexDisableBackColor = False
        Me.ClrCounters.valrevexDisableText = False
        Me.ClrCounters.valrevexDpName = "ClrCvCount"
        Me.ClrCounters.valrevexGrpIndex = 1
        '
        'tpAudio
        '
        Me.tpAudio.Controls.Add(Me.grbAudioMode)
        Me.tpAudio.Controls.Add(Me.grbAudioQuality)
        Me.tpAudio.Controls.Add(Me.grbAgcStatus)
        Me.tpAudio.Controls.Add(Me.grbXmtAudioPackets)
        Me.tpAudio.Location = New System.Drawing.Point(4, 21)
        Me.tpAudio.Name = "tpAudio"
        Me.tpAudio.Size = New System.Drawing.Size(492, 391)
        Me.tpAudio.TabIndex = 1
        Me.tpAudio.Text = "Audio"
        '
        'grbAudioMode
        '
        Me.grbAudioMode.Controls.Add(Me.AudioMode)
        Me.grbAudioMode.Controls.Add(Me.AudioBoardStatus)
        Me.grbAudioMode.Controls.Add(Me.lblAudioBoardStatus)
        Me.grbAudioMode.Controls.Add(Me.lblAudioMode)
        Me.grbAudioMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAudioMode.Location = New System.Drawing.Point(31, 16)
        Me.grbAudioMode.Name = "grbAudioMode"
        Me.grbAudioMode.Size = New System.Drawing.Size(430, 40)
        Me.grbAudioMode.TabIndex = 24
        Me.grbAudioMode.TabStop = False
        '
        'AudioMode
        '
        Me.AudioMode.BackColor = System.Drawing.SystemColors.Control
        Me.AudioMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioMode.ForeColor = System.Drawing.Color.Black
        Me.AudioMode.FormatToType = valrevexLabel.FormatType.None
        Me.AudioMode.Location = New System.Drawing.Point(88, 12)
        Me.AudioMode.Name = "AudioMode"
        Me.AudioMode.Size = New System.Drawing.Size(72, 21)
        Me.AudioMode.TabIndex = 34
        Me.AudioMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioMode.valrevexDisableBackColor = False
        Me.AudioMode.valrevexDisableText = False
        Me.AudioMode.valrevexDpName = "AudioMode"
        Me.AudioMode.valrevexGrpIndex = 2
        '
        'AudioBoardStatus
        '
        Me.AudioBoardStatus.BackColor = System.Drawing.SystemColors.Control
        Me.AudioBoardStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioBoardStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioBoardStatus.ForeColor = System.Drawing.Color.Black
        Me.AudioBoardStatus.FormatToType = valrevexLabel.FormatType.None
        Me.AudioBoardStatus.Location = New System.Drawing.Point(320, 12)
        Me.AudioBoardStatus.Name = "AudioBoardStatus"
        Me.AudioBoardStatus.Size = New System.Drawing.Size(100, 21)
        Me.AudioBoardStatus.TabIndex = 36
        Me.AudioBoardStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioBoardStatus.valrevexDisableBackColor = False
        Me.AudioBoardStatus.valrevexDisableText = False
        Me.AudioBoardStatus.valrevexDpName = "AudioBoardStatus"
        Me.AudioBoardStatus.valrevexGrpIndex = 2
        '
        'lblAudioBoardStatus
        '
        Me.lblAudioBoardStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioBoardStatus.Location = New System.Drawing.Point(200, 12)
        Me.lblAudioBoardStatus.Name = "lblAudioBoardStatus"
        Me.lblAudioBoardStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblAudioBoardStatus.TabIndex = 35
        Me.lblAudioBoardStatus.Text = "Audio Board Status"
        Me.lblAudioBoardStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioBoardStatus.valrevexDpName = "AudioBoardStatus"
        Me.lblAudioBoardStatus.valrevexGrpIndex = 2
        '
        'lblAudioMode
        '
        Me.lblAudioMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioMode.Location = New System.Drawing.Point(8, 12)
        Me.lblAudioMode.Name = "lblAudioMode"
        Me.lblAudioMode.Size = New System.Drawing.Size(121, 21)
        Me.lblAudioMode.TabIndex = 33
        Me.lblAudioMode.Text = "Audio Mode"
        Me.lblAudioMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioMode.valrevexDpName = "AudioMode"
        Me.lblAudioMode.valrevexGrpIndex = 2
        '
        'grbAudioQuality
        '
        Me.grbAudioQuality.Controls.Add(Me.AudioForce)
        Me.grbAudioQuality.Controls.Add(Me.SamplingRateForce)
        Me.grbAudioQuality.Controls.Add(Me.AudioTestForce)
        Me.grbAudioQuality.Controls.Add(Me.GainForce)
        Me.grbAudioQuality.Controls.Add(Me.StereoForce)
        Me.grbAudioQuality.Controls.Add(Me.QuantizationForce)
        Me.grbAudioQuality.Controls.Add(Me.FrequencyResponseForce)
        Me.grbAudioQuality.Controls.Add(Me.AudioTestNow)
        Me.grbAudioQuality.Controls.Add(Me.AudioTestWanted)
        Me.grbAudioQuality.Controls.Add(Me.GainNow)
        Me.grbAudioQuality.Controls.Add(Me.GainWanted)
        Me.grbAudioQuality.Controls.Add(Me.lblGainForce)
        Me.grbAudioQuality.Controls.Add(Me.StereoNow)
        Me.grbAudioQuality.Controls.Add(Me.StereoWanted)
        Me.grbAudioQuality.Controls.Add(Me.AudioInUse)
        Me.grbAudioQuality.Controls.Add(Me.AudioWanted)
        Me.grbAudioQuality.Controls.Add(Me.lblInUse)
        Me.grbAudioQuality.Controls.Add(Me.QuantizationNow)
        Me.grbAudioQuality.Controls.Add(Me.FrequencyResponseNow)
        Me.grbAudioQuality.Controls.Add(Me.SamplingRateNow)
        Me.grbAudioQuality.Controls.Add(Me.lblWanted)
        Me.grbAudioQuality.Controls.Add(Me.QuantizationWanted)
        Me.grbAudioQuality.Controls.Add(Me.FrequencyResponseWanted)
        Me.grbAudioQuality.Controls.Add(Me.SamplingRateWanted)
        Me.grbAudioQuality.Controls.Add(Me.lblForce)
        Me.grbAudioQuality.Controls.Add(Me.lblFrequencyResponseForce)
        Me.grbAudioQuality.Controls.Add(Me.lblSamplingRateNow)
        Me.grbAudioQuality.Controls.Add(Me.lblAudioForce)
        Me.grbAudioQuality.Controls.Add(Me.lblStereoForce)
        Me.grbAudioQuality.Controls.Add(Me.lblQuantizationForce)
        Me.grbAudioQuality.Controls.Add(Me.lblAudioTestForce)
        Me.grbAudioQuality.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAudioQuality.Location = New System.Drawing.Point(31, 72)
        Me.grbAudioQuality.Name = "grbAudioQuality"
        Me.grbAudioQuality.Size = New System.Drawing.Size(430, 200)
        Me.grbAudioQuality.TabIndex = 20
        Me.grbAudioQuality.TabStop = False
        Me.grbAudioQuality.Text = " Audio Quality"
        '
        'AudioForce
        '
        Me.AudioForce.BackColor = System.Drawing.SystemColors.Window
        Me.AudioForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AudioForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioForce.ForeColor = System.Drawing.Color.Black
        Me.AudioForce.FormatToType = valrevexComboBox.FormatType.None
        Me.AudioForce.ItemHeight = 13
        Me.AudioForce.Location = New System.Drawing.Point(216, 32)
        Me.AudioForce.MaxDropDownItems = 15
        Me.AudioForce.Name = "AudioForce"
        Me.AudioForce.Size = New System.Drawing.Size(100, 21)
        Me.AudioForce.TabIndex = 140
        Me.AudioForce.valrevexDisableText = False
        Me.AudioForce.valrevexDpAdditionalValue = Nothing
        Me.AudioForce.valrevexDpMax = 0
        Me.AudioForce.valrevexDpMin = 0
        Me.AudioForce.valrevexDpName = "AudioForce"
        Me.AudioForce.valrevexGrpIndex = 2
        '
        'SamplingRateForce
        '
        Me.SamplingRateForce.BackColor = System.Drawing.SystemColors.Control
        Me.SamplingRateForce.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SamplingRateForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingRateForce.ForeColor = System.Drawing.Color.Black
        Me.SamplingRateForce.FormatToType = valrevexLabel.FormatType.None
        Me.SamplingRateForce.Location = New System.Drawing.Point(216, 55)
        Me.SamplingRateForce.Name = "SamplingRateForce"
        Me.SamplingRateForce.Size = New System.Drawing.Size(100, 21)
        Me.SamplingRateForce.TabIndex = 139
        Me.SamplingRateForce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SamplingRateForce.valrevexDisableBackColor = False
        Me.SamplingRateForce.valrevexDisableText = False
        Me.SamplingRateForce.valrevexDpName = "SamplingRateForce"
        Me.SamplingRateForce.valrevexGrpIndex = 2
        '
        'AudioTestForce
        '
        Me.AudioTestForce.BackColor = System.Drawing.SystemColors.Window
        Me.AudioTestForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AudioTestForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioTestForce.ForeColor = System.Drawing.Color.Black
        Me.AudioTestForce.FormatToType = valrevexComboBox.FormatType.None
        Me.AudioTestForce.ItemHeight = 13
        Me.AudioTestForce.Location = New System.Drawing.Point(216, 170)
        Me.AudioTestForce.MaxDropDownItems = 15
        Me.AudioTestForce.Name = "AudioTestForce"
        Me.AudioTestForce.Size = New System.Drawing.Size(100, 21)
        Me.AudioTestForce.TabIndex = 138
        Me.AudioTestForce.valrevexDisableText = False
        Me.AudioTestForce.valrevexDpAdditionalValue = Nothing
        Me.AudioTestForce.valrevexDpMax = 0
        Me.AudioTestForce.valrevexDpMin = 0
        Me.AudioTestForce.valrevexDpName = "AudioTestForce"
        Me.AudioTestForce.valrevexGrpIndex = 2
        '
        'GainForce
        '
        Me.GainForce.BackColor = System.Drawing.SystemColors.Window
        Me.GainForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GainForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainForce.ForeColor = System.Drawing.Color.Black
        Me.GainForce.FormatToType = valrevexComboBox.FormatType.None
        Me.GainForce.ItemHeight = 13
        Me.GainForce.Location = New System.Drawing.Point(216, 147)
        Me.GainForce.MaxDropDownItems = 15
        Me.GainForce.Name = "GainForce"
        Me.GainForce.Size = New System.Drawing.Size(100, 21)
        Me.GainForce.TabIndex = 137
        Me.GainForce.valrevexDisableText = False
        Me.GainForce.valrevexDpAdditionalValue = Nothing
        Me.GainForce.valrevexDpMax = 0
        Me.GainForce.valrevexDpMin = 0
        Me.GainForce.valrevexDpName = "GainForce"
        Me.GainForce.valrevexGrpIndex = 2
        '
        'StereoForce
        '
        Me.StereoForce.BackColor = System.Drawing.SystemColors.Window
        Me.StereoForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StereoForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StereoForce.ForeColor = System.Drawing.Color.Black
        Me.StereoForce.FormatToType = valrevexComboBox.FormatType.None
        Me.StereoForce.ItemHeight = 13
        Me.StereoForce.Location = New System.Drawing.Point(216, 124)
        Me.StereoForce.MaxDropDownItems = 15
        Me.StereoForce.Name = "StereoForce"
        Me.StereoForce.Size = New System.Drawing.Size(100, 21)
        Me.StereoForce.TabIndex = 136
        Me.StereoForce.valrevexDisableText = False
        Me.StereoForce.valrevexDpAdditionalValue = Nothing
        Me.StereoForce.valrevexDpMax = 0
        Me.StereoForce.valrevexDpMin = 0
        Me.StereoForce.valrevexDpName = "StereoForce"
        Me.StereoForce.valrevexGrpIndex = 2
        '
        'QuantizationForce
        '
        Me.QuantizationForce.BackColor = System.Drawing.SystemColors.Window
        Me.QuantizationForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.QuantizationForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantizationForce.ForeColor = System.Drawing.Color.Black
        Me.QuantizationForce.FormatToType = valrevexComboBox.FormatType.None
        Me.QuantizationForce.ItemHeight = 13
        Me.QuantizationForce.Location = New System.Drawing.Point(216, 101)
        Me.QuantizationForce.MaxDropDownItems = 15
        Me.QuantizationForce.Name = "QuantizationForce"
        Me.QuantizationForce.Size = New System.Drawing.Size(100, 21)
        Me.QuantizationForce.TabIndex = 135
        Me.QuantizationForce.valrevexDisableText = False
        Me.QuantizationForce.valrevexDpAdditionalValue = Nothing
        Me.QuantizationForce.valrevexDpMax = 0
        Me.QuantizationForce.valrevexDpMin = 0
        Me.QuantizationForce.valrevexDpName = "QuantizationForce"
        Me.QuantizationForce.valrevexGrpIndex = 2
        '
        'FrequencyResponseForce
        '
        Me.FrequencyResponseForce.BackColor = System.Drawing.SystemColors.Window
        Me.FrequencyResponseForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrequencyResponseForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyResponseForce.ForeColor = System.Drawing.Color.Black
        Me.FrequencyResponseForce.FormatToType = valrevexComboBox.FormatType.None
        Me.FrequencyResponseForce.ItemHeight = 13
        Me.FrequencyResponseForce.Location = New System.Drawing.Point(216, 78)
        Me.FrequencyResponseForce.MaxDropDownItems = 15
        Me.FrequencyResponseForce.Name = "FrequencyResponseForce"
        Me.FrequencyResponseForce.Size = New System.Drawing.Size(100, 21)
        Me.FrequencyResponseForce.TabIndex = 134
        Me.FrequencyResponseForce.valrevexDisableText = False
        Me.FrequencyResponseForce.valrevexDpAdditionalValue = Nothing
        Me.FrequencyResponseForce.valrevexDpMax = 0
        Me.FrequencyResponseForce.valrevexDpMin = 0
        Me.FrequencyResponseForce.valrevexDpName = "FrequencyResponseForce"
        Me.FrequencyResponseForce.valrevexGrpIndex = 2
        '
        'AudioTestNow
        '
        Me.AudioTestNow.BackColor = System.Drawing.SystemColors.Control
        Me.AudioTestNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioTestNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioTestNow.ForeColor = System.Drawing.Color.Black
        Me.AudioTestNow.FormatToType = valrevexLabel.FormatType.None
        Me.AudioTestNow.Location = New System.Drawing.Point(320, 170)
        Me.AudioTestNow.Name = "AudioTestNow"
        Me.AudioTestNow.Size = New System.Drawing.Size(100, 21)
        Me.AudioTestNow.TabIndex = 60
        Me.AudioTestNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioTestNow.valrevexDisableBackColor = False
        Me.AudioTestNow.valrevexDisableText = False
        Me.AudioTestNow.valrevexDpName = "AudioTestNow"
        Me.AudioTestNow.valrevexGrpIndex = 2
        '
        'AudioTestWanted
        '
        Me.AudioTestWanted.BackColor = System.Drawing.SystemColors.Control
        Me.AudioTestWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioTestWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioTestWanted.ForeColor = System.Drawing.Color.Black
        Me.AudioTestWanted.FormatToType = valrevexLabel.FormatType.None
        Me.AudioTestWanted.Location = New System.Drawing.Point(112, 170)
        Me.AudioTestWanted.Name = "AudioTestWanted"
        Me.AudioTestWanted.Size = New System.Drawing.Size(100, 21)
        Me.AudioTestWanted.TabIndex = 59
        Me.AudioTestWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioTestWanted.valrevexDisableBackColor = False
        Me.AudioTestWanted.valrevexDisableText = False
        Me.AudioTestWanted.valrevexDpName = "AudioTestWanted"
        Me.AudioTestWanted.valrevexGrpIndex = 2
        '
        'GainNow
        '
        Me.GainNow.BackColor = System.Drawing.SystemColors.Control
        Me.GainNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GainNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainNow.ForeColor = System.Drawing.Color.Black
        Me.GainNow.FormatToType = valrevexLabel.FormatType.None
        Me.GainNow.Location = New System.Drawing.Point(320, 147)
        Me.GainNow.Name = "GainNow"
        Me.GainNow.Size = New System.Drawing.Size(100, 21)
        Me.GainNow.TabIndex = 56
        Me.GainNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GainNow.valrevexDisableBackColor = False
        Me.GainNow.valrevexDisableText = False
        Me.GainNow.valrevexDpName = "GainNow"
        Me.GainNow.valrevexGrpIndex = 2
        '
        'GainWanted
        '
        Me.GainWanted.BackColor = System.Drawing.SystemColors.Control
        Me.GainWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GainWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainWanted.ForeColor = System.Drawing.Color.Black
        Me.GainWanted.FormatToType = valrevexLabel.FormatType.None
        Me.GainWanted.Location = New System.Drawing.Point(112, 147)
        Me.GainWanted.Name = "GainWanted"
        Me.GainWanted.Size = New System.Drawing.Size(100, 21)
        Me.GainWanted.TabIndex = 55
        Me.GainWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GainWanted.valrevexDisableBackColor = False
        Me.GainWanted.valrevexDisableText = False
        Me.GainWanted.valrevexDpName = "GainWanted"
        Me.GainWanted.valrevexGrpIndex = 2
        '
        'lblGainForce
        '
        Me.lblGainForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGainForce.Location = New System.Drawing.Point(8, 147)
        Me.lblGainForce.Name = "lblGainForce"
        Me.lblGainForce.Size = New System.Drawing.Size(113, 21)
        Me.lblGainForce.TabIndex = 53
        Me.lblGainForce.Text = "Gain"
        Me.lblGainForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGainForce.valrevexDpName = "GainForce"
        Me.lblGainForce.valrevexGrpIndex = 2
        '
        'StereoNow
        '
        Me.StereoNow.BackColor = System.Drawing.SystemColors.Control
        Me.StereoNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StereoNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StereoNow.ForeColor = System.Drawing.Color.Black
        Me.StereoNow.FormatToType = valrevexLabel.FormatType.None
        Me.StereoNow.Location = New System.Drawing.Point(320, 124)
        Me.StereoNow.Name = "StereoNow"
        Me.StereoNow.Size = New System.Drawing.Size(100, 21)
        Me.StereoNow.TabIndex = 52
        Me.StereoNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StereoNow.valrevexDisableBackColor = False
        Me.StereoNow.valrevexDisableText = False
        Me.StereoNow.valrevexDpName = "StereoNow"
        Me.StereoNow.valrevexGrpIndex = 2
        '
        'StereoWanted
        '
        Me.StereoWanted.BackColor = System.Drawing.SystemColors.Control
        Me.StereoWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StereoWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StereoWanted.ForeColor = System.Drawing.Color.Black
        Me.StereoWanted.FormatToType = valrevexLabel.FormatType.None
        Me.StereoWanted.Location = New System.Drawing.Point(112, 124)
        Me.StereoWanted.Name = "StereoWanted"
        Me.StereoWanted.Size = New System.Drawing.Size(100, 21)
        Me.StereoWanted.TabIndex = 51
        Me.StereoWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StereoWanted.valrevexDisableBackColor = False
        Me.StereoWanted.valrevexDisableText = False
        Me.StereoWanted.valrevexDpName = "StereoWanted"
        Me.StereoWanted.valrevexGrpIndex = 2
        '
        'AudioInUse
        '
        Me.AudioInUse.BackColor = System.Drawing.SystemColors.Control
        Me.AudioInUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioInUse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioInUse.ForeColor = System.Drawing.Color.Black
        Me.AudioInUse.FormatToType = valrevexLabel.FormatType.None
        Me.AudioInUse.Location = New System.Drawing.Point(320, 32)
        Me.AudioInUse.Name = "AudioInUse"
        Me.AudioInUse.Size = New System.Drawing.Size(100, 21)
        Me.AudioInUse.TabIndex = 48
        Me.AudioInUse.Text = "Off"
        Me.AudioInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioInUse.valrevexDisableBackColor = False
        Me.AudioInUse.valrevexDisableText = False
        Me.AudioInUse.valrevexDpName = "AudioInUse"
        Me.AudioInUse.valrevexGrpIndex = 2
        '
        'AudioWanted
        '
        Me.AudioWanted.BackColor = System.Drawing.SystemColors.Control
        Me.AudioWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioWanted.ForeColor = System.Drawing.Color.Black
        Me.AudioWanted.FormatToType = valrevexLabel.FormatType.None
        Me.AudioWanted.Location = New System.Drawing.Point(112, 32)
        Me.AudioWanted.Name = "AudioWanted"
        Me.AudioWanted.Size = New System.Drawing.Size(100, 21)
        Me.AudioWanted.TabIndex = 47
        Me.AudioWanted.Text = "Off"
        Me.AudioWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioWanted.valrevexDisableBackColor = False
        Me.AudioWanted.valrevexDisableText = False
        Me.AudioWanted.valrevexDpName = "AudioWanted"
        Me.AudioWanted.valrevexGrpIndex = 2
        '
        'lblInUse
        '
        Me.lblInUse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInUse.Location = New System.Drawing.Point(320, 14)
        Me.lblInUse.Name = "lblInUse"
        Me.lblInUse.Size = New System.Drawing.Size(100, 16)
        Me.lblInUse.TabIndex = 45
        Me.lblInUse.Text = "In Use"
        Me.lblInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QuantizationNow
        '
        Me.QuantizationNow.BackColor = System.Drawing.SystemColors.Control
        Me.QuantizationNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantizationNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantizationNow.ForeColor = System.Drawing.Color.Black
        Me.QuantizationNow.FormatToType = valrevexLabel.FormatType.None
        Me.QuantizationNow.Location = New System.Drawing.Point(320, 101)
        Me.QuantizationNow.Name = "QuantizationNow"
        Me.QuantizationNow.Size = New System.Drawing.Size(100, 21)
        Me.QuantizationNow.TabIndex = 44
        Me.QuantizationNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QuantizationNow.valrevexDisableBackColor = False
        Me.QuantizationNow.valrevexDisableText = False
        Me.QuantizationNow.valrevexDpName = "QuantizationNow"
        Me.QuantizationNow.valrevexGrpIndex = 2
        '
        'FrequencyResponseNow
        '
        Me.FrequencyResponseNow.BackColor = System.Drawing.SystemColors.Control
        Me.FrequencyResponseNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrequencyResponseNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyResponseNow.ForeColor = System.Drawing.Color.Black
        Me.FrequencyResponseNow.FormatToType = valrevexLabel.FormatType.None
        Me.FrequencyResponseNow.Location = New System.Drawing.Point(320, 78)
        Me.FrequencyResponseNow.Name = "FrequencyResponseNow"
        Me.FrequencyResponseNow.Size = New System.Drawing.Size(100, 21)
        Me.FrequencyResponseNow.TabIndex = 43
        Me.FrequencyResponseNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrequencyResponseNow.valrevexDisableBackColor = False
        Me.FrequencyResponseNow.valrevexDisableText = False
        Me.FrequencyResponseNow.valrevexDpName = "FrequencyResponseNow"
        Me.FrequencyResponseNow.valrevexGrpIndex = 2
        '
        'SamplingRateNow
        '
        Me.SamplingRateNow.BackColor = System.Drawing.SystemColors.Control
        Me.SamplingRateNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SamplingRateNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingRateNow.ForeColor = System.Drawing.Color.Black
        Me.SamplingRateNow.FormatToType = valrevexLabel.FormatType.None
        Me.SamplingRateNow.Location = New System.Drawing.Point(320, 55)
        Me.SamplingRateNow.Name = "SamplingRateNow"
        Me.SamplingRateNow.Size = New System.Drawing.Size(100, 21)
        Me.SamplingRateNow.TabIndex = 42
        Me.SamplingRateNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SamplingRateNow.valrevexDisableBackColor = False
        Me.SamplingRateNow.valrevexDisableText = False
        Me.SamplingRateNow.valrevexDpName = "SamplingRateNow"
        Me.SamplingRateNow.valrevexGrpIndex = 2
        '
        'lblWanted
        '
        Me.lblWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanted.Location = New System.Drawing.Point(112, 14)
        Me.lblWanted.Name = "lblWanted"
        Me.lblWanted.Size = New System.Drawing.Size(100, 16)
        Me.lblWanted.TabIndex = 40
        Me.lblWanted.Text = "Wanted"
        Me.lblWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QuantizationWanted
        '
        Me.QuantizationWanted.BackColor = System.Drawing.SystemColors.Control
        Me.QuantizationWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantizationWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantizationWanted.ForeColor = System.Drawing.Color.Black
        Me.QuantizationWanted.FormatToType = valrevexLabel.FormatType.None
        Me.QuantizationWanted.Location = New System.Drawing.Point(112, 101)
        Me.QuantizationWanted.Name = "QuantizationWanted"
        Me.QuantizationWanted.Size = New System.Drawing.Size(100, 21)
        Me.QuantizationWanted.TabIndex = 39
        Me.QuantizationWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QuantizationWanted.valrevexDisableBackColor = False
        Me.QuantizationWanted.valrevexDisableText = False
        Me.QuantizationWanted.valrevexDpName = "QuantizationWanted"
        Me.QuantizationWanted.valrevexGrpIndex = 2
        '
        'FrequencyResponseWanted
        '
        Me.FrequencyResponseWanted.BackColor = System.Drawing.SystemColors.Control
        Me.FrequencyResponseWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrequencyResponseWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyResponseWanted.ForeColor = System.Drawing.Color.Black
        Me.FrequencyResponseWanted.FormatToType = valrevexLabel.FormatType.None
        Me.FrequencyResponseWanted.Location = New System.Drawing.Point(112, 78)
        Me.FrequencyResponseWanted.Name = "FrequencyResponseWanted"
        Me.FrequencyResponseWanted.Size = New System.Drawing.Size(100, 21)
        Me.FrequencyResponseWanted.TabIndex = 38
        Me.FrequencyResponseWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrequencyResponseWanted.valrevexDisableBackColor = False
        Me.FrequencyResponseWanted.valrevexDisableText = False
        Me.FrequencyResponseWanted.valrevexDpName = "FrequencyResponseWanted"
        Me.FrequencyResponseWanted.valrevexGrpIndex = 2
        '
        'SamplingRateWanted
        '
        Me.SamplingRateWanted.BackColor = System.Drawing.SystemColors.Control
        Me.SamplingRateWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SamplingRateWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingRateWanted.ForeColor = System.Drawing.Color.Black
        Me.SamplingRateWanted.FormatToType = valrevexLabel.FormatType.None
        Me.SamplingRateWanted.Location = New System.Drawing.Point(112, 55)
        Me.SamplingRateWanted.Name = "SamplingRateWanted"
        Me.SamplingRateWanted.Size = New System.Drawing.Size(100, 21)
        Me.SamplingRateWanted.TabIndex = 37
        Me.SamplingRateWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SamplingRateWanted.valrevexDisableBackColor = False
        Me.SamplingRateWanted.valrevexDisableText = False
        Me.SamplingRateWanted.valrevexDpName = "SamplingRateWanted"
        Me.SamplingRateWanted.valrevexGrpIndex = 2
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(216, 14)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(100, 16)
        Me.lblForce.TabIndex = 35
        Me.lblForce.Text = "Force"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFrequencyResponseForce
        '
        Me.lblFrequencyResponseForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequencyResponseForce.Location = New System.Drawing.Point(7, 78)
        Me.lblFrequencyResponseForce.Name = "lblFrequencyResponseForce"
        Me.lblFrequencyResponseForce.Size = New System.Drawing.Size(113, 21)
        Me.lblFrequencyResponseForce.TabIndex = 3
        Me.lblFrequencyResponseForce.Text = "Freq Response"
        Me.lblFrequencyResponseForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrequencyResponseForce.valrevexDpName = "FrequencyResponseForce"
        Me.lblFrequencyResponseForce.valrevexGrpIndex = 2
        '
        'lblSamplingRateNow
        '
        Me.lblSamplingRateNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSamplingRateNow.Location = New System.Drawing.Point(7, 55)
        Me.lblSamplingRateNow.Name = "lblSamplingRateNow"
        Me.lblSamplingRateNow.Size = New System.Drawing.Size(113, 21)
        Me.lblSamplingRateNow.TabIndex = 1
        Me.lblSamplingRateNow.Text = "Sampling Rate"
        Me.lblSamplingRateNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSamplingRateNow.valrevexDpName = "SamplingRateNow"
        Me.lblSamplingRateNow.valrevexGrpIndex = 2
        '
        'lblAudioForce
        '
        Me.lblAudioForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioForce.Location = New System.Drawing.Point(7, 32)
        Me.lblAudioForce.Name = "lblAudioForce"
        Me.lblAudioForce.Size = New System.Drawing.Size(113, 21)
        Me.lblAudioForce.TabIndex = 0
        Me.lblAudioForce.Text = "Audio Channel"
        Me.lblAudioForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioForce.valrevexDpName = "AudioForce"
        Me.lblAudioForce.valrevexGrpIndex = 2
        '
        'lblStereoForce
        '
        Me.lblStereoForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStereoForce.Location = New System.Drawing.Point(8, 124)
        Me.lblStereoForce.Name = "lblStereoForce"
        Me.lblStereoForce.Size = New System.Drawing.Size(113, 21)
        Me.lblStereoForce.TabIndex = 49
        Me.lblStereoForce.Text = "Mono / Stereo"
        Me.lblStereoForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStereoForce.valrevexDpName = "StereoForce"
        Me.lblStereoForce.valrevexGrpIndex = 2
        '
        'lblQuantizationForce
        '
        Me.lblQuantizationForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantizationForce.Location = New System.Drawing.Point(7, 101)
        Me.lblQuantizationForce.Name = "lblQuantizationForce"
        Me.lblQuantizationForce.Size = New System.Drawing.Size(113, 21)
        Me.lblQuantizationForce.TabIndex = 7
        Me.lblQuantizationForce.Text = "Quantizing"
        Me.lblQuantizationForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblQuantizationForce.valrevexDpName = "QuantizationForce"
        Me.lblQuantizationForce.valrevexGrpIndex = 2
        '
        'lblAudioTestForce
        '
        Me.lblAudioTestForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioTestForce.Location = New System.Drawing.Point(8, 170)
        Me.lblAudioTestForce.Name = "lblAudioTestForce"
        Me.lblAudioTestForce.Size = New System.Drawing.Size(113, 21)
        Me.lblAudioTestForce.TabIndex = 57
        Me.lblAudioTestForce.Text = "Channel Test"
        Me.lblAudioTestForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioTestForce.valrevexDpName = "AudioTestForce"
        Me.lblAudioTestForce.valrevexGrpIndex = 2
        '
        'grbAgcStatus
        '
        Me.grbAgcStatus.Controls.Add(Me.GainCurrent)
        Me.grbAgcStatus.Controls.Add(Me.OverloadMargin)
        Me.grbAgcStatus.Controls.Add(Me.lblOverloadMargin)
        Me.grbAgcStatus.Controls.Add(Me.lblGainCurrent)
        Me.grbAgcStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAgcStatus.Location = New System.Drawing.Point(32, 288)
        Me.grbAgcStatus.Name = "grbAgcStatus"
        Me.grbAgcStatus.Size = New System.Drawing.Size(224, 72)
        Me.grbAgcStatus.TabIndex = 21
        Me.grbAgcStatus.TabStop = False
        Me.grbAgcStatus.Text = " AGC Status"
        '
        'GainCurrent
        '
        Me.GainCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.GainCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GainCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GainCurrent.ForeColor = System.Drawing.Color.Black
        Me.GainCurrent.FormatToType = valrevexLabel.FormatType.None
        Me.GainCurrent.Location = New System.Drawing.Point(112, 16)
        Me.GainCurrent.Name = "GainCurrent"
        Me.GainCurrent.Size = New System.Drawing.Size(100, 21)
        Me.GainCurrent.TabIndex = 29
        Me.GainCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GainCurrent.valrevexDisableBackColor = False
        Me.GainCurrent.valrevexDisableText = False
        Me.GainCurrent.valrevexDpName = "GainCurrent"
        Me.GainCurrent.valrevexGrpIndex = 2
        '
        'OverloadMargin
        '
        Me.OverloadMargin.BackColor = System.Drawing.SystemColors.Control
        Me.OverloadMargin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OverloadMargin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverloadMargin.ForeColor = System.Drawing.Color.Black
        Me.OverloadMargin.FormatToType = valrevexLabel.FormatType.None
        Me.OverloadMargin.Location = New System.Drawing.Point(112, 40)
        Me.OverloadMargin.Name = "OverloadMargin"
        Me.OverloadMargin.Size = New System.Drawing.Size(100, 21)
        Me.OverloadMargin.TabIndex = 31
        Me.OverloadMargin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OverloadMargin.valrevexDisableBackColor = False
        Me.OverloadMargin.valrevexDisableText = False
        Me.OverloadMargin.valrevexDpName = "Overload Margin"
        Me.OverloadMargin.valrevexGrpIndex = 2
        '
        'lblOverloadMargin
        '
        Me.lblOverloadMargin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverloadMargin.Location = New System.Drawing.Point(7, 40)
        Me.lblOverloadMargin.Name = "lblOverloadMargin"
        Me.lblOverloadMargin.Size = New System.Drawing.Size(121, 21)
        Me.lblOverloadMargin.TabIndex = 1
        Me.lblOverloadMargin.Text = "Overload Margin"
        Me.lblOverloadMargin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOverloadMargin.valrevexDpName = "Overload Margin"
        Me.lblOverloadMargin.valrevexGrpIndex = 2
        '
        'lblGainCurrent
        '
        Me.lblGainCurrent.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGainCurrent.Location = New System.Drawing.Point(7, 16)
        Me.lblGainCurrent.Name = "lblGainCurrent"
        Me.lblGainCurrent.Size = New System.Drawing.Size(121, 21)
        Me.lblGainCurrent.TabIndex = 0
        Me.lblGainCurrent.Text = "Current Gain"
        Me.lblGainCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGainCurrent.valrevexDpName = "GainCurrent"
        Me.lblGainCurrent.valrevexGrpIndex = 2
        '
        'grbXmtAudioPackets
        '
        Me.grbXmtAudioPackets.Controls.Add(Me.AudioBitRate)
        Me.grbXmtAudioPackets.Controls.Add(Me.lblAudioBitRate)
        Me.grbXmtAudioPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbXmtAudioPackets.Location = New System.Drawing.Point(271, 288)
        Me.grbXmtAudioPackets.Name = "grbXmtAudioPackets"
        Me.grbXmtAudioPackets.Size = New System.Drawing.Size(190, 72)
        Me.grbXmtAudioPackets.TabIndex = 33
        Me.grbXmtAudioPackets.TabStop = False
        Me.grbXmtAudioPackets.Text = " XMT Audio Packets"
        '
        'AudioBitRate
        '
        Me.AudioBitRate.BackColor = System.Drawing.SystemColors.Control
        Me.AudioBitRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioBitRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioBitRate.ForeColor = System.Drawing.Color.Black
        Me.AudioBitRate.FormatToType = valrevexLabel.FormatType.None
        Me.AudioBitRate.Location = New System.Drawing.Point(80, 24)
        Me.AudioBitRate.Name = "AudioBitRate"
        Me.AudioBitRate.Size = New System.Drawing.Size(100, 21)
        Me.AudioBitRate.TabIndex = 32
        Me.AudioBitRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AudioBitRate.valrevexDisableBackColor = False
        Me.AudioBitRate.valrevexDisableText = False
        Me.AudioBitRate.valrevexDpName = "AudioBitRate"
        Me.AudioBitRate.valrevexGrpIndex = 2
        '
        'lblAudioBitRate
        '
        Me.lblAudioBitRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAudioBitRate.Location = New System.Drawing.Point(8, 24)
        Me.lblAudioBitRate.Name = "lblAudioBitRate"
        Me.lblAudioBitRate.Size = New System.Drawing.Size(104, 21)
        Me.lblAudioBitRate.TabIndex = 3
        Me.lblAudioBitRate.Text = "Bit Rate"
        Me.lblAudioBitRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioBitRate.valrevexDpName = "AudioBitRate"
        Me.lblAudioBitRate.valrevexGrpIndex = 2
        '
        'tpMB
        '
        Me.tpMB.Controls.Add(Me.tcMB)
        Me.tpMB.Location = New System.Drawing.Point(4, 21)
        Me.tpMB.Name = "tpMB"
        Me.tpMB.Size = New System.Drawing.Size(492, 391)
        Me.tpMB.TabIndex = 5
        Me.tpMB.Text = "MB 1-2"
        '
        'tcMB
        '
        Me.tcMB.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tcMB.Controls.Add(Me.tpBasicSetupMB)
    End Sub

#End Region

End Class
