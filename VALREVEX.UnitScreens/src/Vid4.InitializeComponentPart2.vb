Partial Class Vid4
Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblMpegRateRcv
        '
        Me.lblMpegRateRcv.valrevexGrpIndex = 1
        '
        'Me.MpegRateRcv
        '
        Me.MpegRateRcv.BackColor = System.Drawing.SystemColors.Control
        Me.MpegRateRcv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MpegRateRcv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MpegRateRcv.ForeColor = System.Drawing.Color.Black
        Me.MpegRateRcv.FormatToType = valrevexLabel.FormatType.None
        Me.MpegRateRcv.Location = New System.Drawing.Point(114, 113)
        Me.MpegRateRcv.Name = "MpegRateRcv"
        Me.MpegRateRcv.Size = New System.Drawing.Size(117, 21)
        Me.MpegRateRcv.TabIndex = 140
        Me.MpegRateRcv.Text = "-"
        Me.MpegRateRcv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MpegRateRcv.valrevexDisableBackColor = False
        Me.MpegRateRcv.valrevexDisableText = False
        Me.MpegRateRcv.valrevexDpName = "MpegRateRcv"
        Me.MpegRateRcv.valrevexGrpIndex = 1
        '
        'Me.MpegRateXmt
        '
        Me.MpegRateXmt.BackColor = System.Drawing.SystemColors.Control
        Me.MpegRateXmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MpegRateXmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MpegRateXmt.ForeColor = System.Drawing.Color.Black
        Me.MpegRateXmt.FormatToType = valrevexLabel.FormatType.None
        Me.MpegRateXmt.Location = New System.Drawing.Point(114, 89)
        Me.MpegRateXmt.Name = "MpegRateXmt"
        Me.MpegRateXmt.Size = New System.Drawing.Size(117, 21)
        Me.MpegRateXmt.TabIndex = 40
        Me.MpegRateXmt.Text = "-"
        Me.MpegRateXmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MpegRateXmt.valrevexDisableBackColor = False
        Me.MpegRateXmt.valrevexDisableText = False
        Me.MpegRateXmt.valrevexDpName = "MpegRateXmt"
        Me.MpegRateXmt.valrevexGrpIndex = 1
        '
        'Me.VportCount
        '
        Me.VportCount.BackColor = System.Drawing.SystemColors.Control
        Me.VportCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VportCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VportCount.ForeColor = System.Drawing.Color.Black
        Me.VportCount.FormatToType = valrevexLabel.FormatType.None
        Me.VportCount.Location = New System.Drawing.Point(411, 41)
        Me.VportCount.Name = "VportCount"
        Me.VportCount.Size = New System.Drawing.Size(63, 21)
        Me.VportCount.TabIndex = 38
        Me.VportCount.Text = "-"
        Me.VportCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VportCount.valrevexDisableBackColor = False
        Me.VportCount.valrevexDisableText = False
        Me.VportCount.valrevexDpName = "VportCount"
        Me.VportCount.valrevexGrpIndex = 1
        '
        'Me.VportBer
        '
        Me.VportBer.BackColor = System.Drawing.SystemColors.Control
        Me.VportBer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VportBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VportBer.ForeColor = System.Drawing.Color.Black
        Me.VportBer.FormatToType = valrevexLabel.FormatType.None
        Me.VportBer.Location = New System.Drawing.Point(344, 41)
        Me.VportBer.Name = "VportBer"
        Me.VportBer.Size = New System.Drawing.Size(66, 21)
        Me.VportBer.TabIndex = 36
        Me.VportBer.Text = "-"
        Me.VportBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VportBer.valrevexDisableBackColor = False
        Me.VportBer.valrevexDisableText = False
        Me.VportBer.valrevexDpName = "VportBer"
        Me.VportBer.valrevexGrpIndex = 1
        '
        'Me.VportStatus
        '
        Me.VportStatus.BackColor = System.Drawing.SystemColors.Control
        Me.VportStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VportStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VportStatus.ForeColor = System.Drawing.Color.Black
        Me.VportStatus.FormatToType = valrevexLabel.FormatType.None
        Me.VportStatus.Location = New System.Drawing.Point(344, 17)
        Me.VportStatus.Name = "VportStatus"
        Me.VportStatus.Size = New System.Drawing.Size(130, 21)
        Me.VportStatus.TabIndex = 34
        Me.VportStatus.Text = "-"
        Me.VportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VportStatus.valrevexDisableBackColor = False
        Me.VportStatus.valrevexDisableText = False
        Me.VportStatus.valrevexDpName = "VportStatus"
        Me.VportStatus.valrevexGrpIndex = 1
        '
        'Me.VmVport
        '
        Me.VmVport.BackColor = System.Drawing.SystemColors.Control
        Me.VmVport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VmVport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VmVport.ForeColor = System.Drawing.Color.Black
        Me.VmVport.FormatToType = valrevexLabel.FormatType.None
        Me.VmVport.Location = New System.Drawing.Point(114, 65)
        Me.VmVport.Name = "VmVport"
        Me.VmVport.Size = New System.Drawing.Size(117, 21)
        Me.VmVport.TabIndex = 32
        Me.VmVport.Text = "-"
        Me.VmVport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VmVport.valrevexDisableBackColor = False
        Me.VmVport.valrevexDisableText = False
        Me.VmVport.valrevexDpName = "VmVport"
        Me.VmVport.valrevexGrpIndex = 1
        '
        'Me.VmVna
        '
        Me.VmVna.BackColor = System.Drawing.SystemColors.Control
        Me.VmVna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VmVna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VmVna.ForeColor = System.Drawing.Color.Black
        Me.VmVna.FormatToType = valrevexLabel.FormatType.None
        Me.VmVna.Location = New System.Drawing.Point(114, 41)
        Me.VmVna.Name = "VmVna"
        Me.VmVna.Size = New System.Drawing.Size(117, 21)
        Me.VmVna.TabIndex = 31
        Me.VmVna.Text = "-"
        Me.VmVna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VmVna.valrevexDisableBackColor = False
        Me.VmVna.valrevexDisableText = False
        Me.VmVna.valrevexDpName = "VmVna"
        Me.VmVna.valrevexGrpIndex = 1
        '
        'Me.PaddleBoard
        '
        Me.PaddleBoard.BackColor = System.Drawing.SystemColors.Control
        Me.PaddleBoard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PaddleBoard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaddleBoard.ForeColor = System.Drawing.Color.Black
        Me.PaddleBoard.FormatToType = valrevexLabel.FormatType.None
        Me.PaddleBoard.Location = New System.Drawing.Point(114, 17)
        Me.PaddleBoard.Name = "PaddleBoard"
        Me.PaddleBoard.Size = New System.Drawing.Size(117, 21)
        Me.PaddleBoard.TabIndex = 29
        Me.PaddleBoard.Text = "-"
        Me.PaddleBoard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PaddleBoard.valrevexDisableBackColor = False
        Me.PaddleBoard.valrevexDisableText = False
        Me.PaddleBoard.valrevexDpName = "PaddleBoard"
        Me.PaddleBoard.valrevexGrpIndex = 1
        '
        'lblMpegRateXmt
        '
        Me.lblMpegRateXmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMpegRateXmt.Location = New System.Drawing.Point(8, 89)
        Me.lblMpegRateXmt.Name = "lblMpegRateXmt"
        Me.lblMpegRateXmt.Size = New System.Drawing.Size(96, 21)
        Me.lblMpegRateXmt.TabIndex = 39
        Me.lblMpegRateXmt.Text = "Bitrate Out"
        Me.lblMpegRateXmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMpegRateXmt.valrevexDpName = "MpegRateXmt"
        Me.lblMpegRateXmt.valrevexGrpIndex = 1
        '
        'lblVportStatus
        '
        Me.lblVportStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVportStatus.Location = New System.Drawing.Point(259, 17)
        Me.lblVportStatus.Name = "lblVportStatus"
        Me.lblVportStatus.Size = New System.Drawing.Size(79, 21)
        Me.lblVportStatus.TabIndex = 7
        Me.lblVportStatus.Text = "Vport Status"
        Me.lblVportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVportStatus.valrevexDpName = "VportStatus"
        Me.lblVportStatus.valrevexGrpIndex = 1
        '
        'lblPaddleBoard
        '
        Me.lblPaddleBoard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleBoard.Location = New System.Drawing.Point(8, 17)
        Me.lblPaddleBoard.Name = "lblPaddleBoard"
        Me.lblPaddleBoard.Size = New System.Drawing.Size(96, 21)
        Me.lblPaddleBoard.TabIndex = 0
        Me.lblPaddleBoard.Text = "Paddleboard"
        Me.lblPaddleBoard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleBoard.valrevexDpName = "PaddleBoard"
        Me.lblPaddleBoard.valrevexGrpIndex = 1
        '
        'lblVportBer
        '
        Me.lblVportBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVportBer.Location = New System.Drawing.Point(259, 41)
        Me.lblVportBer.Name = "lblVportBer"
        Me.lblVportBer.Size = New System.Drawing.Size(83, 21)
        Me.lblVportBer.TabIndex = 35
        Me.lblVportBer.Text = "BER/CV Count"
        Me.lblVportBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVportBer.valrevexDpName = "VportBer"
        Me.lblVportBer.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitStatus)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbUnitMonitor.Controls.Add(Me.Vcxo)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblVcxo)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.Location = New System.Drawing.Point(260, 206)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(226, 94)
        Me.grbUnitMonitor.TabIndex = 62
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(90, 17)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(130, 21)
        Me.UnitStatus.TabIndex = 46
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 17)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(79, 21)
        Me.lblUnitStatus.TabIndex = 45
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'Vcxo
        '
        Me.Vcxo.BackColor = System.Drawing.SystemColors.Control
        Me.Vcxo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vcxo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcxo.ForeColor = System.Drawing.Color.Black
        Me.Vcxo.FormatToType = valrevexLabel.FormatType.None
        Me.Vcxo.Location = New System.Drawing.Point(90, 41)
        Me.Vcxo.Name = "Vcxo"
        Me.Vcxo.Size = New System.Drawing.Size(130, 21)
        Me.Vcxo.TabIndex = 44
        Me.Vcxo.Text = "-"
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
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(90, 65)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(130, 21)
        Me.UnitTemperature.TabIndex = 41
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblVcxo
        '
        Me.lblVcxo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVcxo.Location = New System.Drawing.Point(8, 41)
        Me.lblVcxo.Name = "lblVcxo"
        Me.lblVcxo.Size = New System.Drawing.Size(79, 21)
        Me.lblVcxo.TabIndex = 43
        Me.lblVcxo.Text = "PLL Voltage"
        Me.lblVcxo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVcxo.valrevexDpName = "Vcxo"
        Me.lblVcxo.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 65)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(79, 21)
        Me.lblUnitTemperature.TabIndex = 42
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbUnitLocation
        '
        Me.grbUnitLocation.Controls.Add(Me.Rack)
        Me.grbUnitLocation.Controls.Add(Me.Shelf)
        Me.grbUnitLocation.Controls.Add(Me.lblShelf)
        Me.grbUnitLocation.Controls.Add(Me.lblRack)
        Me.grbUnitLocation.Controls.Add(Me.lblSlot)
        Me.grbUnitLocation.Controls.Add(Me.Slot)
        Me.grbUnitLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnitLocation.Location = New System.Drawing.Point(7, 206)
        Me.grbUnitLocation.Name = "grbUnitLocation"
        Me.grbUnitLocation.Size = New System.Drawing.Size(240, 94)
        Me.grbUnitLocation.TabIndex = 32
        Me.grbUnitLocation.TabStop = False
        Me.grbUnitLocation.Text = " Unit Location"
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.Color.White
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(114, 17)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(117, 21)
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
        Me.Shelf.Location = New System.Drawing.Point(114, 41)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(117, 21)
        Me.Shelf.TabIndex = 16
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(8, 41)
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
        Me.lblRack.Location = New System.Drawing.Point(8, 17)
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
        Me.lblSlot.Location = New System.Drawing.Point(8, 65)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(97, 21)
        Me.lblSlot.TabIndex = 6
        Me.lblSlot.Text = "Slot Number"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(114, 65)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(117, 21)
        Me.Slot.TabIndex = 17
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'tabOut
        '
        Me.tabOut.Controls.Add(Me.GroupBox4)
        Me.tabOut.Controls.Add(Me.GroupBox2)
        Me.tabOut.Controls.Add(Me.grpVidOutLocal)
        Me.tabOut.Controls.Add(Me.GroupBox1)
        Me.tabOut.Location = New System.Drawing.Point(4, 23)
        Me.tabOut.Name = "tabOut"
        Me.tabOut.Size = New System.Drawing.Size(493, 384)
        Me.tabOut.TabIndex = 3
        Me.tabOut.Text = "Video-Out"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblVstreamPkt)
        Me.GroupBox4.Controls.Add(Me.VstreamPkt)
        Me.GroupBox4.Controls.Add(Me.VstreamCv)
        Me.GroupBox4.Controls.Add(Me.lblVstreamCv)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(263, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(225, 73)
        Me.GroupBox4.TabIndex = 334
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Video Stream Monitor"
        '
        'lblVstreamPkt
        '
        Me.lblVstreamPkt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVstreamPkt.Location = New System.Drawing.Point(7, 42)
        Me.lblVstreamPkt.Name = "lblVstreamPkt"
        Me.lblVstreamPkt.Size = New System.Drawing.Size(109, 21)
        Me.lblVstreamPkt.TabIndex = 77
        Me.lblVstreamPkt.Text = "Packet Loss Count"
        Me.lblVstreamPkt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVstreamPkt.valrevexDpName = "VstreamPkt"
        Me.lblVstreamPkt.valrevexGrpIndex = 1
        '
        'VstreamPkt
        '
        Me.VstreamPkt.BackColor = System.Drawing.SystemColors.Control
        Me.VstreamPkt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VstreamPkt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VstreamPkt.ForeColor = System.Drawing.Color.Black
        Me.VstreamPkt.FormatToType = valrevexLabel.FormatType.None
        Me.VstreamPkt.Location = New System.Drawing.Point(120, 42)
        Me.VstreamPkt.Name = "VstreamPkt"
        Me.VstreamPkt.Size = New System.Drawing.Size(99, 21)
        Me.VstreamPkt.TabIndex = 76
        Me.VstreamPkt.Text = "-"
        Me.VstreamPkt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VstreamPkt.valrevexDisableBackColor = False
        Me.VstreamPkt.valrevexDisableText = False
        Me.VstreamPkt.valrevexDpName = "VstreamPkt"
        Me.VstreamPkt.valrevexGrpIndex = 1
        '
        'VstreamCv
        '
        Me.VstreamCv.BackColor = System.Drawing.SystemColors.Control
        Me.VstreamCv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VstreamCv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VstreamCv.ForeColor = System.Drawing.Color.Black
        Me.VstreamCv.FormatToType = valrevexLabel.FormatType.None
        Me.VstreamCv.Location = New System.Drawing.Point(120, 20)
        Me.VstreamCv.Name = "VstreamCv"
        Me.VstreamCv.Size = New System.Drawing.Size(99, 21)
        Me.VstreamCv.TabIndex = 75
        Me.VstreamCv.Text = "-"
        Me.VstreamCv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VstreamCv.valrevexDisableBackColor = False
        Me.VstreamCv.valrevexDisableText = False
        Me.VstreamCv.valrevexDpName = "VstreamCv"
        Me.VstreamCv.valrevexGrpIndex = 1
        '
        'lblVstreamCv
        '
        Me.lblVstreamCv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVstreamCv.Location = New System.Drawing.Point(7, 20)
        Me.lblVstreamCv.Name = "lblVstreamCv"
        Me.lblVstreamCv.Size = New System.Drawing.Size(73, 21)
        Me.lblVstreamCv.TabIndex = 74
        Me.lblVstreamCv.Text = "CV Count"
        Me.lblVstreamCv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVstreamCv.valrevexDpName = "VstreamCv"
        Me.lblVstreamCv.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ValrevexCheckBox1)
        Me.GroupBox2.Controls.Add(Me.FarEndVideoStatus)
        Me.GroupBox2.Controls.Add(Me.lblFarEndVideoStatus)
        Me.GroupBox2.Controls.Add(Me.ValrevexComboBox1)
        Me.GroupBox2.Controls.Add(Me.ValrevexHeader1)
        Me.GroupBox2.Controls.Add(Me.ValrevexHeader18)
        Me.GroupBox2.Controls.Add(Me.FarVNANow)
        Me.GroupBox2.Controls.Add(Me.FarVNAboot)
        Me.GroupBox2.Controls.Add(Me.StreamRateWant)
        Me.GroupBox2.Controls.Add(Me.VideoSourceWant)
        Me.GroupBox2.Controls.Add(Me.StreamRateBootWant)
        Me.GroupBox2.Controls.Add(Me.StreamRateFarEnd)
        Me.GroupBox2.Controls.Add(Me.ValrevexHeader16)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.VideoSourceBootWant)
        Me.GroupBox2.Controls.Add(Me.VideoSourceFarEnd)
        Me.GroupBox2.Controls.Add(Me.ValrevexHeader17)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 106)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(483, 155)
        Me.GroupBox2.TabIndex = 333
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Video Stream Source (Far-End)"
        '
        'ValrevexCheckBox1
        '
        Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox1.Location = New System.Drawing.Point(208, 106)
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox1.Size = New System.Drawing.Size(106, 21)
        Me.ValrevexCheckBox1.TabIndex = 274
        Me.ValrevexCheckBox1.Text = "Video LOS Alert"
        Me.ValrevexCheckBox1.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox1.valrevexAllowCheckedWhenDisabled = False
        Me.ValrevexCheckBox1.valrevexDisableBackColor = False
        Me.ValrevexCheckBox1.valrevexDisableText = False
        Me.ValrevexCheckBox1.valrevexDpName = "FarVideoInputAlertEnabled"
        Me.ValrevexCheckBox1.valrevexGrpIndex = 1
        '
        'FarEndVideoStatus
        '
        Me.FarEndVideoStatus.BackColor = System.Drawing.SystemColors.Control
        Me.FarEndVideoStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarEndVideoStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarEndVideoStatus.ForeColor = System.Drawing.Color.Black
        Me.FarEndVideoStatus.FormatToType = valrevexLabel.FormatType.None
        Me.FarEndVideoStatus.Location = New System.Drawing.Point(90, 106)
        Me.FarEndVideoStatus.Name = "FarEndVideoStatus"
        Me.FarEndVideoStatus.Size = New System.Drawing.Size(114, 21)
        Me.FarEndVideoStatus.TabIndex = 271
        Me.FarEndVideoStatus.Text = "-"
        Me.FarEndVideoStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarEndVideoStatus.valrevexDisableBackColor = False
        Me.FarEndVideoStatus.valrevexDisableText = False
        Me.FarEndVideoStatus.valrevexDpName = "FarEndVideoStatus"
        Me.FarEndVideoStatus.valrevexGrpIndex = 1
        '
        'lblFarEndVideoStatus
        '
        Me.lblFarEndVideoStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarEndVideoStatus.Location = New System.Drawing.Point(8, 106)
        Me.lblFarEndVideoStatus.Name = "lblFarEndVideoStatus"
        Me.lblFarEndVideoStatus.Size = New System.Drawing.Size(79, 21)
        Me.lblFarEndVideoStatus.TabIndex = 270
        Me.lblFarEndVideoStatus.Text = "Status"
        Me.lblFarEndVideoStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarEndVideoStatus.valrevexDpName = "FarEndVideoStatus"
        Me.lblFarEndVideoStatus.valrevexGrpIndex = 1
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(90, 129)
        Me.ValrevexComboBox1.MaxDropDownItems = 15
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(114, 21)
        Me.ValrevexComboBox1.TabIndex = 269
        Me.ValrevexComboBox1.ValuesToDiscard = Nothing
        Me.ValrevexComboBox1.ValuesToKeep = Nothing
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox1.valrevexDpMax = 0
        Me.ValrevexComboBox1.valrevexDpMin = 0
        Me.ValrevexComboBox1.valrevexDpName = "FailMode"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 129)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(79, 21)
        Me.ValrevexHeader1.TabIndex = 268
        Me.ValrevexHeader1.Text = "Fail Mode"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "FailMode"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'ValrevexHeader18
        '
        Me.ValrevexHeader18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader18.Location = New System.Drawing.Point(8, 72)
        Me.ValrevexHeader18.Name = "ValrevexHeader18"
        Me.ValrevexHeader18.Size = New System.Drawing.Size(79, 21)
        Me.ValrevexHeader18.TabIndex = 159
        Me.ValrevexHeader18.Text = "VNA#"
        Me.ValrevexHeader18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader18.valrevexDpName = "MPEG4Blank"
        Me.ValrevexHeader18.valrevexGrpIndex = 1
        '
        'FarVNANow
        '
        Me.FarVNANow.BackColor = System.Drawing.Color.White
        Me.FarVNANow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVNANow.ForeColor = System.Drawing.Color.Black
        Me.FarVNANow.Location = New System.Drawing.Point(204, 73)
        Me.FarVNANow.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVNANow.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVNANow.Name = "FarVNANow"
        Me.FarVNANow.Size = New System.Drawing.Size(114, 21)
        Me.FarVNANow.TabIndex = 158
        Me.FarVNANow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVNANow.valrevexDpMax = 6143
        Me.FarVNANow.valrevexDpMin = 0
        Me.FarVNANow.valrevexDpName = "FarVNANow"
        Me.FarVNANow.valrevexGrpIndex = 1
        '
        'FarVNAboot
        '
        Me.FarVNAboot.BackColor = System.Drawing.Color.White
        Me.FarVNAboot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVNAboot.ForeColor = System.Drawing.Color.Black
        Me.FarVNAboot.Location = New System.Drawing.Point(90, 73)
        Me.FarVNAboot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarVNAboot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarVNAboot.Name = "FarVNAboot"
        Me.FarVNAboot.Size = New System.Drawing.Size(114, 21)
        Me.FarVNAboot.TabIndex = 157
        Me.FarVNAboot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarVNAboot.valrevexDpMax = 6143
        Me.FarVNAboot.valrevexDpMin = 0
        Me.FarVNAboot.valrevexDpName = "FarVNAboot"
        Me.FarVNAboot.valrevexGrpIndex = 1
        '
        'StreamRateWant
        '
        Me.StreamRateWant.BackColor = System.Drawing.SystemColors.Window
        Me.StreamRateWant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StreamRateWant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreamRateWant.ForeColor = System.Drawing.Color.Black
        Me.StreamRateWant.FormatToType = valrevexComboBox.FormatType.None
        Me.StreamRateWant.ItemHeight = 13
        Me.StreamRateWant.Location = New System.Drawing.Point(204, 50)
        Me.StreamRateWant.MaxDropDownItems = 18
        Me.StreamRateWant.Name = "StreamRateWant"
        Me.StreamRateWant.Size = New System.Drawing.Size(114, 21)
        Me.StreamRateWant.TabIndex = 66
        Me.StreamRateWant.ValuesToDiscard = Nothing
        Me.StreamRateWant.ValuesToKeep = Nothing
        Me.StreamRateWant.valrevexDisableText = False
        Me.StreamRateWant.valrevexDpAdditionalValue = Nothing
        Me.StreamRateWant.valrevexDpMax = 0
        Me.StreamRateWant.valrevexDpMin = 0
        Me.StreamRateWant.valrevexDpName = "StreamRateWant"
        Me.StreamRateWant.valrevexGrpIndex = 1
        '
        'VideoSourceWant
        '
        Me.VideoSourceWant.BackColor = System.Drawing.SystemColors.Window
        Me.VideoSourceWant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoSourceWant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceWant.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceWant.FormatToType = valrevexComboBox.FormatType.None
        Me.VideoSourceWant.ItemHeight = 13
        Me.VideoSourceWant.Location = New System.Drawing.Point(204, 27)
        Me.VideoSourceWant.MaxDropDownItems = 18
        Me.VideoSourceWant.Name = "VideoSourceWant"
        Me.VideoSourceWant.Size = New System.Drawing.Size(114, 21)
        Me.VideoSourceWant.TabIndex = 65
        Me.VideoSourceWant.ValuesToDiscard = Nothing
        Me.VideoSourceWant.ValuesToKeep = Nothing
        Me.VideoSourceWant.valrevexDisableText = False
        Me.VideoSourceWant.valrevexDpAdditionalValue = Nothing
        Me.VideoSourceWant.valrevexDpMax = 0
        Me.VideoSourceWant.valrevexDpMin = 0
        Me.VideoSourceWant.valrevexDpName = "VideoSourceWant"
        Me.VideoSourceWant.valrevexGrpIndex = 1
        '
        'StreamRateBootWant
        '
        Me.StreamRateBootWant.BackColor = System.Drawing.SystemColors.Window
        Me.StreamRateBootWant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StreamRateBootWant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreamRateBootWant.ForeColor = System.Drawing.Color.Black
        Me.StreamRateBootWant.FormatToType = valrevexComboBox.FormatType.None
        Me.StreamRateBootWant.ItemHeight = 13
        Me.StreamRateBootWant.Location = New System.Drawing.Point(90, 50)
        Me.StreamRateBootWant.MaxDropDownItems = 15
        Me.StreamRateBootWant.Name = "StreamRateBootWant"
        Me.StreamRateBootWant.Size = New System.Drawing.Size(114, 21)
        Me.StreamRateBootWant.TabIndex = 54
        Me.StreamRateBootWant.ValuesToDiscard = Nothing
        Me.StreamRateBootWant.ValuesToKeep = Nothing
        Me.StreamRateBootWant.valrevexDisableText = False
        Me.StreamRateBootWant.valrevexDpAdditionalValue = Nothing
        Me.StreamRateBootWant.valrevexDpMax = 0
        Me.StreamRateBootWant.valrevexDpMin = 0
        Me.StreamRateBootWant.valrevexDpName = "StreamRateBootWant"
        Me.StreamRateBootWant.valrevexGrpIndex = 1
        '
        'StreamRateFarEnd
        '
        Me.StreamRateFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.StreamRateFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StreamRateFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreamRateFarEnd.ForeColor = System.Drawing.Color.Black
        Me.StreamRateFarEnd.FormatToType = valrevexLabel.FormatType.None
        Me.StreamRateFarEnd.Location = New System.Drawing.Point(319, 50)
        Me.StreamRateFarEnd.Name = "StreamRateFarEnd"
        Me.StreamRateFarEnd.Size = New System.Drawing.Size(114, 21)
        Me.StreamRateFarEnd.TabIndex = 56
        Me.StreamRateFarEnd.Text = "-"
        Me.StreamRateFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StreamRateFarEnd.valrevexDisableBackColor = False
        Me.StreamRateFarEnd.valrevexDisableText = False
        Me.StreamRateFarEnd.valrevexDpName = "StreamRateFarEnd"
        Me.StreamRateFarEnd.valrevexGrpIndex = 1
        '
        'ValrevexHeader16
        '
        Me.ValrevexHeader16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader16.Location = New System.Drawing.Point(8, 49)
        Me.ValrevexHeader16.Name = "ValrevexHeader16"
        Me.ValrevexHeader16.Size = New System.Drawing.Size(79, 21)
        Me.ValrevexHeader16.TabIndex = 53
        Me.ValrevexHeader16.Text = "Bitrate"
        Me.ValrevexHeader16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader16.valrevexDpName = "MPEG4Blank"
        Me.ValrevexHeader16.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(204, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 16)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Want"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(319, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 16)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "In-Use"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(89, 11)
    End Sub

End Class
