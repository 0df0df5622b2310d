Partial Class VIDEO_I
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'VideoOut
        '
        Me.VideoOut.Size = New System.Drawing.Size(53, 16)
        Me.VideoOut.StatusColor = System.Drawing.SystemColors.Window
        Me.VideoOut.TabIndex = 4
        Me.VideoOut.Text = "OUT"
        '
        'grbVideoSignal
        '
        Me.grbVideoSignal.Controls.Add(Me.pVideoSignal)
        Me.grbVideoSignal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoSignal.Location = New System.Drawing.Point(146, 16)
        Me.grbVideoSignal.Name = "grbVideoSignal"
        Me.grbVideoSignal.Size = New System.Drawing.Size(136, 48)
        Me.grbVideoSignal.TabIndex = 64
        Me.grbVideoSignal.TabStop = False
        Me.grbVideoSignal.Text = " Signal Format"
        '
        'pVideoSignal
        '
        Me.pVideoSignal.Controls.Add(Me.Ntsc)
        Me.pVideoSignal.Controls.Add(Me.Pal)
        Me.pVideoSignal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pVideoSignal.Location = New System.Drawing.Point(5, 14)
        Me.pVideoSignal.Name = "pVideoSignal"
        Me.pVideoSignal.Size = New System.Drawing.Size(123, 31)
        Me.pVideoSignal.TabIndex = 44
        Me.pVideoSignal.Text = " Signal Format"
        Me.pVideoSignal.valrevexDisableBackColor = True
        Me.pVideoSignal.valrevexDisableText = False
        Me.pVideoSignal.valrevexDpName = "VideoSignal"
        Me.pVideoSignal.valrevexGrpIndex = 1
        Me.pVideoSignal.valrevexShowValueAsLabel = True
        Me.pVideoSignal.valrevexUseOwnStatusColor = False
        '
        'Ntsc
        '
        Me.Ntsc.CausesValidation = False
        Me.Ntsc.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Ntsc.HiddenValue = Nothing
        Me.Ntsc.Location = New System.Drawing.Point(1, 8)
        Me.Ntsc.Name = "Ntsc"
        Me.Ntsc.SetColor = System.Drawing.Color.Empty
        Me.Ntsc.SetNoCheck = False
        Me.Ntsc.SetReadOnly = False
        Me.Ntsc.Size = New System.Drawing.Size(61, 16)
        Me.Ntsc.StatusColor = System.Drawing.SystemColors.Window
        Me.Ntsc.TabIndex = 5
        Me.Ntsc.Text = "NTSC"
        '
        'Pal
        '
        Me.Pal.CausesValidation = False
        Me.Pal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Pal.HiddenValue = Nothing
        Me.Pal.Location = New System.Drawing.Point(64, 8)
        Me.Pal.Name = "Pal"
        Me.Pal.SetColor = System.Drawing.Color.Empty
        Me.Pal.SetNoCheck = False
        Me.Pal.SetReadOnly = False
        Me.Pal.Size = New System.Drawing.Size(56, 16)
        Me.Pal.StatusColor = System.Drawing.SystemColors.Window
        Me.Pal.TabIndex = 6
        Me.Pal.Text = "PAL"
        '
        'grbVideoQuality
        '
        Me.grbVideoQuality.Controls.Add(Me.VideoWantedEnabled)
        Me.grbVideoQuality.Controls.Add(Me.VideoForceEnabled)
        Me.grbVideoQuality.Controls.Add(Me.VideoNowEnabled)
        Me.grbVideoQuality.Controls.Add(Me.BitRateWanted)
        Me.grbVideoQuality.Controls.Add(Me.BitRateForce)
        Me.grbVideoQuality.Controls.Add(Me.BitRateNow)
        Me.grbVideoQuality.Controls.Add(Me.FrameRateWanted)
        Me.grbVideoQuality.Controls.Add(Me.FrameRateForceNTSC)
        Me.grbVideoQuality.Controls.Add(Me.FrameRateForcePAL)
        Me.grbVideoQuality.Controls.Add(Me.FrameRateNow)
        Me.grbVideoQuality.Controls.Add(Me.InterlacedWanted)
        Me.grbVideoQuality.Controls.Add(Me.InterlacedForce)
        Me.grbVideoQuality.Controls.Add(Me.InterlacedNow)
        Me.grbVideoQuality.Controls.Add(Me.lblVideoWantedEnabled)
        Me.grbVideoQuality.Controls.Add(Me.Label1)
        Me.grbVideoQuality.Controls.Add(Me.Label3)
        Me.grbVideoQuality.Controls.Add(Me.lblFrameRateWanted)
        Me.grbVideoQuality.Controls.Add(Me.lblBitRateWanted)
        Me.grbVideoQuality.Controls.Add(Me.lblInterlacedWanted)
        Me.grbVideoQuality.Controls.Add(Me.Label2)
        Me.grbVideoQuality.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoQuality.Location = New System.Drawing.Point(8, 116)
        Me.grbVideoQuality.Name = "grbVideoQuality"
        Me.grbVideoQuality.Size = New System.Drawing.Size(368, 121)
        Me.grbVideoQuality.TabIndex = 35
        Me.grbVideoQuality.TabStop = False
        Me.grbVideoQuality.Text = " Video Quality"
        '
        'VideoWantedEnabled
        '
        Me.VideoWantedEnabled.BackColor = System.Drawing.SystemColors.Control
        Me.VideoWantedEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoWantedEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoWantedEnabled.ForeColor = System.Drawing.Color.Black
        Me.VideoWantedEnabled.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.VideoWantedEnabled.Location = New System.Drawing.Point(96, 24)
        Me.VideoWantedEnabled.Name = "VideoWantedEnabled"
        Me.VideoWantedEnabled.Size = New System.Drawing.Size(85, 21)
        Me.VideoWantedEnabled.TabIndex = 149
        Me.VideoWantedEnabled.Text = "Off"
        Me.VideoWantedEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoWantedEnabled.valrevexDisableBackColor = False
        Me.VideoWantedEnabled.valrevexDisableText = False
        Me.VideoWantedEnabled.valrevexDpName = "VideoWantedEnabled"
        Me.VideoWantedEnabled.valrevexGrpIndex = 1
        '
        'VideoForceEnabled
        '
        Me.VideoForceEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.VideoForceEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoForceEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoForceEnabled.ForeColor = System.Drawing.Color.Black
        Me.VideoForceEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.VideoForceEnabled.ItemHeight = 13
        Me.VideoForceEnabled.Location = New System.Drawing.Point(184, 24)
        Me.VideoForceEnabled.MaxDropDownItems = 15
        Me.VideoForceEnabled.Name = "VideoForceEnabled"
        Me.VideoForceEnabled.Size = New System.Drawing.Size(85, 21)
        Me.VideoForceEnabled.TabIndex = 148
        Me.VideoForceEnabled.valrevexDisableText = False
        Me.VideoForceEnabled.valrevexDpAdditionalValue = Nothing
        Me.VideoForceEnabled.valrevexDpMax = 0
        Me.VideoForceEnabled.valrevexDpMin = 0
        Me.VideoForceEnabled.valrevexDpName = "VideoForceEnabled"
        Me.VideoForceEnabled.valrevexGrpIndex = 1
        '
        'VideoNowEnabled
        '
        Me.VideoNowEnabled.BackColor = System.Drawing.SystemColors.Control
        Me.VideoNowEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoNowEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoNowEnabled.ForeColor = System.Drawing.Color.Black
        Me.VideoNowEnabled.FormatToType = valrevexLabel.FormatType.BoolTrueFalse
        Me.VideoNowEnabled.Location = New System.Drawing.Point(272, 24)
        Me.VideoNowEnabled.Name = "VideoNowEnabled"
        Me.VideoNowEnabled.Size = New System.Drawing.Size(85, 21)
        Me.VideoNowEnabled.TabIndex = 150
        Me.VideoNowEnabled.Text = "Off"
        Me.VideoNowEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoNowEnabled.valrevexDisableBackColor = False
        Me.VideoNowEnabled.valrevexDisableText = False
        Me.VideoNowEnabled.valrevexDpName = "VideoNowEnabled"
        Me.VideoNowEnabled.valrevexGrpIndex = 1
        '
        'BitRateWanted
        '
        Me.BitRateWanted.BackColor = System.Drawing.SystemColors.Control
        Me.BitRateWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BitRateWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitRateWanted.ForeColor = System.Drawing.Color.Black
        Me.BitRateWanted.FormatToType = valrevexLabel.FormatType.None
        Me.BitRateWanted.Location = New System.Drawing.Point(96, 46)
        Me.BitRateWanted.Name = "BitRateWanted"
        Me.BitRateWanted.Size = New System.Drawing.Size(85, 21)
        Me.BitRateWanted.TabIndex = 32
        Me.BitRateWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitRateWanted.valrevexDisableBackColor = False
        Me.BitRateWanted.valrevexDisableText = False
        Me.BitRateWanted.valrevexDpName = "BitRateWanted"
        Me.BitRateWanted.valrevexGrpIndex = 1
        '
        'BitRateForce
        '
        Me.BitRateForce.BackColor = System.Drawing.SystemColors.Control
        Me.BitRateForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BitRateForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitRateForce.ForeColor = System.Drawing.Color.Black
        Me.BitRateForce.FormatToType = valrevexComboBox.FormatType.None
        Me.BitRateForce.ItemHeight = 13
        Me.BitRateForce.Location = New System.Drawing.Point(184, 46)
        Me.BitRateForce.MaxDropDownItems = 15
        Me.BitRateForce.Name = "BitRateForce"
        Me.BitRateForce.Size = New System.Drawing.Size(85, 21)
        Me.BitRateForce.TabIndex = 9
        Me.BitRateForce.Text = "-"
        Me.BitRateForce.valrevexDisableText = True
        Me.BitRateForce.valrevexDpAdditionalValue = Nothing
        Me.BitRateForce.valrevexDpMax = 0
        Me.BitRateForce.valrevexDpMin = 0
        Me.BitRateForce.valrevexDpName = "BitRateForce"
        Me.BitRateForce.valrevexGrpIndex = 1
        '
        'BitRateNow
        '
        Me.BitRateNow.BackColor = System.Drawing.SystemColors.Control
        Me.BitRateNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BitRateNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitRateNow.ForeColor = System.Drawing.Color.Black
        Me.BitRateNow.FormatToType = valrevexLabel.FormatType.None
        Me.BitRateNow.Location = New System.Drawing.Point(272, 46)
        Me.BitRateNow.Name = "BitRateNow"
        Me.BitRateNow.Size = New System.Drawing.Size(85, 21)
        Me.BitRateNow.TabIndex = 56
        Me.BitRateNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitRateNow.valrevexDisableBackColor = False
        Me.BitRateNow.valrevexDisableText = False
        Me.BitRateNow.valrevexDpName = "BitRateNow"
        Me.BitRateNow.valrevexGrpIndex = 1
        '
        'FrameRateWanted
        '
        Me.FrameRateWanted.BackColor = System.Drawing.SystemColors.Control
        Me.FrameRateWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrameRateWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRateWanted.ForeColor = System.Drawing.Color.Black
        Me.FrameRateWanted.FormatToType = valrevexLabel.FormatType.None
        Me.FrameRateWanted.Location = New System.Drawing.Point(96, 68)
        Me.FrameRateWanted.Name = "FrameRateWanted"
        Me.FrameRateWanted.Size = New System.Drawing.Size(85, 21)
        Me.FrameRateWanted.TabIndex = 38
        Me.FrameRateWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrameRateWanted.valrevexDisableBackColor = False
        Me.FrameRateWanted.valrevexDisableText = False
        Me.FrameRateWanted.valrevexDpName = "FrameRateWanted"
        Me.FrameRateWanted.valrevexGrpIndex = 1
        '
        'FrameRateForceNTSC
        '
        Me.FrameRateForceNTSC.BackColor = System.Drawing.SystemColors.Control
        Me.FrameRateForceNTSC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameRateForceNTSC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRateForceNTSC.ForeColor = System.Drawing.Color.Black
        Me.FrameRateForceNTSC.FormatToType = valrevexComboBox.FormatType.None
        Me.FrameRateForceNTSC.ItemHeight = 13
        Me.FrameRateForceNTSC.Location = New System.Drawing.Point(184, 68)
        Me.FrameRateForceNTSC.MaxDropDownItems = 15
        Me.FrameRateForceNTSC.Name = "FrameRateForceNTSC"
        Me.FrameRateForceNTSC.Size = New System.Drawing.Size(85, 21)
        Me.FrameRateForceNTSC.TabIndex = 146
        Me.FrameRateForceNTSC.Text = "-"
        Me.FrameRateForceNTSC.valrevexDisableText = True
        Me.FrameRateForceNTSC.valrevexDpAdditionalValue = Nothing
        Me.FrameRateForceNTSC.valrevexDpMax = 0
        Me.FrameRateForceNTSC.valrevexDpMin = 0
        Me.FrameRateForceNTSC.valrevexDpName = "FrameRateForceNTSC"
        Me.FrameRateForceNTSC.valrevexGrpIndex = 1
        Me.FrameRateForceNTSC.Visible = False
        '
        'FrameRateForcePAL
        '
        Me.FrameRateForcePAL.BackColor = System.Drawing.SystemColors.Control
        Me.FrameRateForcePAL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameRateForcePAL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRateForcePAL.ForeColor = System.Drawing.Color.Black
        Me.FrameRateForcePAL.FormatToType = valrevexComboBox.FormatType.None
        Me.FrameRateForcePAL.ItemHeight = 13
        Me.FrameRateForcePAL.Location = New System.Drawing.Point(184, 68)
        Me.FrameRateForcePAL.MaxDropDownItems = 15
        Me.FrameRateForcePAL.Name = "FrameRateForcePAL"
        Me.FrameRateForcePAL.Size = New System.Drawing.Size(85, 21)
        Me.FrameRateForcePAL.TabIndex = 10
        Me.FrameRateForcePAL.Text = "-"
        Me.FrameRateForcePAL.valrevexDisableText = True
        Me.FrameRateForcePAL.valrevexDpAdditionalValue = Nothing
        Me.FrameRateForcePAL.valrevexDpMax = 0
        Me.FrameRateForcePAL.valrevexDpMin = 0
        Me.FrameRateForcePAL.valrevexDpName = "FrameRateForcePAL"
        Me.FrameRateForcePAL.valrevexGrpIndex = 1
        Me.FrameRateForcePAL.Visible = False
        '
        'FrameRateNow
        '
        Me.FrameRateNow.BackColor = System.Drawing.SystemColors.Control
        Me.FrameRateNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FrameRateNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRateNow.ForeColor = System.Drawing.Color.Black
        Me.FrameRateNow.FormatToType = valrevexLabel.FormatType.None
        Me.FrameRateNow.Location = New System.Drawing.Point(272, 68)
        Me.FrameRateNow.Name = "FrameRateNow"
        Me.FrameRateNow.Size = New System.Drawing.Size(85, 21)
        Me.FrameRateNow.TabIndex = 58
        Me.FrameRateNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrameRateNow.valrevexDisableBackColor = False
        Me.FrameRateNow.valrevexDisableText = False
        Me.FrameRateNow.valrevexDpName = "FrameRateNow"
        Me.FrameRateNow.valrevexGrpIndex = 1
        '
        'InterlacedWanted
        '
        Me.InterlacedWanted.BackColor = System.Drawing.SystemColors.Control
        Me.InterlacedWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterlacedWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterlacedWanted.ForeColor = System.Drawing.Color.Black
        Me.InterlacedWanted.FormatToType = valrevexLabel.FormatType.None
        Me.InterlacedWanted.Location = New System.Drawing.Point(96, 90)
        Me.InterlacedWanted.Name = "InterlacedWanted"
        Me.InterlacedWanted.Size = New System.Drawing.Size(85, 21)
        Me.InterlacedWanted.TabIndex = 29
        Me.InterlacedWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterlacedWanted.valrevexDisableBackColor = False
        Me.InterlacedWanted.valrevexDisableText = False
        Me.InterlacedWanted.valrevexDpName = "InterlacedWanted"
        Me.InterlacedWanted.valrevexGrpIndex = 1
        '
        'InterlacedForce
        '
        Me.InterlacedForce.BackColor = System.Drawing.SystemColors.Control
        Me.InterlacedForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.InterlacedForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterlacedForce.ForeColor = System.Drawing.Color.Black
        Me.InterlacedForce.FormatToType = valrevexComboBox.FormatType.None
        Me.InterlacedForce.ItemHeight = 13
        Me.InterlacedForce.Location = New System.Drawing.Point(184, 90)
        Me.InterlacedForce.MaxDropDownItems = 15
        Me.InterlacedForce.Name = "InterlacedForce"
        Me.InterlacedForce.Size = New System.Drawing.Size(85, 21)
        Me.InterlacedForce.TabIndex = 11
        Me.InterlacedForce.Text = "-"
        Me.InterlacedForce.valrevexDisableText = True
        Me.InterlacedForce.valrevexDpAdditionalValue = Nothing
        Me.InterlacedForce.valrevexDpMax = 0
        Me.InterlacedForce.valrevexDpMin = 0
        Me.InterlacedForce.valrevexDpName = "InterlacedForce"
        Me.InterlacedForce.valrevexGrpIndex = 1
        '
        'InterlacedNow
        '
        Me.InterlacedNow.BackColor = System.Drawing.SystemColors.Control
        Me.InterlacedNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterlacedNow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterlacedNow.ForeColor = System.Drawing.Color.Black
        Me.InterlacedNow.FormatToType = valrevexLabel.FormatType.None
        Me.InterlacedNow.Location = New System.Drawing.Point(272, 90)
        Me.InterlacedNow.Name = "InterlacedNow"
        Me.InterlacedNow.Size = New System.Drawing.Size(85, 21)
        Me.InterlacedNow.TabIndex = 54
        Me.InterlacedNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterlacedNow.valrevexDisableBackColor = False
        Me.InterlacedNow.valrevexDisableText = False
        Me.InterlacedNow.valrevexDpName = "InterlacedNow"
        Me.InterlacedNow.valrevexGrpIndex = 1
        '
        'lblVideoWantedEnabled
        '
        Me.lblVideoWantedEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoWantedEnabled.Location = New System.Drawing.Point(7, 24)
        Me.lblVideoWantedEnabled.Name = "lblVideoWantedEnabled"
        Me.lblVideoWantedEnabled.Size = New System.Drawing.Size(89, 21)
        Me.lblVideoWantedEnabled.TabIndex = 147
        Me.lblVideoWantedEnabled.Text = "Video On/Off"
        Me.lblVideoWantedEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoWantedEnabled.valrevexDpName = "VideoWantedEnabled"
        Me.lblVideoWantedEnabled.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(272, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "In Use"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(96, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Wanted"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFrameRateWanted
        '
        Me.lblFrameRateWanted.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameRateWanted.Location = New System.Drawing.Point(7, 68)
        Me.lblFrameRateWanted.Name = "lblFrameRateWanted"
        Me.lblFrameRateWanted.Size = New System.Drawing.Size(89, 21)
        Me.lblFrameRateWanted.TabIndex = 37
        Me.lblFrameRateWanted.Text = "Frame Rate"
        Me.lblFrameRateWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrameRateWanted.valrevexDpName = "FrameRateWanted"
        Me.lblFrameRateWanted.valrevexGrpIndex = 1
        '
        'lblBitRateWanted
        '
        Me.lblBitRateWanted.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitRateWanted.Location = New System.Drawing.Point(7, 46)
        Me.lblBitRateWanted.Name = "lblBitRateWanted"
        Me.lblBitRateWanted.Size = New System.Drawing.Size(89, 21)
        Me.lblBitRateWanted.TabIndex = 3
        Me.lblBitRateWanted.Text = "Bit Rate"
        Me.lblBitRateWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBitRateWanted.valrevexDpName = "BitRateWanted"
        Me.lblBitRateWanted.valrevexGrpIndex = 1
        '
        'lblInterlacedWanted
        '
        Me.lblInterlacedWanted.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterlacedWanted.Location = New System.Drawing.Point(7, 90)
        Me.lblInterlacedWanted.Name = "lblInterlacedWanted"
        Me.lblInterlacedWanted.Size = New System.Drawing.Size(89, 21)
        Me.lblInterlacedWanted.TabIndex = 0
        Me.lblInterlacedWanted.Text = "Interlaced"
        Me.lblInterlacedWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterlacedWanted.valrevexDpName = "InterlacedWanted"
        Me.lblInterlacedWanted.valrevexGrpIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(184, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Force"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbVideoOutputs
        '
        Me.grbVideoOutputs.Controls.Add(Me.lblClosedCaption)
        Me.grbVideoOutputs.Controls.Add(Me.BNCEnabled)
        Me.grbVideoOutputs.Controls.Add(Me.YCEnabled)
        Me.grbVideoOutputs.Controls.Add(Me.ClosedCaptionEnabled)
        Me.grbVideoOutputs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoOutputs.Location = New System.Drawing.Point(384, 116)
        Me.grbVideoOutputs.Name = "grbVideoOutputs"
        Me.grbVideoOutputs.Size = New System.Drawing.Size(104, 121)
        Me.grbVideoOutputs.TabIndex = 61
        Me.grbVideoOutputs.TabStop = False
        Me.grbVideoOutputs.Text = " Video Outputs"
        '
        'lblClosedCaption
        '
        Me.lblClosedCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClosedCaption.Location = New System.Drawing.Point(39, 79)
        Me.lblClosedCaption.Name = "lblClosedCaption"
        Me.lblClosedCaption.Size = New System.Drawing.Size(48, 28)
        Me.lblClosedCaption.TabIndex = 43
        Me.lblClosedCaption.Text = "Closed Caption"
        Me.lblClosedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClosedCaption.valrevexDpName = "ClosedCaptionEnabled"
        Me.lblClosedCaption.valrevexGrpIndex = 1
        '
        'BNCEnabled
        '
        Me.BNCEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.BNCEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNCEnabled.ForeColor = System.Drawing.Color.Black
        Me.BNCEnabled.Location = New System.Drawing.Point(20, 24)
        Me.BNCEnabled.Name = "BNCEnabled"
        Me.BNCEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BNCEnabled.Size = New System.Drawing.Size(48, 21)
        Me.BNCEnabled.TabIndex = 12
        Me.BNCEnabled.Text = " BNC"
        Me.BNCEnabled.valrevexDisableBackColor = False
        Me.BNCEnabled.valrevexDisableText = False
        Me.BNCEnabled.valrevexDpName = "BNCEnabled"
        Me.BNCEnabled.valrevexGrpIndex = 1
        '
        'YCEnabled
        '
        Me.YCEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.YCEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YCEnabled.ForeColor = System.Drawing.Color.Black
        Me.YCEnabled.Location = New System.Drawing.Point(20, 52)
        Me.YCEnabled.Name = "YCEnabled"
        Me.YCEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YCEnabled.Size = New System.Drawing.Size(48, 21)
        Me.YCEnabled.TabIndex = 13
        Me.YCEnabled.Text = " Y/C"
        Me.YCEnabled.valrevexDisableBackColor = False
        Me.YCEnabled.valrevexDisableText = False
        Me.YCEnabled.valrevexDpName = "YCEnabled"
        Me.YCEnabled.valrevexGrpIndex = 1
        '
        'ClosedCaptionEnabled
        '
        Me.ClosedCaptionEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.ClosedCaptionEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosedCaptionEnabled.ForeColor = System.Drawing.Color.Black
        Me.ClosedCaptionEnabled.Location = New System.Drawing.Point(20, 80)
        Me.ClosedCaptionEnabled.Name = "ClosedCaptionEnabled"
        Me.ClosedCaptionEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClosedCaptionEnabled.Size = New System.Drawing.Size(20, 21)
        Me.ClosedCaptionEnabled.TabIndex = 14
        Me.ClosedCaptionEnabled.valrevexDisableBackColor = False
        Me.ClosedCaptionEnabled.valrevexDisableText = False
        Me.ClosedCaptionEnabled.valrevexDpName = "ClosedCaptionEnabled"
        Me.ClosedCaptionEnabled.valrevexGrpIndex = 1
        '
        'grbUnitLocation
        '
        Me.grbUnitLocation.Controls.Add(Me.Rack)
        Me.grbUnitLocation.Controls.Add(Me.Shelf)
        Me.grbUnitLocation.Controls.Add(Me.Slot)
        Me.grbUnitLocation.Controls.Add(Me.lblShelf)
        Me.grbUnitLocation.Controls.Add(Me.lblRack)
        Me.grbUnitLocation.Controls.Add(Me.lblSlot)
        Me.grbUnitLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnitLocation.Location = New System.Drawing.Point(8, 243)
        Me.grbUnitLocation.Name = "grbUnitLocation"
        Me.grbUnitLocation.Size = New System.Drawing.Size(160, 96)
        Me.grbUnitLocation.TabIndex = 31
        Me.grbUnitLocation.TabStop = False
        Me.grbUnitLocation.Text = " Unit Location"
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(89, 19)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(65, 21)
        Me.Rack.TabIndex = 15
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(89, 43)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(65, 21)
        Me.Shelf.TabIndex = 16
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(89, 67)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(65, 21)
        Me.Slot.TabIndex = 17
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(6, 44)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(97, 21)
        Me.lblShelf.TabIndex = 4
        Me.lblShelf.Text = "Shelf Number"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 20)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(97, 21)
        Me.lblRack.TabIndex = 2
        Me.lblRack.Text = "Rack Number"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(6, 68)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(97, 21)
        Me.lblSlot.TabIndex = 6
        Me.lblSlot.Text = "Slot Number"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'grbUnitID
        '
        Me.grbUnitID.Controls.Add(Me.grbLine1)
        Me.grbUnitID.Controls.Add(Me.grbLine2)
        Me.grbUnitID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnitID.Location = New System.Drawing.Point(176, 243)
        Me.grbUnitID.Name = "grbUnitID"
        Me.grbUnitID.Size = New System.Drawing.Size(312, 138)
        Me.grbUnitID.TabIndex = 30
        Me.grbUnitID.TabStop = False
        Me.grbUnitID.Text = " Unit Signature"
        '
        'grbLine1
        '
        Me.grbLine1.Controls.Add(Me.CC1Line)
        Me.grbLine1.Controls.Add(Me.CC1Left)
        Me.grbLine1.Controls.Add(Me.CC1)
        Me.grbLine1.Controls.Add(Me.lblCC1Line)
        Me.grbLine1.Controls.Add(Me.lblCC1Left)
        Me.grbLine1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLine1.Location = New System.Drawing.Point(8, 13)
        Me.grbLine1.Name = "grbLine1"
        Me.grbLine1.Size = New System.Drawing.Size(296, 60)
        Me.grbLine1.TabIndex = 141
        Me.grbLine1.TabStop = False
        Me.grbLine1.Text = " Line 1"
        '
        'CC1Line
        '
        Me.CC1Line.BackColor = System.Drawing.SystemColors.Window
        Me.CC1Line.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC1Line.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1Line.ForeColor = System.Drawing.Color.Black
        Me.CC1Line.FormatToType = valrevexComboBox.FormatType.None
        Me.CC1Line.ItemHeight = 13
        Me.CC1Line.Location = New System.Drawing.Point(59, 15)
        Me.CC1Line.MaxDropDownItems = 15
        Me.CC1Line.Name = "CC1Line"
        Me.CC1Line.Size = New System.Drawing.Size(85, 21)
        Me.CC1Line.TabIndex = 18
        Me.CC1Line.valrevexDisableText = False
        Me.CC1Line.valrevexDpAdditionalValue = Nothing
        Me.CC1Line.valrevexDpMax = 0
        Me.CC1Line.valrevexDpMin = 0
        Me.CC1Line.valrevexDpName = "CC1Line"
        Me.CC1Line.valrevexGrpIndex = 1
        '
        'CC1Left
        '
        Me.CC1Left.BackColor = System.Drawing.SystemColors.Window
        Me.CC1Left.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC1Left.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1Left.ForeColor = System.Drawing.Color.Black
        Me.CC1Left.FormatToType = valrevexComboBox.FormatType.None
        Me.CC1Left.ItemHeight = 13
        Me.CC1Left.Location = New System.Drawing.Point(218, 15)
        Me.CC1Left.MaxDropDownItems = 15
        Me.CC1Left.Name = "CC1Left"
        Me.CC1Left.Size = New System.Drawing.Size(70, 21)
        Me.CC1Left.TabIndex = 19
        Me.CC1Left.valrevexDisableText = False
        Me.CC1Left.valrevexDpAdditionalValue = Nothing
        Me.CC1Left.valrevexDpMax = 0
        Me.CC1Left.valrevexDpMin = 0
        Me.CC1Left.valrevexDpName = "CC1Left"
        Me.CC1Left.valrevexGrpIndex = 1
        '
        'CC1
        '
        Me.CC1.BackColor = System.Drawing.SystemColors.Window
        Me.CC1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1.ForeColor = System.Drawing.Color.Black
        Me.CC1.Location = New System.Drawing.Point(8, 37)
        Me.CC1.MaxLength = 32
        Me.CC1.Name = "CC1"
        Me.CC1.Size = New System.Drawing.Size(280, 20)
        Me.CC1.TabIndex = 20
        Me.CC1.Text = ""
        Me.CC1.valrevexDisableText = False
        Me.CC1.valrevexDpName = "CC1"
        Me.CC1.valrevexGrpIndex = 1
        '
        'lblCC1Line
        '
        Me.lblCC1Line.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC1Line.Location = New System.Drawing.Point(8, 17)
        Me.lblCC1Line.Name = "lblCC1Line"
        Me.lblCC1Line.Size = New System.Drawing.Size(72, 19)
        Me.lblCC1Line.TabIndex = 138
        Me.lblCC1Line.Text = "Position"
        Me.lblCC1Line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC1Line.valrevexDpName = "CC1"
        Me.lblCC1Line.valrevexGrpIndex = 1
        '
        'lblCC1Left
        '
        Me.lblCC1Left.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC1Left.Location = New System.Drawing.Point(169, 15)
        Me.lblCC1Left.Name = "lblCC1Left"
        Me.lblCC1Left.Size = New System.Drawing.Size(56, 21)
        Me.lblCC1Left.TabIndex = 139
        Me.lblCC1Left.Text = "Indent"
        Me.lblCC1Left.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC1Left.valrevexDpName = "CC1Left"
        Me.lblCC1Left.valrevexGrpIndex = 1
        '
        'grbLine2
        '
        Me.grbLine2.Controls.Add(Me.CC2)
        Me.grbLine2.Controls.Add(Me.CC2Line)
        Me.grbLine2.Controls.Add(Me.CC2Left)
        Me.grbLine2.Controls.Add(Me.lblCC2Line)
        Me.grbLine2.Controls.Add(Me.lblCC2Left)
        Me.grbLine2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLine2.Location = New System.Drawing.Point(8, 74)
        Me.grbLine2.Name = "grbLine2"
        Me.grbLine2.Size = New System.Drawing.Size(296, 60)
        Me.grbLine2.TabIndex = 142
        Me.grbLine2.TabStop = False
        Me.grbLine2.Text = "Line 2"
        '
        'CC2
        '
        Me.CC2.BackColor = System.Drawing.SystemColors.Window
        Me.CC2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2.ForeColor = System.Drawing.Color.Black
        Me.CC2.Location = New System.Drawing.Point(8, 37)
        Me.CC2.MaxLength = 32
        Me.CC2.Name = "CC2"
        Me.CC2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.CC2.Size = New System.Drawing.Size(280, 20)
        Me.CC2.TabIndex = 23
        Me.CC2.Text = ""
        Me.CC2.valrevexDisableText = False
        Me.CC2.valrevexDpName = "CC2"
        Me.CC2.valrevexGrpIndex = 1
        '
        'CC2Line
        '
        Me.CC2Line.BackColor = System.Drawing.SystemColors.Window
        Me.CC2Line.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC2Line.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2Line.ForeColor = System.Drawing.Color.Black
        Me.CC2Line.FormatToType = valrevexComboBox.FormatType.None
        Me.CC2Line.ItemHeight = 13
        Me.CC2Line.Location = New System.Drawing.Point(59, 15)
        Me.CC2Line.MaxDropDownItems = 15
        Me.CC2Line.Name = "CC2Line"
        Me.CC2Line.Size = New System.Drawing.Size(85, 21)
        Me.CC2Line.TabIndex = 21
        Me.CC2Line.valrevexDisableText = False
        Me.CC2Line.valrevexDpAdditionalValue = Nothing
        Me.CC2Line.valrevexDpMax = 0
        Me.CC2Line.valrevexDpMin = 0
        Me.CC2Line.valrevexDpName = "CC2Line"
        Me.CC2Line.valrevexGrpIndex = 1
        '
        'CC2Left
        '
        Me.CC2Left.BackColor = System.Drawing.SystemColors.Window
        Me.CC2Left.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC2Left.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2Left.ForeColor = System.Drawing.Color.Black
        Me.CC2Left.FormatToType = valrevexComboBox.FormatType.None
        Me.CC2Left.ItemHeight = 13
        Me.CC2Left.Location = New System.Drawing.Point(218, 15)
        Me.CC2Left.MaxDropDownItems = 15
        Me.CC2Left.Name = "CC2Left"
        Me.CC2Left.Size = New System.Drawing.Size(70, 21)
        Me.CC2Left.TabIndex = 22
        Me.CC2Left.valrevexDisableText = False
        Me.CC2Left.valrevexDpAdditionalValue = Nothing
        Me.CC2Left.valrevexDpMax = 0
        Me.CC2Left.valrevexDpMin = 0
        Me.CC2Left.valrevexDpName = "CC2Left"
        Me.CC2Left.valrevexGrpIndex = 1
        '
        'lblCC2Line
        '
        Me.lblCC2Line.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC2Line.Location = New System.Drawing.Point(8, 17)
        Me.lblCC2Line.Name = "lblCC2Line"
        Me.lblCC2Line.Size = New System.Drawing.Size(72, 19)
        Me.lblCC2Line.TabIndex = 141
        Me.lblCC2Line.Text = "Position"
        Me.lblCC2Line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC2Line.valrevexDpName = "CC2"
        Me.lblCC2Line.valrevexGrpIndex = 1
        '
        'lblCC2Left
        '
        Me.lblCC2Left.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC2Left.Location = New System.Drawing.Point(169, 15)
        Me.lblCC2Left.Name = "lblCC2Left"
        Me.lblCC2Left.Size = New System.Drawing.Size(56, 21)
        Me.lblCC2Left.TabIndex = 142
        Me.lblCC2Left.Text = "Indent"
        Me.lblCC2Left.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC2Left.valrevexDpName = "CC2Left"
        Me.lblCC2Left.valrevexGrpIndex = 1
        '
        'tpMain2
        '
        Me.tpMain2.Controls.Add(Me.grbVideoAlarms)
    End Sub
End Class
