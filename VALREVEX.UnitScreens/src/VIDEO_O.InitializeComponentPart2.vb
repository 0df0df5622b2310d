Partial Public Class VIDEO_O
  Inherits UnitBaseControl

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart2()
    '
    'pVideoMode
    '
    Me.pVideoMode.Location = New System.Drawing.Point(5, 16)
    Me.pVideoMode.Name = "pVideoMode"
    Me.pVideoMode.Size = New System.Drawing.Size(120, 24)
    Me.pVideoMode.TabIndex = 43
    Me.pVideoMode.Text = " Video Mode"
    Me.pVideoMode.valrevexDisableBackColor = True
    Me.pVideoMode.valrevexDisableText = False
    Me.pVideoMode.valrevexDpName = "VideoMode"
    Me.pVideoMode.valrevexGrpIndex = 1
    Me.pVideoMode.valrevexShowValueAsLabel = True
    Me.pVideoMode.valrevexUseOwnStatusColor = False
    '
    'VideoIn
    '
    Me.VideoIn.CausesValidation = False
    Me.VideoIn.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.VideoIn.HiddenValue = Nothing
    Me.VideoIn.Location = New System.Drawing.Point(5, 6)
    Me.VideoIn.Name = "VideoIn"
    Me.VideoIn.SetColor = System.Drawing.Color.Empty
    Me.VideoIn.SetNoCheck = False
    Me.VideoIn.SetReadOnly = False
    Me.VideoIn.Size = New System.Drawing.Size(49, 16)
    Me.VideoIn.StatusColor = System.Drawing.SystemColors.Window
    Me.VideoIn.TabIndex = 3
    Me.VideoIn.Text = "IN"
    '
    'VideoOut
    '
    Me.VideoOut.CausesValidation = False
    Me.VideoOut.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.VideoOut.HiddenValue = Nothing
    Me.VideoOut.Location = New System.Drawing.Point(60, 6)
    Me.VideoOut.Name = "VideoOut"
    Me.VideoOut.SetColor = System.Drawing.Color.Empty
    Me.VideoOut.SetNoCheck = False
    Me.VideoOut.SetReadOnly = False
    Me.VideoOut.Size = New System.Drawing.Size(52, 16)
    Me.VideoOut.StatusColor = System.Drawing.SystemColors.Window
    Me.VideoOut.TabIndex = 4
    Me.VideoOut.Text = "OUT"
    '
    'grbVideoSignal
    '
    Me.grbVideoSignal.Controls.Add(Me.pVideoSignal)
    Me.grbVideoSignal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbVideoSignal.Location = New System.Drawing.Point(144, 14)
    Me.grbVideoSignal.Name = "grbVideoSignal"
    Me.grbVideoSignal.Size = New System.Drawing.Size(131, 44)
    Me.grbVideoSignal.TabIndex = 65
    Me.grbVideoSignal.TabStop = False
    Me.grbVideoSignal.Text = " Signal Format"
    '
    'pVideoSignal
    '
    Me.pVideoSignal.Controls.Add(Me.Ntsc)
    Me.pVideoSignal.Controls.Add(Me.Pal)
    Me.pVideoSignal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.pVideoSignal.Location = New System.Drawing.Point(6, 14)
    Me.pVideoSignal.Name = "pVideoSignal"
    Me.pVideoSignal.Size = New System.Drawing.Size(120, 25)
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
    Me.Ntsc.Location = New System.Drawing.Point(3, 6)
    Me.Ntsc.Name = "Ntsc"
    Me.Ntsc.SetColor = System.Drawing.Color.Empty
    Me.Ntsc.SetNoCheck = False
    Me.Ntsc.SetReadOnly = False
    Me.Ntsc.Size = New System.Drawing.Size(57, 16)
    Me.Ntsc.StatusColor = System.Drawing.SystemColors.Window
    Me.Ntsc.TabIndex = 5
    Me.Ntsc.Text = "NTSC"
    '
    'Pal
    '
    Me.Pal.CausesValidation = False
    Me.Pal.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Pal.HiddenValue = Nothing
    Me.Pal.Location = New System.Drawing.Point(65, 6)
    Me.Pal.Name = "Pal"
    Me.Pal.SetColor = System.Drawing.Color.Empty
    Me.Pal.SetNoCheck = False
    Me.Pal.SetReadOnly = False
    Me.Pal.Size = New System.Drawing.Size(48, 16)
    Me.Pal.StatusColor = System.Drawing.SystemColors.Window
    Me.Pal.TabIndex = 6
    Me.Pal.Text = "PAL"
    '
    'grbVNA
    '
    Me.grbVNA.Controls.Add(Me.FarVNANow)
    Me.grbVNA.Controls.Add(Me.FarVNAboot)
    Me.grbVNA.Controls.Add(Me.lblFarVNANow)
    Me.grbVNA.Controls.Add(Me.lblFarVNAboot)
    Me.grbVNA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbVNA.Location = New System.Drawing.Point(205, 98)
    Me.grbVNA.Name = "grbVNA"
    Me.grbVNA.Size = New System.Drawing.Size(280, 44)
    Me.grbVNA.TabIndex = 38
    Me.grbVNA.TabStop = False
    Me.grbVNA.Text = " Video-IN VNA#"
    '
    'FarVNANow
    '
    Me.FarVNANow.BackColor = System.Drawing.SystemColors.Window
    Me.FarVNANow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FarVNANow.ForeColor = System.Drawing.Color.Black
    Me.FarVNANow.Location = New System.Drawing.Point(208, 17)
    Me.FarVNANow.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.FarVNANow.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.FarVNANow.Name = "FarVNANow"
    Me.FarVNANow.Size = New System.Drawing.Size(66, 21)
    Me.FarVNANow.TabIndex = 154
    Me.FarVNANow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.FarVNANow.valrevexDpMax = 6143
    Me.FarVNANow.valrevexDpMin = 1
    Me.FarVNANow.valrevexDpName = "FarVNANow"
    Me.FarVNANow.valrevexGrpIndex = 1
    '
    'FarVNAboot
    '
    Me.FarVNAboot.BackColor = System.Drawing.SystemColors.Window
    Me.FarVNAboot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FarVNAboot.ForeColor = System.Drawing.Color.Black
    Me.FarVNAboot.Location = New System.Drawing.Point(78, 17)
    Me.FarVNAboot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.FarVNAboot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.FarVNAboot.Name = "FarVNAboot"
    Me.FarVNAboot.Size = New System.Drawing.Size(66, 21)
    Me.FarVNAboot.TabIndex = 152
    Me.FarVNAboot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.FarVNAboot.valrevexDpMax = 6143
    Me.FarVNAboot.valrevexDpMin = 1
    Me.FarVNAboot.valrevexDpName = "FarVNAboot"
    Me.FarVNAboot.valrevexGrpIndex = 1
    '
    'lblFarVNANow
    '
    Me.lblFarVNANow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblFarVNANow.Location = New System.Drawing.Point(157, 17)
    Me.lblFarVNANow.Name = "lblFarVNANow"
    Me.lblFarVNANow.Size = New System.Drawing.Size(56, 21)
    Me.lblFarVNANow.TabIndex = 153
    Me.lblFarVNANow.Text = "Wanted"
    Me.lblFarVNANow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblFarVNANow.valrevexDpName = "FarVNANow"
    Me.lblFarVNANow.valrevexGrpIndex = 1
    '
    'lblFarVNAboot
    '
    Me.lblFarVNAboot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblFarVNAboot.Location = New System.Drawing.Point(7, 17)
    Me.lblFarVNAboot.Name = "lblFarVNAboot"
    Me.lblFarVNAboot.Size = New System.Drawing.Size(61, 21)
    Me.lblFarVNAboot.TabIndex = 151
    Me.lblFarVNAboot.Text = "Boot"
    Me.lblFarVNAboot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblFarVNAboot.valrevexDpName = "FarVNAboot"
    Me.lblFarVNAboot.valrevexGrpIndex = 1
    '
    'grbVideoQuality
    '
    Me.grbVideoQuality.Controls.Add(Me.VideoBootEnabled)
    Me.grbVideoQuality.Controls.Add(Me.VideoWantedEnabled)
    Me.grbVideoQuality.Controls.Add(Me.VideoRemoteEnabled)
    Me.grbVideoQuality.Controls.Add(Me.lblVideoBootEnabled)
    Me.grbVideoQuality.Controls.Add(Me.BitRateBoot)
    Me.grbVideoQuality.Controls.Add(Me.BitRateWanted)
    Me.grbVideoQuality.Controls.Add(Me.BitRateRemote)
    Me.grbVideoQuality.Controls.Add(Me.FrameRateBootNTSC)
    Me.grbVideoQuality.Controls.Add(Me.FrameRateBootPAL)
    Me.grbVideoQuality.Controls.Add(Me.FrameRateWantedNTSC)
    Me.grbVideoQuality.Controls.Add(Me.FrameRateWantedPAL)
    Me.grbVideoQuality.Controls.Add(Me.FrameRateRemote)
    Me.grbVideoQuality.Controls.Add(Me.InterlacedBoot)
    Me.grbVideoQuality.Controls.Add(Me.InterlacedWanted)
    Me.grbVideoQuality.Controls.Add(Me.InterlacedRemote)
    Me.grbVideoQuality.Controls.Add(Me.Label1)
    Me.grbVideoQuality.Controls.Add(Me.Label2)
    Me.grbVideoQuality.Controls.Add(Me.Label3)
    Me.grbVideoQuality.Controls.Add(Me.lblFrameRateBoot)
    Me.grbVideoQuality.Controls.Add(Me.lblBitRateBoot)
    Me.grbVideoQuality.Controls.Add(Me.lblInterlacedBoot)
    Me.grbVideoQuality.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbVideoQuality.Location = New System.Drawing.Point(5, 146)
    Me.grbVideoQuality.Name = "grbVideoQuality"
    Me.grbVideoQuality.Size = New System.Drawing.Size(363, 120)
    Me.grbVideoQuality.TabIndex = 31
    Me.grbVideoQuality.TabStop = False
    Me.grbVideoQuality.Text = " Video Quality"
    '
    'VideoBootEnabled
    '
    Me.VideoBootEnabled.BackColor = System.Drawing.SystemColors.Window
    Me.VideoBootEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.VideoBootEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VideoBootEnabled.ForeColor = System.Drawing.Color.Black
    Me.VideoBootEnabled.FormatToType = valrevexComboBox.FormatType.None
    Me.VideoBootEnabled.ItemHeight = 13
    Me.VideoBootEnabled.Location = New System.Drawing.Point(96, 24)
    Me.VideoBootEnabled.MaxDropDownItems = 15
    Me.VideoBootEnabled.Name = "VideoBootEnabled"
    Me.VideoBootEnabled.Size = New System.Drawing.Size(85, 21)
    Me.VideoBootEnabled.TabIndex = 151
    Me.VideoBootEnabled.valrevexDisableText = False
    Me.VideoBootEnabled.valrevexDpAdditionalValue = Nothing
    Me.VideoBootEnabled.valrevexDpMax = 0
    Me.VideoBootEnabled.valrevexDpMin = 0
    Me.VideoBootEnabled.valrevexDpName = "VideoBootEnabled"
    Me.VideoBootEnabled.valrevexGrpIndex = 1
    '
    'VideoWantedEnabled
    '
    Me.VideoWantedEnabled.BackColor = System.Drawing.SystemColors.Window
    Me.VideoWantedEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.VideoWantedEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VideoWantedEnabled.ForeColor = System.Drawing.Color.Black
    Me.VideoWantedEnabled.FormatToType = valrevexComboBox.FormatType.None
    Me.VideoWantedEnabled.ItemHeight = 13
    Me.VideoWantedEnabled.Location = New System.Drawing.Point(183, 24)
    Me.VideoWantedEnabled.MaxDropDownItems = 15
    Me.VideoWantedEnabled.Name = "VideoWantedEnabled"
    Me.VideoWantedEnabled.Size = New System.Drawing.Size(85, 21)
    Me.VideoWantedEnabled.TabIndex = 150
    Me.VideoWantedEnabled.valrevexDisableText = False
    Me.VideoWantedEnabled.valrevexDpAdditionalValue = Nothing
    Me.VideoWantedEnabled.valrevexDpMax = 0
    Me.VideoWantedEnabled.valrevexDpMin = 0
    Me.VideoWantedEnabled.valrevexDpName = "VideoWantedEnabled"
    Me.VideoWantedEnabled.valrevexGrpIndex = 1
    '
    'VideoRemoteEnabled
    '
    Me.VideoRemoteEnabled.BackColor = System.Drawing.SystemColors.Control
    Me.VideoRemoteEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.VideoRemoteEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VideoRemoteEnabled.ForeColor = System.Drawing.Color.Black
    Me.VideoRemoteEnabled.FormatToType = valrevexLabel.FormatType.None
    Me.VideoRemoteEnabled.Location = New System.Drawing.Point(271, 24)
    Me.VideoRemoteEnabled.Name = "VideoRemoteEnabled"
    Me.VideoRemoteEnabled.Size = New System.Drawing.Size(85, 21)
    Me.VideoRemoteEnabled.TabIndex = 149
    Me.VideoRemoteEnabled.Text = "Off"
    Me.VideoRemoteEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.VideoRemoteEnabled.valrevexDisableBackColor = False
    Me.VideoRemoteEnabled.valrevexDisableText = False
    Me.VideoRemoteEnabled.valrevexDpName = "VideoRemoteEnabled"
    Me.VideoRemoteEnabled.valrevexGrpIndex = 1
    '
    'lblVideoBootEnabled
    '
    Me.lblVideoBootEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblVideoBootEnabled.Location = New System.Drawing.Point(7, 24)
    Me.lblVideoBootEnabled.Name = "lblVideoBootEnabled"
    Me.lblVideoBootEnabled.Size = New System.Drawing.Size(97, 21)
    Me.lblVideoBootEnabled.TabIndex = 148
    Me.lblVideoBootEnabled.Text = "Video On/Off"
    Me.lblVideoBootEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblVideoBootEnabled.valrevexDpName = "VideoBootEnabled"
    Me.lblVideoBootEnabled.valrevexGrpIndex = 1
    '
    'BitRateBoot
    '
    Me.BitRateBoot.BackColor = System.Drawing.SystemColors.Window
    Me.BitRateBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BitRateBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BitRateBoot.ForeColor = System.Drawing.Color.Black
    Me.BitRateBoot.FormatToType = valrevexComboBox.FormatType.None
    Me.BitRateBoot.ItemHeight = 13
    Me.BitRateBoot.Location = New System.Drawing.Point(96, 48)
    Me.BitRateBoot.MaxDropDownItems = 20
    Me.BitRateBoot.Name = "BitRateBoot"
    Me.BitRateBoot.Size = New System.Drawing.Size(85, 21)
    Me.BitRateBoot.TabIndex = 144
    Me.BitRateBoot.valrevexDisableText = False
    Me.BitRateBoot.valrevexDpAdditionalValue = Nothing
    Me.BitRateBoot.valrevexDpMax = 0
    Me.BitRateBoot.valrevexDpMin = 0
    Me.BitRateBoot.valrevexDpName = "BitRateBoot"
    Me.BitRateBoot.valrevexGrpIndex = 1
    '
    'BitRateWanted
    '
    Me.BitRateWanted.BackColor = System.Drawing.SystemColors.Window
    Me.BitRateWanted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BitRateWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BitRateWanted.ForeColor = System.Drawing.Color.Black
    Me.BitRateWanted.FormatToType = valrevexComboBox.FormatType.None
    Me.BitRateWanted.ItemHeight = 13
    Me.BitRateWanted.Location = New System.Drawing.Point(183, 48)
    Me.BitRateWanted.MaxDropDownItems = 20
    Me.BitRateWanted.Name = "BitRateWanted"
    Me.BitRateWanted.Size = New System.Drawing.Size(85, 21)
    Me.BitRateWanted.TabIndex = 140
    Me.BitRateWanted.valrevexDisableText = False
    Me.BitRateWanted.valrevexDpAdditionalValue = Nothing
    Me.BitRateWanted.valrevexDpMax = 0
    Me.BitRateWanted.valrevexDpMin = 0
    Me.BitRateWanted.valrevexDpName = "BitRateWanted"
    Me.BitRateWanted.valrevexGrpIndex = 1
    '
    'BitRateRemote
    '
    Me.BitRateRemote.BackColor = System.Drawing.SystemColors.Control
    Me.BitRateRemote.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.BitRateRemote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BitRateRemote.ForeColor = System.Drawing.Color.Black
    Me.BitRateRemote.FormatToType = valrevexLabel.FormatType.None
    Me.BitRateRemote.Location = New System.Drawing.Point(271, 48)
    Me.BitRateRemote.Name = "BitRateRemote"
    Me.BitRateRemote.Size = New System.Drawing.Size(85, 21)
    Me.BitRateRemote.TabIndex = 56
    Me.BitRateRemote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.BitRateRemote.valrevexDisableBackColor = False
    Me.BitRateRemote.valrevexDisableText = False
    Me.BitRateRemote.valrevexDpName = "BitRateRemote"
    Me.BitRateRemote.valrevexGrpIndex = 1
    '
    'FrameRateBootNTSC
    '
    Me.FrameRateBootNTSC.BackColor = System.Drawing.SystemColors.Window
    Me.FrameRateBootNTSC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.FrameRateBootNTSC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FrameRateBootNTSC.ForeColor = System.Drawing.Color.Black
    Me.FrameRateBootNTSC.FormatToType = valrevexComboBox.FormatType.None
    Me.FrameRateBootNTSC.ItemHeight = 13
    Me.FrameRateBootNTSC.Location = New System.Drawing.Point(96, 71)
    Me.FrameRateBootNTSC.MaxDropDownItems = 15
    Me.FrameRateBootNTSC.Name = "FrameRateBootNTSC"
    Me.FrameRateBootNTSC.Size = New System.Drawing.Size(85, 21)
    Me.FrameRateBootNTSC.TabIndex = 147
    Me.FrameRateBootNTSC.valrevexDisableText = False
    Me.FrameRateBootNTSC.valrevexDpAdditionalValue = Nothing
    Me.FrameRateBootNTSC.valrevexDpMax = 0
    Me.FrameRateBootNTSC.valrevexDpMin = 0
    Me.FrameRateBootNTSC.valrevexDpName = "FrameRateBootNTSC"
    Me.FrameRateBootNTSC.valrevexGrpIndex = 1
    Me.FrameRateBootNTSC.Visible = False
    '
    'FrameRateBootPAL
    '
    Me.FrameRateBootPAL.BackColor = System.Drawing.SystemColors.Window
    Me.FrameRateBootPAL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.FrameRateBootPAL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FrameRateBootPAL.ForeColor = System.Drawing.Color.Black
    Me.FrameRateBootPAL.FormatToType = valrevexComboBox.FormatType.None
    Me.FrameRateBootPAL.ItemHeight = 13
    Me.FrameRateBootPAL.Location = New System.Drawing.Point(96, 71)
    Me.FrameRateBootPAL.MaxDropDownItems = 15
    Me.FrameRateBootPAL.Name = "FrameRateBootPAL"
    Me.FrameRateBootPAL.Size = New System.Drawing.Size(85, 21)
    Me.FrameRateBootPAL.TabIndex = 143
    Me.FrameRateBootPAL.valrevexDisableText = False
    Me.FrameRateBootPAL.valrevexDpAdditionalValue = Nothing
    Me.FrameRateBootPAL.valrevexDpMax = 0
    Me.FrameRateBootPAL.valrevexDpMin = 0
    Me.FrameRateBootPAL.valrevexDpName = "FrameRateBootPAL"
    Me.FrameRateBootPAL.valrevexGrpIndex = 1
    Me.FrameRateBootPAL.Visible = False
    '
    'FrameRateWantedNTSC
    '
    Me.FrameRateWantedNTSC.BackColor = System.Drawing.SystemColors.Window
    Me.FrameRateWantedNTSC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.FrameRateWantedNTSC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FrameRateWantedNTSC.ForeColor = System.Drawing.Color.Black
    Me.FrameRateWantedNTSC.FormatToType = valrevexComboBox.FormatType.None
    Me.FrameRateWantedNTSC.ItemHeight = 13
    Me.FrameRateWantedNTSC.Location = New System.Drawing.Point(183, 71)
    Me.FrameRateWantedNTSC.MaxDropDownItems = 15
    Me.FrameRateWantedNTSC.Name = "FrameRateWantedNTSC"
    Me.FrameRateWantedNTSC.Size = New System.Drawing.Size(85, 21)
    Me.FrameRateWantedNTSC.TabIndex = 146
    Me.FrameRateWantedNTSC.valrevexDisableText = False
    Me.FrameRateWantedNTSC.valrevexDpAdditionalValue = Nothing
    Me.FrameRateWantedNTSC.valrevexDpMax = 0
    Me.FrameRateWantedNTSC.valrevexDpMin = 0
    Me.FrameRateWantedNTSC.valrevexDpName = "FrameRateWantedNTSC"
    Me.FrameRateWantedNTSC.valrevexGrpIndex = 1
    Me.FrameRateWantedNTSC.Visible = False
    '
    'FrameRateWantedPAL
    '
    Me.FrameRateWantedPAL.BackColor = System.Drawing.SystemColors.Window
    Me.FrameRateWantedPAL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.FrameRateWantedPAL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FrameRateWantedPAL.ForeColor = System.Drawing.Color.Black
    Me.FrameRateWantedPAL.FormatToType = valrevexComboBox.FormatType.None
    Me.FrameRateWantedPAL.ItemHeight = 13
    Me.FrameRateWantedPAL.Location = New System.Drawing.Point(183, 71)
    Me.FrameRateWantedPAL.MaxDropDownItems = 15
    Me.FrameRateWantedPAL.Name = "FrameRateWantedPAL"
    Me.FrameRateWantedPAL.Size = New System.Drawing.Size(85, 21)
    Me.FrameRateWantedPAL.TabIndex = 139
    Me.FrameRateWantedPAL.valrevexDisableText = False
    Me.FrameRateWantedPAL.valrevexDpAdditionalValue = Nothing
    Me.FrameRateWantedPAL.valrevexDpMax = 0
    Me.FrameRateWantedPAL.valrevexDpMin = 0
    Me.FrameRateWantedPAL.valrevexDpName = "FrameRateWantedPAL"
    Me.FrameRateWantedPAL.valrevexGrpIndex = 1
    Me.FrameRateWantedPAL.Visible = False
    '
    'FrameRateRemote
    '
    Me.FrameRateRemote.BackColor = System.Drawing.SystemColors.Control
    Me.FrameRateRemote.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FrameRateRemote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FrameRateRemote.ForeColor = System.Drawing.Color.Black
    Me.FrameRateRemote.FormatToType = valrevexLabel.FormatType.None
    Me.FrameRateRemote.Location = New System.Drawing.Point(271, 71)
    Me.FrameRateRemote.Name = "FrameRateRemote"
    Me.FrameRateRemote.Size = New System.Drawing.Size(85, 21)
    Me.FrameRateRemote.TabIndex = 58
    Me.FrameRateRemote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FrameRateRemote.valrevexDisableBackColor = False
    Me.FrameRateRemote.valrevexDisableText = False
    Me.FrameRateRemote.valrevexDpName = "FrameRateRemote"
    Me.FrameRateRemote.valrevexGrpIndex = 1
    '
    'InterlacedBoot
    '
    Me.InterlacedBoot.BackColor = System.Drawing.SystemColors.Window
    Me.InterlacedBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.InterlacedBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InterlacedBoot.ForeColor = System.Drawing.Color.Black
    Me.InterlacedBoot.FormatToType = valrevexComboBox.FormatType.None
    Me.InterlacedBoot.ItemHeight = 13
    Me.InterlacedBoot.Location = New System.Drawing.Point(96, 94)
    Me.InterlacedBoot.MaxDropDownItems = 15
    Me.InterlacedBoot.Name = "InterlacedBoot"
    Me.InterlacedBoot.Size = New System.Drawing.Size(85, 21)
    Me.InterlacedBoot.TabIndex = 145
    Me.InterlacedBoot.valrevexDisableText = False
    Me.InterlacedBoot.valrevexDpAdditionalValue = Nothing
    Me.InterlacedBoot.valrevexDpMax = 0
    Me.InterlacedBoot.valrevexDpMin = 0
    Me.InterlacedBoot.valrevexDpName = "InterlacedBoot"
    Me.InterlacedBoot.valrevexGrpIndex = 1
    '
    'InterlacedWanted
    '
    Me.InterlacedWanted.BackColor = System.Drawing.SystemColors.Window
    Me.InterlacedWanted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.InterlacedWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InterlacedWanted.ForeColor = System.Drawing.Color.Black
    Me.InterlacedWanted.FormatToType = valrevexComboBox.FormatType.None
    Me.InterlacedWanted.ItemHeight = 13
    Me.InterlacedWanted.Location = New System.Drawing.Point(183, 94)
    Me.InterlacedWanted.MaxDropDownItems = 15
    Me.InterlacedWanted.Name = "InterlacedWanted"
    Me.InterlacedWanted.Size = New System.Drawing.Size(85, 21)
    Me.InterlacedWanted.TabIndex = 141
    Me.InterlacedWanted.valrevexDisableText = False
    Me.InterlacedWanted.valrevexDpAdditionalValue = Nothing
    Me.InterlacedWanted.valrevexDpMax = 0
    Me.InterlacedWanted.valrevexDpMin = 0
    Me.InterlacedWanted.valrevexDpName = "InterlacedWanted"
    Me.InterlacedWanted.valrevexGrpIndex = 1
    '
    'InterlacedRemote
    '
    Me.InterlacedRemote.BackColor = System.Drawing.SystemColors.Control
    Me.InterlacedRemote.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.InterlacedRemote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InterlacedRemote.ForeColor = System.Drawing.Color.Black
    Me.InterlacedRemote.FormatToType = valrevexLabel.FormatType.BoolYesNo
    Me.InterlacedRemote.Location = New System.Drawing.Point(271, 94)
    Me.InterlacedRemote.Name = "InterlacedRemote"
    Me.InterlacedRemote.Size = New System.Drawing.Size(85, 21)
    Me.InterlacedRemote.TabIndex = 54
    Me.InterlacedRemote.Text = "No"
    Me.InterlacedRemote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.InterlacedRemote.valrevexDisableBackColor = False
    Me.InterlacedRemote.valrevexDisableText = False
    Me.InterlacedRemote.valrevexDpName = "InterlacedRemote"
    Me.InterlacedRemote.valrevexGrpIndex = 1
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(269, 9)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(85, 16)
    Me.Label1.TabIndex = 48
    Me.Label1.Text = "Farend"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(181, 9)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(85, 16)
    Me.Label2.TabIndex = 47
    Me.Label2.Text = "Wanted"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label3
    '
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(112, 9)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(48, 16)
    Me.Label3.TabIndex = 46
    Me.Label3.Text = "Boot"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblFrameRateBoot
    '
    Me.lblFrameRateBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblFrameRateBoot.Location = New System.Drawing.Point(7, 71)
    Me.lblFrameRateBoot.Name = "lblFrameRateBoot"
    Me.lblFrameRateBoot.Size = New System.Drawing.Size(97, 21)
    Me.lblFrameRateBoot.TabIndex = 37
    Me.lblFrameRateBoot.Text = "Frame Rate"
    Me.lblFrameRateBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblFrameRateBoot.valrevexDpName = "FrameRateBootPAL"
    Me.lblFrameRateBoot.valrevexGrpIndex = 1
    '
    'lblBitRateBoot
    '
    Me.lblBitRateBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblBitRateBoot.Location = New System.Drawing.Point(7, 48)
    Me.lblBitRateBoot.Name = "lblBitRateBoot"
    Me.lblBitRateBoot.Size = New System.Drawing.Size(97, 21)
    Me.lblBitRateBoot.TabIndex = 3
    Me.lblBitRateBoot.Text = "Bit Rate"
    Me.lblBitRateBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblBitRateBoot.valrevexDpName = "BitRateBoot"
    Me.lblBitRateBoot.valrevexGrpIndex = 1
    '
    'lblInterlacedBoot
    '
    Me.lblInterlacedBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblInterlacedBoot.Location = New System.Drawing.Point(7, 94)
    Me.lblInterlacedBoot.Name = "lblInterlacedBoot"
    Me.lblInterlacedBoot.Size = New System.Drawing.Size(97, 21)
    Me.lblInterlacedBoot.TabIndex = 0
    Me.lblInterlacedBoot.Text = "Interlaced"
    Me.lblInterlacedBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblInterlacedBoot.valrevexDpName = "InterlacedBoot"
    Me.lblInterlacedBoot.valrevexGrpIndex = 1
    '
    'grbVideoOutputs
    '
    Me.grbVideoOutputs.Controls.Add(Me.lblClosedCaption)
    Me.grbVideoOutputs.Controls.Add(Me.BNCEnabled)
    Me.grbVideoOutputs.Controls.Add(Me.YCEnabled)
    Me.grbVideoOutputs.Controls.Add(Me.ClosedCaptionEnabled)
    Me.grbVideoOutputs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbVideoOutputs.Location = New System.Drawing.Point(381, 146)
    Me.grbVideoOutputs.Name = "grbVideoOutputs"
    Me.grbVideoOutputs.Size = New System.Drawing.Size(104, 120)
    Me.grbVideoOutputs.TabIndex = 64
    Me.grbVideoOutputs.TabStop = False
    Me.grbVideoOutputs.Text = " Video Outputs"
    '
    'lblClosedCaption
    '
    Me.lblClosedCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblClosedCaption.Location = New System.Drawing.Point(44, 79)
    Me.lblClosedCaption.Name = "lblClosedCaption"
    Me.lblClosedCaption.Size = New System.Drawing.Size(48, 28)
    Me.lblClosedCaption.TabIndex = 44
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
    Me.BNCEnabled.Location = New System.Drawing.Point(24, 24)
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
    Me.YCEnabled.Location = New System.Drawing.Point(24, 52)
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
    Me.ClosedCaptionEnabled.Location = New System.Drawing.Point(24, 80)
    Me.ClosedCaptionEnabled.Name = "ClosedCaptionEnabled"
    Me.ClosedCaptionEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ClosedCaptionEnabled.Size = New System.Drawing.Size(24, 21)
    Me.ClosedCaptionEnabled.TabIndex = 14
    Me.ClosedCaptionEnabled.valrevexDisableBackColor = False
    Me.ClosedCaptionEnabled.valrevexDisableText = False
    Me.ClosedCaptionEnabled.valrevexDpName = "ClosedCaptionEnabled"
    Me.ClosedCaptionEnabled.valrevexGrpIndex = 1
    '
    'grpAddress
    '
    Me.grpAddress.Controls.Add(Me.Rack)
    Me.grpAddress.Controls.Add(Me.Shelf)
    Me.grpAddress.Controls.Add(Me.Slot)
    Me.grpAddress.Controls.Add(Me.lblShelf)
    Me.grpAddress.Controls.Add(Me.lblSlot)
    Me.grpAddress.Controls.Add(Me.lblRack)
    Me.grpAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grpAddress.Location = New System.Drawing.Point(5, 271)
    Me.grpAddress.Name = "grpAddress"
    Me.grpAddress.Size = New System.Drawing.Size(160, 110)
    Me.grpAddress.TabIndex = 34
    Me.grpAddress.TabStop = False
    Me.grpAddress.Text = " Unit Location"
    '
    'Rack
    '
    Me.Rack.BackColor = System.Drawing.SystemColors.Window
    Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Rack.ForeColor = System.Drawing.Color.Black
    Me.Rack.Location = New System.Drawing.Point(88, 24)
    Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.Rack.Name = "Rack"
    Me.Rack.Size = New System.Drawing.Size(65, 21)
    Me.Rack.TabIndex = 2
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
    Me.Shelf.Location = New System.Drawing.Point(88, 50)
    Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.Shelf.Name = "Shelf"
    Me.Shelf.Size = New System.Drawing.Size(65, 21)
    Me.Shelf.TabIndex = 3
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
    Me.Slot.Location = New System.Drawing.Point(88, 76)
    Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.Slot.Name = "Slot"
    Me.Slot.Size = New System.Drawing.Size(65, 21)
    Me.Slot.TabIndex = 4
    Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.Slot.valrevexDpMax = 15
    Me.Slot.valrevexDpMin = 1
    Me.Slot.valrevexDpName = "Slot"
    Me.Slot.valrevexGrpIndex = 1
    '
    'lblShelf
    '
    Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblShelf.Location = New System.Drawing.Point(7, 50)
    Me.lblShelf.Name = "lblShelf"
    Me.lblShelf.Size = New System.Drawing.Size(113, 21)
    Me.lblShelf.TabIndex = 4
    Me.lblShelf.Text = "Shelf Number"
    Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblShelf.valrevexDpName = "Shelf"
    Me.lblShelf.valrevexGrpIndex = 1
    '
    'lblSlot
    '
    Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSlot.Location = New System.Drawing.Point(7, 76)
    Me.lblSlot.Name = "lblSlot"
    Me.lblSlot.Size = New System.Drawing.Size(113, 21)
    Me.lblSlot.TabIndex = 6
    Me.lblSlot.Text = "Slot Number"
    Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblSlot.valrevexDpName = "Slot"
    Me.lblSlot.valrevexGrpIndex = 1
    '
    'lblRack
    '
    Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblRack.Location = New System.Drawing.Point(7, 24)
    Me.lblRack.Name = "lblRack"
    Me.lblRack.Size = New System.Drawing.Size(113, 21)
    Me.lblRack.TabIndex = 2
    Me.lblRack.Text = "Rack Number"
    Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblRack.valrevexDpName = "Rack"
    Me.lblRack.valrevexGrpIndex = 1
    '
    'grbUnitID
    '
    Me.grbUnitID.Controls.Add(Me.CC1Left)
    Me.grbUnitID.Controls.Add(Me.CC1Line)
    Me.grbUnitID.Controls.Add(Me.CC2Left)
    Me.grbUnitID.Controls.Add(Me.CC2Line)
    Me.grbUnitID.Controls.Add(Me.CC2)
    Me.grbUnitID.Controls.Add(Me.CC1)
    Me.grbUnitID.Controls.Add(Me.lblCC1Line)
    Me.grbUnitID.Controls.Add(Me.lblCC1Left)
    Me.grbUnitID.Controls.Add(Me.lblCC1)
    Me.grbUnitID.Controls.Add(Me.lblCC2Line)
    Me.grbUnitID.Controls.Add(Me.lblCC2Left)
    Me.grbUnitID.Controls.Add(Me.lblCC2)
    Me.grbUnitID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.grbUnitID.Location = New System.Drawing.Point(173, 271)
    Me.grbUnitID.Name = "grbUnitID"
    Me.grbUnitID.Size = New System.Drawing.Size(312, 110)
    Me.grbUnitID.TabIndex = 31
    Me.grbUnitID.TabStop = False
    Me.grbUnitID.Text = " Far-End Unit Signature"
    '
    'CC1Left
    '
    Me.CC1Left.BackColor = System.Drawing.SystemColors.Control
    Me.CC1Left.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.CC1Left.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CC1Left.ForeColor = System.Drawing.Color.Black
    Me.CC1Left.FormatToType = valrevexLabel.FormatType.None
    Me.CC1Left.Location = New System.Drawing.Point(256, 17)
    Me.CC1Left.Name = "CC1Left"
    Me.CC1Left.Size = New System.Drawing.Size(48, 20)
    Me.CC1Left.TabIndex = 154
    Me.CC1Left.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CC1Left.valrevexDisableBackColor = False
    Me.CC1Left.valrevexDisableText = False
    Me.CC1Left.valrevexDpName = "CC1Left"
    Me.CC1Left.valrevexGrpIndex = 1
    '
    'CC1Line
    '
    Me.CC1Line.BackColor = System.Drawing.SystemColors.Control
    Me.CC1Line.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
  End Sub

End Class
