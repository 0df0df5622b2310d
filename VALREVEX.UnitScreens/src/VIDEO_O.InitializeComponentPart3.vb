Partial Public Class VIDEO_O
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'CC1Line
        '
        Me.CC1Line.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1Line.ForeColor = System.Drawing.Color.Black
        Me.CC1Line.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.CC1Line.Location = New System.Drawing.Point(128, 17)
        Me.CC1Line.Name = "CC1Line"
        Me.CC1Line.Size = New System.Drawing.Size(70, 20)
        Me.CC1Line.TabIndex = 153
        Me.CC1Line.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CC1Line.valrevexDisableBackColor = False
        Me.CC1Line.valrevexDisableText = False
        Me.CC1Line.valrevexDpName = "CC1Line"
        Me.CC1Line.valrevexGrpIndex = 1
        '
        'CC2Left
        '
        Me.CC2Left.BackColor = System.Drawing.SystemColors.Control
        Me.CC2Left.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CC2Left.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2Left.ForeColor = System.Drawing.Color.Black
        Me.CC2Left.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.CC2Left.Location = New System.Drawing.Point(256, 63)
        Me.CC2Left.Name = "CC2Left"
        Me.CC2Left.Size = New System.Drawing.Size(48, 20)
        Me.CC2Left.TabIndex = 152
        Me.CC2Left.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CC2Left.valrevexDisableBackColor = False
        Me.CC2Left.valrevexDisableText = False
        Me.CC2Left.valrevexDpName = "CC2Left"
        Me.CC2Left.valrevexGrpIndex = 1
        '
        'CC2Line
        '
        Me.CC2Line.BackColor = System.Drawing.SystemColors.Control
        Me.CC2Line.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CC2Line.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2Line.ForeColor = System.Drawing.Color.Black
        Me.CC2Line.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.CC2Line.Location = New System.Drawing.Point(128, 63)
        Me.CC2Line.Name = "CC2Line"
        Me.CC2Line.Size = New System.Drawing.Size(70, 20)
        Me.CC2Line.TabIndex = 151
        Me.CC2Line.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CC2Line.valrevexDisableBackColor = False
        Me.CC2Line.valrevexDisableText = False
        Me.CC2Line.valrevexDpName = "CC2Line"
        Me.CC2Line.valrevexGrpIndex = 1
        '
        'CC2
        '
        Me.CC2.BackColor = System.Drawing.SystemColors.Control
        Me.CC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CC2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2.ForeColor = System.Drawing.Color.Black
        Me.CC2.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.CC2.Location = New System.Drawing.Point(8, 84)
        Me.CC2.Name = "CC2"
        Me.CC2.Size = New System.Drawing.Size(296, 21)
        Me.CC2.TabIndex = 146
        Me.CC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CC2.valrevexDisableBackColor = False
        Me.CC2.valrevexDisableText = False
        Me.CC2.valrevexDpName = "CC2"
        Me.CC2.valrevexGrpIndex = 1
        '
        'CC1
        '
        Me.CC1.BackColor = System.Drawing.SystemColors.Control
        Me.CC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CC1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1.ForeColor = System.Drawing.Color.Black
        Me.CC1.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.CC1.Location = New System.Drawing.Point(8, 38)
        Me.CC1.Name = "CC1"
        Me.CC1.Size = New System.Drawing.Size(296, 21)
        Me.CC1.TabIndex = 145
        Me.CC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CC1.valrevexDisableBackColor = False
        Me.CC1.valrevexDisableText = False
        Me.CC1.valrevexDpName = "CC1"
        Me.CC1.valrevexGrpIndex = 1
        '
        'lblCC1Line
        '
        Me.lblCC1Line.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC1Line.Location = New System.Drawing.Point(80, 17)
        Me.lblCC1Line.Name = "lblCC1Line"
        Me.lblCC1Line.Size = New System.Drawing.Size(56, 19)
        Me.lblCC1Line.TabIndex = 147
        Me.lblCC1Line.Text = "Position"
        Me.lblCC1Line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC1Line.valrevexDpName = "CC1Line"
        Me.lblCC1Line.valrevexGrpIndex = 1
        '
        'lblCC1Left
        '
        Me.lblCC1Left.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC1Left.Location = New System.Drawing.Point(208, 17)
        Me.lblCC1Left.Name = "lblCC1Left"
        Me.lblCC1Left.Size = New System.Drawing.Size(56, 19)
        Me.lblCC1Left.TabIndex = 148
        Me.lblCC1Left.Text = "Indent"
        Me.lblCC1Left.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC1Left.valrevexDpName = "CC1Left"
        Me.lblCC1Left.valrevexGrpIndex = 1
        '
        'lblCC1
        '
        Me.lblCC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC1.Location = New System.Drawing.Point(7, 17)
        Me.lblCC1.Name = "lblCC1"
        Me.lblCC1.Size = New System.Drawing.Size(56, 19)
        Me.lblCC1.TabIndex = 134
        Me.lblCC1.Text = "Line 1"
        Me.lblCC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC1.valrevexDpName = "CC1"
        Me.lblCC1.valrevexGrpIndex = 1
        '
        'lblCC2Line
        '
        Me.lblCC2Line.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC2Line.Location = New System.Drawing.Point(80, 63)
        Me.lblCC2Line.Name = "lblCC2Line"
        Me.lblCC2Line.Size = New System.Drawing.Size(56, 19)
        Me.lblCC2Line.TabIndex = 149
        Me.lblCC2Line.Text = "Position"
        Me.lblCC2Line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC2Line.valrevexDpName = "CC2Line"
        Me.lblCC2Line.valrevexGrpIndex = 1
        '
        'lblCC2Left
        '
        Me.lblCC2Left.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC2Left.Location = New System.Drawing.Point(208, 63)
        Me.lblCC2Left.Name = "lblCC2Left"
        Me.lblCC2Left.Size = New System.Drawing.Size(56, 19)
        Me.lblCC2Left.TabIndex = 150
        Me.lblCC2Left.Text = "Indent"
        Me.lblCC2Left.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC2Left.valrevexDpName = "CC2Left"
        Me.lblCC2Left.valrevexGrpIndex = 1
        '
        'lblCC2
        '
        Me.lblCC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC2.Location = New System.Drawing.Point(7, 63)
        Me.lblCC2.Name = "lblCC2"
        Me.lblCC2.Size = New System.Drawing.Size(56, 19)
        Me.lblCC2.TabIndex = 138
        Me.lblCC2.Text = "Line 2"
        Me.lblCC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC2.valrevexDpName = "CC2"
        Me.lblCC2.valrevexGrpIndex = 1
        '
        'tpMain2
        '
        Me.tpMain2.Controls.Add(Me.grbVport)
        Me.tpMain2.Controls.Add(Me.grbVideoAlarms)
        Me.tpMain2.Controls.Add(Me.grbUnitMonitor)
        Me.tpMain2.Location = New System.Drawing.Point(4, 20)
        Me.tpMain2.Name = "tpMain2"
        Me.tpMain2.Size = New System.Drawing.Size(492, 386)
        Me.tpMain2.TabIndex = 5
        Me.tpMain2.Text = "Main 2"
        '
        'grbVport
        '
        Me.grbVport.Controls.Add(Me.PaddleBoard)
        Me.grbVport.Controls.Add(Me.VmVna)
        Me.grbVport.Controls.Add(Me.VmVport)
        Me.grbVport.Controls.Add(Me.SignalStatus)
        Me.grbVport.Controls.Add(Me.VportCount)
        Me.grbVport.Controls.Add(Me.VportBer)
        Me.grbVport.Controls.Add(Me.VideoMargin)
        Me.grbVport.Controls.Add(Me.lblVideoMargin)
        Me.grbVport.Controls.Add(Me.lblSignalStatus)
        Me.grbVport.Controls.Add(Me.lblVmVport)
        Me.grbVport.Controls.Add(Me.lblVmVna)
        Me.grbVport.Controls.Add(Me.lblPaddleBoard)
        Me.grbVport.Controls.Add(Me.Label21)
        Me.grbVport.Controls.Add(Me.lblVportBer)
        Me.grbVport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVport.Location = New System.Drawing.Point(12, 192)
        Me.grbVport.Name = "grbVport"
        Me.grbVport.Size = New System.Drawing.Size(289, 136)
        Me.grbVport.TabIndex = 39
        Me.grbVport.TabStop = False
        Me.grbVport.Text = " Vport"
        '
        'PaddleBoard
        '
        Me.PaddleBoard.BackColor = System.Drawing.SystemColors.Control
        Me.PaddleBoard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaddleBoard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaddleBoard.ForeColor = System.Drawing.Color.Black
        Me.PaddleBoard.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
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
        'VmVna
        '
        Me.VmVna.BackColor = System.Drawing.SystemColors.Control
        Me.VmVna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VmVna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VmVna.ForeColor = System.Drawing.Color.Black
        Me.VmVna.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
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
        'VmVport
        '
        Me.VmVport.BackColor = System.Drawing.SystemColors.Control
        Me.VmVport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VmVport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VmVport.ForeColor = System.Drawing.Color.Black
        Me.VmVport.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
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
        'SignalStatus
        '
        Me.SignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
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
        'VportCount
        '
        Me.VportCount.BackColor = System.Drawing.SystemColors.Control
        Me.VportCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VportCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VportCount.ForeColor = System.Drawing.Color.Black
        Me.VportCount.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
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
        Me.VportBer.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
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
        'VideoMargin
        '
        Me.VideoMargin.BackColor = System.Drawing.SystemColors.Control
        Me.VideoMargin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoMargin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoMargin.ForeColor = System.Drawing.Color.Black
        Me.VideoMargin.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.VideoMargin.Location = New System.Drawing.Point(181, 109)
        Me.VideoMargin.Name = "VideoMargin"
        Me.VideoMargin.Size = New System.Drawing.Size(100, 21)
        Me.VideoMargin.TabIndex = 40
        Me.VideoMargin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoMargin.valrevexDisableBackColor = False
        Me.VideoMargin.valrevexDisableText = False
        Me.VideoMargin.valrevexDpName = "VideoMargin"
        Me.VideoMargin.valrevexGrpIndex = 1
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
        Me.lblVmVport.Location = New System.Drawing.Point(188, 40)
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
        Me.lblVportBer.Size = New System.Drawing.Size(113, 21)
        Me.lblVportBer.TabIndex = 35
        Me.lblVportBer.Text = "Errors"
        Me.lblVportBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVportBer.valrevexDpName = "VportBer"
        Me.lblVportBer.valrevexGrpIndex = 1
        '
        'grbVideoAlarms
        '
        Me.grbVideoAlarms.Controls.Add(Me.grbVideoInput)
        Me.grbVideoAlarms.Controls.Add(Me.grbVideoBitStream)
        Me.grbVideoAlarms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoAlarms.Location = New System.Drawing.Point(12, 16)
        Me.grbVideoAlarms.Name = "grbVideoAlarms"
        Me.grbVideoAlarms.Size = New System.Drawing.Size(464, 168)
        Me.grbVideoAlarms.TabIndex = 30
        Me.grbVideoAlarms.TabStop = False
        Me.grbVideoAlarms.Text = " Video Alerts"
        '
        'grbVideoInput
        '
        Me.grbVideoInput.Controls.Add(Me.VideoInputStatus)
        Me.grbVideoInput.Controls.Add(Me.VideoInputAlertEnabled)
        Me.grbVideoInput.Controls.Add(Me.lblVideoInputStatus)
        Me.grbVideoInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoInput.Location = New System.Drawing.Point(24, 18)
        Me.grbVideoInput.Name = "grbVideoInput"
        Me.grbVideoInput.Size = New System.Drawing.Size(416, 44)
        Me.grbVideoInput.TabIndex = 32
        Me.grbVideoInput.TabStop = False
        Me.grbVideoInput.Text = " Video Input (Far End)"
        '
        'VideoInputStatus
        '
        Me.VideoInputStatus.BackColor = System.Drawing.SystemColors.Control
        Me.VideoInputStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoInputStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoInputStatus.ForeColor = System.Drawing.Color.Black
        Me.VideoInputStatus.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.VideoInputStatus.Location = New System.Drawing.Point(72, 16)
        Me.VideoInputStatus.Name = "VideoInputStatus"
        Me.VideoInputStatus.Size = New System.Drawing.Size(80, 21)
        Me.VideoInputStatus.TabIndex = 29
        Me.VideoInputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoInputStatus.valrevexDisableBackColor = False
        Me.VideoInputStatus.valrevexDisableText = False
        Me.VideoInputStatus.valrevexDpName = "VideoInputStatus"
        Me.VideoInputStatus.valrevexGrpIndex = 1
        '
        'VideoInputAlertEnabled
        '
        Me.VideoInputAlertEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.VideoInputAlertEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoInputAlertEnabled.ForeColor = System.Drawing.Color.Black
        Me.VideoInputAlertEnabled.Location = New System.Drawing.Point(264, 16)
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
        'grbVideoBitStream
        '
        Me.grbVideoBitStream.Controls.Add(Me.ValrevexCheckBox1)
        Me.grbVideoBitStream.Controls.Add(Me.VideoBitRate)
        Me.grbVideoBitStream.Controls.Add(Me.BitstreamAlertEnabled)
        Me.grbVideoBitStream.Controls.Add(Me.VideoBitRateStatus)
        Me.grbVideoBitStream.Controls.Add(Me.FailMode)
        Me.grbVideoBitStream.Controls.Add(Me.lblVideoInputAlert)
        Me.grbVideoBitStream.Controls.Add(Me.lblFailMode)
        Me.grbVideoBitStream.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoBitStream.Location = New System.Drawing.Point(24, 72)
        Me.grbVideoBitStream.Name = "grbVideoBitStream"
        Me.grbVideoBitStream.Size = New System.Drawing.Size(416, 80)
        Me.grbVideoBitStream.TabIndex = 31
        Me.grbVideoBitStream.TabStop = False
        Me.grbVideoBitStream.Text = " Video Bit-Stream"
        '
        'ValrevexCheckBox1
        '
        Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox1.Location = New System.Drawing.Point(264, 48)
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox1.Size = New System.Drawing.Size(120, 21)
        Me.ValrevexCheckBox1.TabIndex = 138
        Me.ValrevexCheckBox1.Text = "  Freeze ON/OFF"
        Me.ValrevexCheckBox1.valrevexDisableBackColor = False
        Me.ValrevexCheckBox1.valrevexDisableText = False
        Me.ValrevexCheckBox1.valrevexDpName = "FreezeEnabled"
        Me.ValrevexCheckBox1.valrevexGrpIndex = 1
        '
        'VideoBitRate
        '
        Me.VideoBitRate.BackColor = System.Drawing.SystemColors.Control
        Me.VideoBitRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoBitRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoBitRate.ForeColor = System.Drawing.Color.Black
        Me.VideoBitRate.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.VideoBitRate.Location = New System.Drawing.Point(72, 20)
        Me.VideoBitRate.Name = "VideoBitRate"
        Me.VideoBitRate.Size = New System.Drawing.Size(88, 21)
        Me.VideoBitRate.TabIndex = 31
        Me.VideoBitRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoBitRate.valrevexDisableBackColor = False
        Me.VideoBitRate.valrevexDisableText = False
        Me.VideoBitRate.valrevexDpName = "VideoBitRate"
        Me.VideoBitRate.valrevexGrpIndex = 1
        '
        'BitstreamAlertEnabled
        '
        Me.BitstreamAlertEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.BitstreamAlertEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitstreamAlertEnabled.ForeColor = System.Drawing.Color.Black
        Me.BitstreamAlertEnabled.Location = New System.Drawing.Point(264, 20)
        Me.BitstreamAlertEnabled.Name = "BitstreamAlertEnabled"
        Me.BitstreamAlertEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BitstreamAlertEnabled.Size = New System.Drawing.Size(120, 21)
        Me.BitstreamAlertEnabled.TabIndex = 37
        Me.BitstreamAlertEnabled.Text = "  Enable Alarm"
        Me.BitstreamAlertEnabled.valrevexDisableBackColor = False
        Me.BitstreamAlertEnabled.valrevexDisableText = False
        Me.BitstreamAlertEnabled.valrevexDpName = "BitstreamAlertEnabled"
        Me.BitstreamAlertEnabled.valrevexGrpIndex = 1
        '
        'VideoBitRateStatus
        '
        Me.VideoBitRateStatus.BackColor = System.Drawing.SystemColors.Control
        Me.VideoBitRateStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoBitRateStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoBitRateStatus.ForeColor = System.Drawing.Color.Black
        Me.VideoBitRateStatus.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.VideoBitRateStatus.Location = New System.Drawing.Point(168, 20)
        Me.VideoBitRateStatus.Name = "VideoBitRateStatus"
        Me.VideoBitRateStatus.Size = New System.Drawing.Size(80, 21)
        Me.VideoBitRateStatus.TabIndex = 137
        Me.VideoBitRateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoBitRateStatus.valrevexDisableBackColor = False
        Me.VideoBitRateStatus.valrevexDisableText = False
        Me.VideoBitRateStatus.valrevexDpName = "VideoBitRateStatus"
        Me.VideoBitRateStatus.valrevexGrpIndex = 1
        '
        'FailMode
        '
        Me.FailMode.BackColor = System.Drawing.SystemColors.Window
        Me.FailMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FailMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FailMode.ForeColor = System.Drawing.Color.Black
        Me.FailMode.FormatToType = Global.VALREVEX.VALREVEX.valrevexComboBox.FormatType.None
        Me.FailMode.ItemHeight = 13
        Me.FailMode.Location = New System.Drawing.Point(72, 48)
        Me.FailMode.MaxDropDownItems = 15
        Me.FailMode.Name = "FailMode"
        Me.FailMode.Size = New System.Drawing.Size(88, 21)
        Me.FailMode.TabIndex = 136
        Me.FailMode.valrevexDisableText = False
        Me.FailMode.valrevexDpAdditionalValue = Nothing
        Me.FailMode.valrevexDpMax = 0
        Me.FailMode.valrevexDpMin = 0
        Me.FailMode.valrevexDpName = "FailMode"
        Me.FailMode.valrevexGrpIndex = 1
        '
        'lblVideoInputAlert
        '
        Me.lblVideoInputAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoInputAlert.Location = New System.Drawing.Point(8, 20)
        Me.lblVideoInputAlert.Name = "lblVideoInputAlert"
        Me.lblVideoInputAlert.Size = New System.Drawing.Size(96, 21)
        Me.lblVideoInputAlert.TabIndex = 1
        Me.lblVideoInputAlert.Text = "Bit Rate"
        Me.lblVideoInputAlert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoInputAlert.valrevexDpName = "VideoBitRate"
        Me.lblVideoInputAlert.valrevexGrpIndex = 1
        '
        'lblFailMode
        '
        Me.lblFailMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFailMode.Location = New System.Drawing.Point(8, 48)
        Me.lblFailMode.Name = "lblFailMode"
        Me.lblFailMode.Size = New System.Drawing.Size(96, 21)
        Me.lblFailMode.TabIndex = 3
        Me.lblFailMode.Text = "Fail Mode"
        Me.lblFailMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFailMode.valrevexDpName = "FailMode"
        Me.lblFailMode.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.Vcxo)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblVcxo)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.ClrCounters)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.Location = New System.Drawing.Point(308, 192)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(168, 136)
        Me.grbUnitMonitor.TabIndex = 38
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'Vcxo
        '
        Me.Vcxo.BackColor = System.Drawing.SystemColors.Control
        Me.Vcxo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vcxo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcxo.ForeColor = System.Drawing.Color.Black
        Me.Vcxo.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.Vcxo.Location = New System.Drawing.Point(85, 27)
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
        Me.UnitTemperature.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(85, 51)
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
        Me.lblVcxo.Location = New System.Drawing.Point(7, 27)
        Me.lblVcxo.Name = "lblVcxo"
        Me.lblVcxo.Size = New System.Drawing.Size(113, 21)
        Me.lblVcxo.TabIndex = 43
        Me.lblVcxo.Text = "PLL Voltage"
        Me.lblVcxo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVcxo.valrevexDpName = "Vcxo"
        Me.lblVcxo.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 51)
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
        Me.ClrCounters.Location = New System.Drawing.Point(40, 96)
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
        Me.tpAudio.Controls.Add(Me.grbAudioStatus)
        Me.tpAudio.Controls.Add(Me.grbAudioQuality)
        Me.tpAudio.Controls.Add(Me.grbRcvAudioPackets)
        Me.tpAudio.Controls.Add(Me.grbFarendAgsStatus)
        Me.tpAudio.Location = New System.Drawing.Point(4, 20)
        Me.tpAudio.Name = "tpAudio"
        Me.tpAudio.Size = New System.Drawing.Size(492, 386)
        Me.tpAudio.TabIndex = 1
        Me.tpAudio.Text = "Audio"
        Me.tpAudio.Visible = False
        '
        'grbAudioStatus
        '
        Me.grbAudioStatus.Controls.Add(Me.AudioMode)
        Me.grbAudioStatus.Controls.Add(Me.AudioBoardStatus)
        Me.grbAudioStatus.Controls.Add(Me.lblAudioBoardStatus)
        Me.grbAudioStatus.Controls.Add(Me.lblAudioMode)
        Me.grbAudioStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAudioStatus.Location = New System.Drawing.Point(32, 0)
        Me.grbAudioStatus.Name = "grbAudioStatus"
        Me.grbAudioStatus.Size = New System.Drawing.Size(430, 40)
        Me.grbAudioStatus.TabIndex = 23
        Me.grbAudioStatus.TabStop = False
        '
        'AudioMode
        '
        Me.AudioMode.BackColor = System.Drawing.SystemColors.Control
        Me.AudioMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AudioMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioMode.ForeColor = System.Drawing.Color.Black
        Me.AudioMode.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.AudioMode.Location = New System.Drawing.Point(88, 12)
        Me.AudioMode.Name = "AudioMode"
        Me.AudioMode.Size = New System.Drawing.Size(80, 21)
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
        Me.AudioBoardStatus.FormatToType = Global.VALREVEX.VALREVEX.valrevexLabel.FormatType.None
        Me.AudioBoardStatus.Location = New System.Drawing.Point(320, 12)
        Me.AudioBoardStatus.Name = "AudioBoardStatus"
        Me.AudioBoardStatus.Size = New System.Drawing.Size(100, 21)
        Me.AudioBoardStatus.TabIndex = 38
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
        Me.lblAudioBoardStatus.TabIndex = 37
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
        Me.lblAudioMode.Size = New System.Drawing.Size(145, 21)
        Me.lblAudioMode.TabIndex = 33
        Me.lblAudioMode.Text = "Audio Mode"
        Me.lblAudioMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAudioMode.valrevexDpName = "AudioMode"
        Me.lblAudioMode.valrevexGrpIndex = 2
        '
        'grbAudioQuality
        '
        Me.grbAudioQuality.Controls.Add(Me.AudioWantedEnabled)
        Me.grbAudioQuality.Controls.Add(Me.AudioBootEnabled)
        Me.grbAudioQuality.Controls.Add(Me.AudioTestWanted)
        Me.grbAudioQuality.Controls.Add(Me.GainWanted)
        Me.grbAudioQuality.Controls.Add(Me.StereoWanted)
        Me.grbAudioQuality.Controls.Add(Me.QuantizationWanted)
        Me.grbAudioQuality.Controls.Add(Me.FrequencyResponseWanted)
        Me.grbAudioQuality.Controls.Add(Me.SamplingRateBoot)
        Me.grbAudioQuality.Controls.Add(Me.AudioTestBoot)
        Me.grbAudioQuality.Controls.Add(Me.GainBoot)
        Me.grbAudioQuality.Controls.Add(Me.StereoBoot)
        Me.grbAudioQuality.Controls.Add(Me.QuantizationBoot)
        Me.grbAudioQuality.Controls.Add(Me.FrequencyResponseBoot)
        Me.grbAudioQuality.Controls.Add(Me.AudioTestFar)
        Me.grbAudioQuality.Controls.Add(Me.GainFarEnd)
        Me.grbAudioQuality.Controls.Add(Me.StereoFarEnd)
        Me.grbAudioQuality.Controls.Add(Me.AudioFarEnd)
        Me.grbAudioQuality.Controls.Add(Me.QuantizationFarEnd)
        Me.grbAudioQuality.Controls.Add(Me.FrequencyResponseFarEnd)
        Me.grbAudioQuality.Controls.Add(Me.SamplingRateFarEnd)
        Me.grbAudioQuality.Controls.Add(Me.SamplingRateWanted)
        Me.grbAudioQuality.Controls.Add(Me.LocalTest)
        Me.grbAudioQuality.Controls.Add(Me.lblAudioTestBoot)
        Me.grbAudioQuality.Controls.Add(Me.lblGainBoot)
    End Sub

End Class
