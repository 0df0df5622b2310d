Partial Class Stm16
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblSsmReceive
        '
        Me.lblSsmReceive.Name = "lblSsmReceive"
        Me.lblSsmReceive.Size = New System.Drawing.Size(145, 21)
        Me.lblSsmReceive.TabIndex = 56
        Me.lblSsmReceive.Text = "Receive SSM"
        Me.lblSsmReceive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmReceive.valrevexDpName = "SsmReceive"
        Me.lblSsmReceive.valrevexGrpIndex = 1
        '
        'lblSsmTransmit
        '
        Me.lblSsmTransmit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmTransmit.Location = New System.Drawing.Point(7, 69)
        Me.lblSsmTransmit.Name = "lblSsmTransmit"
        Me.lblSsmTransmit.Size = New System.Drawing.Size(145, 21)
        Me.lblSsmTransmit.TabIndex = 54
        Me.lblSsmTransmit.Text = "Transmit SSM"
        Me.lblSsmTransmit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmTransmit.valrevexDpName = "SsmTransmit"
        Me.lblSsmTransmit.valrevexGrpIndex = 1
        '
        'SsmCbwRcv
        '
        Me.SsmCbwRcv.BackColor = System.Drawing.SystemColors.Control
        Me.SsmCbwRcv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SsmCbwRcv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SsmCbwRcv.ForeColor = System.Drawing.Color.Black
        Me.SsmCbwRcv.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SsmCbwRcv.Location = New System.Drawing.Point(144, 138)
        Me.SsmCbwRcv.Name = "SsmCbwRcv"
        Me.SsmCbwRcv.Size = New System.Drawing.Size(168, 21)
        Me.SsmCbwRcv.TabIndex = 59
        Me.SsmCbwRcv.Text = "-"
        Me.SsmCbwRcv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SsmCbwRcv.valrevexDisableBackColor = False
        Me.SsmCbwRcv.valrevexDisableText = False
        Me.SsmCbwRcv.valrevexDpName = "SsmCbwRcv"
        Me.SsmCbwRcv.valrevexGrpIndex = 1
        '
        'lblSsmCbwRcv
        '
        Me.lblSsmCbwRcv.Enabled = False
        Me.lblSsmCbwRcv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSsmCbwRcv.Location = New System.Drawing.Point(6, 138)
        Me.lblSsmCbwRcv.Name = "lblSsmCbwRcv"
        Me.lblSsmCbwRcv.Size = New System.Drawing.Size(146, 21)
        Me.lblSsmCbwRcv.TabIndex = 85
        Me.lblSsmCbwRcv.Text = "CBW Receive SSM"
        Me.lblSsmCbwRcv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSsmCbwRcv.valrevexDpName = "SsmCbwRcv"
        Me.lblSsmCbwRcv.valrevexGrpIndex = 1
        '
        'grbTrace
        '
        Me.grbTrace.Controls.Add(Me.TraceWanted)
        Me.grbTrace.Controls.Add(Me.TraceFormat)
        Me.grbTrace.Controls.Add(Me.TraceRcv)
        Me.grbTrace.Controls.Add(Me.TraceXmt)
        Me.grbTrace.Controls.Add(Me.lblTraceXmt)
        Me.grbTrace.Controls.Add(Me.lblTraceFormat)
        Me.grbTrace.Controls.Add(Me.lblTraceWanted)
        Me.grbTrace.Controls.Add(Me.lblTraceRcv)
        Me.grbTrace.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTrace.Location = New System.Drawing.Point(14, 160)
        Me.grbTrace.Name = "grbTrace"
        Me.grbTrace.Size = New System.Drawing.Size(280, 111)
        Me.grbTrace.TabIndex = 13
        Me.grbTrace.TabStop = False
        Me.grbTrace.Text = " Section Trace "
        '
        'TraceWanted
        '
        Me.TraceWanted.BackColor = System.Drawing.SystemColors.Window
        Me.TraceWanted.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceWanted.ForeColor = System.Drawing.Color.Black
        Me.TraceWanted.Location = New System.Drawing.Point(104, 62)
        Me.TraceWanted.MaxLength = 15
        Me.TraceWanted.Name = "TraceWanted"
        Me.TraceWanted.Size = New System.Drawing.Size(168, 20)
        Me.TraceWanted.TabIndex = 19
        Me.TraceWanted.valrevexDisableText = False
        Me.TraceWanted.valrevexDpName = "TraceWanted"
        Me.TraceWanted.valrevexGrpIndex = 1
        '
        'TraceFormat
        '
        Me.TraceFormat.BackColor = System.Drawing.SystemColors.Window
        Me.TraceFormat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TraceFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TraceFormat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceFormat.ForeColor = System.Drawing.Color.Black
        Me.TraceFormat.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TraceFormat.ItemHeight = 13
        Me.TraceFormat.Location = New System.Drawing.Point(104, 18)
        Me.TraceFormat.Name = "TraceFormat"
        Me.TraceFormat.Size = New System.Drawing.Size(168, 21)
        Me.TraceFormat.TabIndex = 15
        Me.TraceFormat.valrevexDisableText = False
        Me.TraceFormat.valrevexDpAdditionalValue = Nothing
        Me.TraceFormat.valrevexDpMax = 0
        Me.TraceFormat.valrevexDpMin = 0
        Me.TraceFormat.valrevexDpName = "TraceFormat"
        Me.TraceFormat.valrevexGrpIndex = 1
        '
        'TraceRcv
        '
        Me.TraceRcv.BackColor = System.Drawing.SystemColors.Window
        Me.TraceRcv.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceRcv.ForeColor = System.Drawing.Color.Black
        Me.TraceRcv.Location = New System.Drawing.Point(104, 83)
        Me.TraceRcv.MaxLength = 15
        Me.TraceRcv.Name = "TraceRcv"
        Me.TraceRcv.Size = New System.Drawing.Size(168, 20)
        Me.TraceRcv.TabIndex = 21
        Me.TraceRcv.valrevexDisableText = False
        Me.TraceRcv.valrevexDpName = "TraceRcv"
        Me.TraceRcv.valrevexGrpIndex = 1
        '
        'TraceXmt
        '
        Me.TraceXmt.BackColor = System.Drawing.SystemColors.Control
        Me.TraceXmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TraceXmt.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraceXmt.ForeColor = System.Drawing.Color.Black
        Me.TraceXmt.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TraceXmt.Location = New System.Drawing.Point(104, 40)
        Me.TraceXmt.Name = "TraceXmt"
        Me.TraceXmt.Size = New System.Drawing.Size(168, 21)
        Me.TraceXmt.TabIndex = 17
        Me.TraceXmt.Text = "-"
        Me.TraceXmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TraceXmt.valrevexDisableBackColor = False
        Me.TraceXmt.valrevexDisableText = False
        Me.TraceXmt.valrevexDpName = "TraceXmt"
        Me.TraceXmt.valrevexGrpIndex = 1
        '
        'lblTraceXmt
        '
        Me.lblTraceXmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceXmt.Location = New System.Drawing.Point(7, 38)
        Me.lblTraceXmt.Name = "lblTraceXmt"
        Me.lblTraceXmt.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceXmt.TabIndex = 16
        Me.lblTraceXmt.Text = "Transmit"
        Me.lblTraceXmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceXmt.valrevexDpName = "TraceXmt"
        Me.lblTraceXmt.valrevexGrpIndex = 1
        '
        'lblTraceFormat
        '
        Me.lblTraceFormat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceFormat.Location = New System.Drawing.Point(7, 16)
        Me.lblTraceFormat.Name = "lblTraceFormat"
        Me.lblTraceFormat.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceFormat.TabIndex = 14
        Me.lblTraceFormat.Text = "Format"
        Me.lblTraceFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceFormat.valrevexDpName = "TraceFormat"
        Me.lblTraceFormat.valrevexGrpIndex = 1
        '
        'lblTraceWanted
        '
        Me.lblTraceWanted.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceWanted.Location = New System.Drawing.Point(7, 60)
        Me.lblTraceWanted.Name = "lblTraceWanted"
        Me.lblTraceWanted.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceWanted.TabIndex = 18
        Me.lblTraceWanted.Text = "Expected"
        Me.lblTraceWanted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceWanted.valrevexDpName = "TraceWanted"
        Me.lblTraceWanted.valrevexGrpIndex = 1
        '
        'lblTraceRcv
        '
        Me.lblTraceRcv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraceRcv.Location = New System.Drawing.Point(7, 83)
        Me.lblTraceRcv.Name = "lblTraceRcv"
        Me.lblTraceRcv.Size = New System.Drawing.Size(105, 23)
        Me.lblTraceRcv.TabIndex = 20
        Me.lblTraceRcv.Text = "Received"
        Me.lblTraceRcv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTraceRcv.valrevexDpName = "TraceRcv"
        Me.lblTraceRcv.valrevexGrpIndex = 1
        '
        'grbSonet
        '
        Me.grbSonet.Controls.Add(Me.ValrevexLabel39)
        Me.grbSonet.Controls.Add(Me.lblMainBoardTemp)
        Me.grbSonet.Controls.Add(Me.UnitStatus)
        Me.grbSonet.Controls.Add(Me.UnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitStatus)
        Me.grbSonet.Controls.Add(Me.SignalStatus)
        Me.grbSonet.Controls.Add(Me.lblSignalStatus)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(306, 391)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(320, 119)
        Me.grbSonet.TabIndex = 60
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = " Monitor"
        '
        'ValrevexLabel39
        '
        Me.ValrevexLabel39.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel39.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel39.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel39.Location = New System.Drawing.Point(152, 91)
        Me.ValrevexLabel39.Name = "ValrevexLabel39"
        Me.ValrevexLabel39.Size = New System.Drawing.Size(160, 21)
        Me.ValrevexLabel39.TabIndex = 70
        Me.ValrevexLabel39.Text = "-"
        Me.ValrevexLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel39.valrevexDisableBackColor = False
        Me.ValrevexLabel39.valrevexDisableText = False
        Me.ValrevexLabel39.valrevexDpName = "MainBoardTemp"
        Me.ValrevexLabel39.valrevexGrpIndex = 1
        '
        'lblMainBoardTemp
        '
        Me.lblMainBoardTemp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainBoardTemp.Location = New System.Drawing.Point(8, 91)
        Me.lblMainBoardTemp.Name = "lblMainBoardTemp"
        Me.lblMainBoardTemp.Size = New System.Drawing.Size(200, 21)
        Me.lblMainBoardTemp.TabIndex = 69
        Me.lblMainBoardTemp.Text = "Main Board Temperature"
        Me.lblMainBoardTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMainBoardTemp.valrevexDpName = "MainBoardTemp"
        Me.lblMainBoardTemp.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(152, 44)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(160, 21)
        Me.UnitStatus.TabIndex = 64
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(152, 67)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(160, 21)
        Me.UnitTemperature.TabIndex = 68
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "TopBoardTemp"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 67)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(168, 21)
        Me.lblUnitTemperature.TabIndex = 67
        Me.lblUnitTemperature.Text = "Top Board Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "TopBoardTemp"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 44)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(160, 21)
        Me.lblUnitStatus.TabIndex = 63
        Me.lblUnitStatus.Text = "Unit Status "
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'SignalStatus
        '
        Me.SignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SignalStatus.Location = New System.Drawing.Point(152, 21)
        Me.SignalStatus.Name = "SignalStatus"
        Me.SignalStatus.Size = New System.Drawing.Size(160, 21)
        Me.SignalStatus.TabIndex = 62
        Me.SignalStatus.Text = "-"
        Me.SignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStatus.valrevexDisableBackColor = False
        Me.SignalStatus.valrevexDisableText = False
        Me.SignalStatus.valrevexDpName = "SignalStatus"
        Me.SignalStatus.valrevexGrpIndex = 1
        '
        'lblSignalStatus
        '
        Me.lblSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalStatus.Location = New System.Drawing.Point(8, 20)
        Me.lblSignalStatus.Name = "lblSignalStatus"
        Me.lblSignalStatus.Size = New System.Drawing.Size(160, 21)
        Me.lblSignalStatus.TabIndex = 61
        Me.lblSignalStatus.Text = "Signal Status"
        Me.lblSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalStatus.valrevexDpName = "SignalStatus"
        Me.lblSignalStatus.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ByPassAlarm)
        Me.GroupBox1.Controls.Add(Me.lblByPassAlarm)
        Me.GroupBox1.Controls.Add(Me.BackplaneMode)
        Me.GroupBox1.Controls.Add(Me.lblBackplaneMode)
        Me.GroupBox1.Controls.Add(Me.RestoreTime)
        Me.GroupBox1.Controls.Add(Me.lblRestoreTime)
        Me.GroupBox1.Controls.Add(Me.OperationMode)
        Me.GroupBox1.Controls.Add(Me.lblOperationMode)
        Me.GroupBox1.Controls.Add(Me.ActiveConfigR)
        Me.GroupBox1.Controls.Add(Me.ActiveConfig)
        Me.GroupBox1.Controls.Add(Me.lblActiveConfig)
        Me.GroupBox1.Controls.Add(Me.AllowConfigTwo)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 274)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 164)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Setup - Miscellaneous"
        '
        'ByPassAlarm
        '
        Me.ByPassAlarm.BackColor = System.Drawing.SystemColors.Window
        Me.ByPassAlarm.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ByPassAlarm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ByPassAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ByPassAlarm.ForeColor = System.Drawing.Color.Black
        Me.ByPassAlarm.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ByPassAlarm.ItemHeight = 13
        Me.ByPassAlarm.Location = New System.Drawing.Point(136, 84)
        Me.ByPassAlarm.Name = "ByPassAlarm"
        Me.ByPassAlarm.Size = New System.Drawing.Size(136, 21)
        Me.ByPassAlarm.TabIndex = 64
        Me.ByPassAlarm.valrevexDisableText = False
        Me.ByPassAlarm.valrevexDpAdditionalValue = Nothing
        Me.ByPassAlarm.valrevexDpMax = 0
        Me.ByPassAlarm.valrevexDpMin = 0
        Me.ByPassAlarm.valrevexDpName = "ByPassAlarm"
        Me.ByPassAlarm.valrevexGrpIndex = 1
        '
        'lblByPassAlarm
        '
        Me.lblByPassAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblByPassAlarm.Location = New System.Drawing.Point(8, 84)
        Me.lblByPassAlarm.Name = "lblByPassAlarm"
        Me.lblByPassAlarm.Size = New System.Drawing.Size(136, 21)
        Me.lblByPassAlarm.TabIndex = 63
        Me.lblByPassAlarm.Text = "Bypass Alarm Enable"
        Me.lblByPassAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblByPassAlarm.valrevexDpName = "ByPassAlarm"
        Me.lblByPassAlarm.valrevexGrpIndex = 1
        '
        'BackplaneMode
        '
        Me.BackplaneMode.BackColor = System.Drawing.SystemColors.Window
        Me.BackplaneMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.BackplaneMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BackplaneMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackplaneMode.ForeColor = System.Drawing.Color.Black
        Me.BackplaneMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.BackplaneMode.ItemHeight = 13
        Me.BackplaneMode.Location = New System.Drawing.Point(136, 62)
        Me.BackplaneMode.MaxDropDownItems = 13
        Me.BackplaneMode.Name = "BackplaneMode"
        Me.BackplaneMode.Size = New System.Drawing.Size(136, 21)
        Me.BackplaneMode.TabIndex = 62
        Me.BackplaneMode.valrevexDisableText = False
        Me.BackplaneMode.valrevexDpAdditionalValue = Nothing
        Me.BackplaneMode.valrevexDpMax = 0
        Me.BackplaneMode.valrevexDpMin = 0
        Me.BackplaneMode.valrevexDpName = "BackplaneMode"
        Me.BackplaneMode.valrevexGrpIndex = 1
        '
        'lblBackplaneMode
        '
        Me.lblBackplaneMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackplaneMode.Location = New System.Drawing.Point(8, 62)
        Me.lblBackplaneMode.Name = "lblBackplaneMode"
        Me.lblBackplaneMode.Size = New System.Drawing.Size(136, 21)
        Me.lblBackplaneMode.TabIndex = 61
        Me.lblBackplaneMode.Text = "Backplane Mode"
        Me.lblBackplaneMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBackplaneMode.valrevexDpName = "BackplaneMode"
        Me.lblBackplaneMode.valrevexGrpIndex = 1
        '
        'RestoreTime
        '
        Me.RestoreTime.BackColor = System.Drawing.SystemColors.Window
        Me.RestoreTime.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RestoreTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RestoreTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreTime.ForeColor = System.Drawing.Color.Black
        Me.RestoreTime.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.RestoreTime.ItemHeight = 13
        Me.RestoreTime.Location = New System.Drawing.Point(136, 40)
        Me.RestoreTime.Name = "RestoreTime"
        Me.RestoreTime.Size = New System.Drawing.Size(136, 21)
        Me.RestoreTime.TabIndex = 30
        Me.RestoreTime.valrevexDisableText = False
        Me.RestoreTime.valrevexDpAdditionalValue = Nothing
        Me.RestoreTime.valrevexDpMax = 0
        Me.RestoreTime.valrevexDpMin = 0
        Me.RestoreTime.valrevexDpName = "RestoreTime"
        Me.RestoreTime.valrevexGrpIndex = 1
        '
        'lblRestoreTime
        '
        Me.lblRestoreTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRestoreTime.Location = New System.Drawing.Point(8, 40)
        Me.lblRestoreTime.Name = "lblRestoreTime"
        Me.lblRestoreTime.Size = New System.Drawing.Size(136, 21)
        Me.lblRestoreTime.TabIndex = 29
        Me.lblRestoreTime.Text = "Restore Time"
        Me.lblRestoreTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRestoreTime.valrevexDpName = "RestoreTime"
        Me.lblRestoreTime.valrevexGrpIndex = 1
        '
        'OperationMode
        '
        Me.OperationMode.BackColor = System.Drawing.SystemColors.Window
        Me.OperationMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.OperationMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OperationMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationMode.ForeColor = System.Drawing.Color.Black
        Me.OperationMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OperationMode.ItemHeight = 13
        Me.OperationMode.Location = New System.Drawing.Point(136, 18)
        Me.OperationMode.Name = "OperationMode"
        Me.OperationMode.Size = New System.Drawing.Size(136, 21)
        Me.OperationMode.TabIndex = 24
        Me.OperationMode.valrevexDisableText = False
        Me.OperationMode.valrevexDpAdditionalValue = Nothing
        Me.OperationMode.valrevexDpMax = 0
        Me.OperationMode.valrevexDpMin = 0
        Me.OperationMode.valrevexDpName = "OperationMode"
        Me.OperationMode.valrevexGrpIndex = 1
        '
        'lblOperationMode
        '
        Me.lblOperationMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperationMode.Location = New System.Drawing.Point(8, 18)
        Me.lblOperationMode.Name = "lblOperationMode"
        Me.lblOperationMode.Size = New System.Drawing.Size(136, 21)
        Me.lblOperationMode.TabIndex = 23
        Me.lblOperationMode.Text = "Operation Mode"
        Me.lblOperationMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOperationMode.valrevexDpName = "OperationMode"
        Me.lblOperationMode.valrevexGrpIndex = 1
        '
        'ActiveConfigR
        '
        Me.ActiveConfigR.BackColor = System.Drawing.SystemColors.Control
        Me.ActiveConfigR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActiveConfigR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveConfigR.ForeColor = System.Drawing.Color.Black
        Me.ActiveConfigR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ActiveConfigR.Location = New System.Drawing.Point(136, 131)
        Me.ActiveConfigR.Name = "ActiveConfigR"
        Me.ActiveConfigR.Size = New System.Drawing.Size(136, 21)
        Me.ActiveConfigR.TabIndex = 60
        Me.ActiveConfigR.Text = "-"
        Me.ActiveConfigR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActiveConfigR.valrevexDisableBackColor = False
        Me.ActiveConfigR.valrevexDisableText = False
        Me.ActiveConfigR.valrevexDpName = "ActiveConfig"
        Me.ActiveConfigR.valrevexGrpIndex = 1
        '
        'ActiveConfig
        '
        Me.ActiveConfig.BackColor = System.Drawing.SystemColors.Window
        Me.ActiveConfig.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActiveConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ActiveConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveConfig.ForeColor = System.Drawing.Color.Black
        Me.ActiveConfig.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ActiveConfig.ItemHeight = 13
        Me.ActiveConfig.Location = New System.Drawing.Point(136, 131)
        Me.ActiveConfig.Name = "ActiveConfig"
        Me.ActiveConfig.Size = New System.Drawing.Size(136, 21)
        Me.ActiveConfig.TabIndex = 33
        Me.ActiveConfig.valrevexDisableText = False
        Me.ActiveConfig.valrevexDpAdditionalValue = Nothing
        Me.ActiveConfig.valrevexDpMax = 0
        Me.ActiveConfig.valrevexDpMin = 0
        Me.ActiveConfig.valrevexDpName = "ActiveConfig"
        Me.ActiveConfig.valrevexGrpIndex = 1
        '
        'lblActiveConfig
        '
        Me.lblActiveConfig.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActiveConfig.Location = New System.Drawing.Point(7, 131)
        Me.lblActiveConfig.Name = "lblActiveConfig"
        Me.lblActiveConfig.Size = New System.Drawing.Size(137, 21)
        Me.lblActiveConfig.TabIndex = 32
        Me.lblActiveConfig.Text = "Active Config"
        Me.lblActiveConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblActiveConfig.valrevexDpName = "ActiveConfig"
        Me.lblActiveConfig.valrevexGrpIndex = 1
        '
        'AllowConfigTwo
        '
        Me.AllowConfigTwo.BackColor = System.Drawing.SystemColors.Window
        Me.AllowConfigTwo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllowConfigTwo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowConfigTwo.Location = New System.Drawing.Point(8, 107)
        Me.AllowConfigTwo.Name = "AllowConfigTwo"
        Me.AllowConfigTwo.Size = New System.Drawing.Size(264, 21)
        Me.AllowConfigTwo.TabIndex = 34
        Me.AllowConfigTwo.Text = "Use Two Config Images"
        Me.AllowConfigTwo.UseVisualStyleBackColor = False
        Me.AllowConfigTwo.valrevexDisableBackColor = False
        Me.AllowConfigTwo.valrevexDisableText = False
        Me.AllowConfigTwo.valrevexDpName = "AllowConfigTwo"
        Me.AllowConfigTwo.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ForceAis)
        Me.GroupBox2.Controls.Add(Me.LoopbackMode)
        Me.GroupBox2.Controls.Add(Me.lblForceAis)
        Me.GroupBox2.Controls.Add(Me.LoopbackModePoh)
        Me.GroupBox2.Controls.Add(Me.lblLoopbackMode)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 442)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 68)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Test"
        '
        'ForceAis
        '
        Me.ForceAis.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForceAis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis.ForeColor = System.Drawing.Color.Black
        Me.ForceAis.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceAis.ItemHeight = 13
        Me.ForceAis.Location = New System.Drawing.Point(136, 40)
        Me.ForceAis.Name = "ForceAis"
        Me.ForceAis.Size = New System.Drawing.Size(136, 21)
        Me.ForceAis.TabIndex = 33
        Me.ForceAis.valrevexDisableText = False
        Me.ForceAis.valrevexDpAdditionalValue = Nothing
        Me.ForceAis.valrevexDpMax = 0
        Me.ForceAis.valrevexDpMin = 0
        Me.ForceAis.valrevexDpName = "ForceAis"
        Me.ForceAis.valrevexGrpIndex = 1
        '
        'LoopbackMode
        '
        Me.LoopbackMode.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackMode.ForeColor = System.Drawing.Color.Black
        Me.LoopbackMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LoopbackMode.ItemHeight = 13
        Me.LoopbackMode.Location = New System.Drawing.Point(136, 17)
        Me.LoopbackMode.Name = "LoopbackMode"
        Me.LoopbackMode.Size = New System.Drawing.Size(136, 21)
        Me.LoopbackMode.TabIndex = 31
        Me.LoopbackMode.valrevexDisableText = False
        Me.LoopbackMode.valrevexDpAdditionalValue = Nothing
        Me.LoopbackMode.valrevexDpMax = 0
        Me.LoopbackMode.valrevexDpMin = 0
        Me.LoopbackMode.valrevexDpName = "Loopback"
        Me.LoopbackMode.valrevexGrpIndex = 1
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(8, 40)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(136, 21)
        Me.lblForceAis.TabIndex = 32
        Me.lblForceAis.Text = "Force AIS"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceAis.valrevexDpName = "ForceAis"
        Me.lblForceAis.valrevexGrpIndex = 1
        '
        'LoopbackModePoh
        '
        Me.LoopbackModePoh.BackColor = System.Drawing.SystemColors.Control
        Me.LoopbackModePoh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LoopbackModePoh.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackModePoh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackModePoh.ForeColor = System.Drawing.Color.Black
        Me.LoopbackModePoh.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LoopbackModePoh.Location = New System.Drawing.Point(136, 17)
        Me.LoopbackModePoh.Name = "LoopbackModePoh"
        Me.LoopbackModePoh.Size = New System.Drawing.Size(136, 21)
        Me.LoopbackModePoh.TabIndex = 35
        Me.LoopbackModePoh.Text = "-"
        Me.LoopbackModePoh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoopbackModePoh.valrevexDisableBackColor = False
        Me.LoopbackModePoh.valrevexDisableText = False
        Me.LoopbackModePoh.valrevexDpName = "Loopback"
        Me.LoopbackModePoh.valrevexGrpIndex = 1
        Me.LoopbackModePoh.Visible = False
        '
        'lblLoopbackMode
        '
        Me.lblLoopbackMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopbackMode.Location = New System.Drawing.Point(8, 17)
        Me.lblLoopbackMode.Name = "lblLoopbackMode"
        Me.lblLoopbackMode.Size = New System.Drawing.Size(136, 21)
        Me.lblLoopbackMode.TabIndex = 30
        Me.lblLoopbackMode.Text = "Loopback"
        Me.lblLoopbackMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopbackMode.valrevexDpName = "Loopback"
        Me.lblLoopbackMode.valrevexGrpIndex = 1
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.SfpDistance)
        Me.grbOptics.Controls.Add(Me.Wavelength)
        Me.grbOptics.Controls.Add(Me.FiberMode)
        Me.grbOptics.Controls.Add(Me.XmtLevel)
        Me.grbOptics.Controls.Add(Me.lblXmtLvl)
        Me.grbOptics.Controls.Add(Me.OpticLevelFailAt)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlarmAt)
        Me.grbOptics.Controls.Add(Me.FiberRate)
        Me.grbOptics.Controls.Add(Me.lblFotId)
        Me.grbOptics.Controls.Add(Me.LaserCurrent)
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(14, 3)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(280, 154)
        Me.grbOptics.TabIndex = 440
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = " Fibre-Optic Transceiver"
        '
        'SfpDistance
        '
        Me.SfpDistance.BackColor = System.Drawing.SystemColors.Control
        Me.SfpDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpDistance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpDistance.ForeColor = System.Drawing.Color.Black
        Me.SfpDistance.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SfpDistance.Location = New System.Drawing.Point(239, 127)
        Me.SfpDistance.Name = "SfpDistance"
        Me.SfpDistance.Size = New System.Drawing.Size(33, 21)
        Me.SfpDistance.TabIndex = 17
        Me.SfpDistance.Text = "-"
        Me.SfpDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpDistance.valrevexDisableBackColor = False
        Me.SfpDistance.valrevexDisableText = False
        Me.SfpDistance.valrevexDpName = "LinkMode"
        Me.SfpDistance.valrevexGrpIndex = 1
        '
        'Wavelength
        '
        Me.Wavelength.BackColor = System.Drawing.SystemColors.Control
        Me.Wavelength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Wavelength.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wavelength.ForeColor = System.Drawing.Color.Black
        Me.Wavelength.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Wavelength.Location = New System.Drawing.Point(167, 127)
        Me.Wavelength.Name = "Wavelength"
        Me.Wavelength.Size = New System.Drawing.Size(70, 21)
        Me.Wavelength.TabIndex = 16
        Me.Wavelength.Text = "-"
        Me.Wavelength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Wavelength.valrevexDisableBackColor = False
        Me.Wavelength.valrevexDisableText = False
        Me.Wavelength.valrevexDpName = "FiberLambda"
        Me.Wavelength.valrevexGrpIndex = 1
        '
        'FiberMode
        '
        Me.FiberMode.BackColor = System.Drawing.SystemColors.Control
        Me.FiberMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberMode.ForeColor = System.Drawing.Color.Black
        Me.FiberMode.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FiberMode.Location = New System.Drawing.Point(109, 127)
        Me.FiberMode.Name = "FiberMode"
        Me.FiberMode.Size = New System.Drawing.Size(56, 21)
        Me.FiberMode.TabIndex = 15
        Me.FiberMode.Text = "-"
        Me.FiberMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberMode.valrevexDisableBackColor = False
        Me.FiberMode.valrevexDisableText = False
        Me.FiberMode.valrevexDpName = "FiberMode"
        Me.FiberMode.valrevexGrpIndex = 1
        '
        'XmtLevel
        '
        Me.XmtLevel.BackColor = System.Drawing.SystemColors.Control
        Me.XmtLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtLevel.Location = New System.Drawing.Point(140, 104)
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(132, 21)
        Me.XmtLevel.TabIndex = 12
        Me.XmtLevel.Text = "-"
        Me.XmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtLevel.valrevexDisableBackColor = True
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpName = "XmtPower"
        Me.XmtLevel.valrevexGrpIndex = 1
        '
        'lblXmtLvl
        '
        Me.lblXmtLvl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLvl.Location = New System.Drawing.Point(7, 104)
        Me.lblXmtLvl.Name = "lblXmtLvl"
        Me.lblXmtLvl.Size = New System.Drawing.Size(135, 21)
        Me.lblXmtLvl.TabIndex = 11
        Me.lblXmtLvl.Text = "Optic Xmt Level"
        Me.lblXmtLvl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLvl.valrevexDpName = "XmtPower"
        Me.lblXmtLvl.valrevexGrpIndex = 1
        '
        'OpticLevelFailAt
        '
        Me.OpticLevelFailAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelFailAt.Location = New System.Drawing.Point(140, 60)
        Me.OpticLevelFailAt.Name = "OpticLevelFailAt"
        Me.OpticLevelFailAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelFailAt.TabIndex = 8
        Me.OpticLevelFailAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelFailAt.valrevexDpName = "OpticLevelFailAt"
        Me.OpticLevelFailAt.valrevexGrpIndex = 1
        '
        'OpticLevelAlarmAt
        '
        Me.OpticLevelAlarmAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelAlarmAt.Location = New System.Drawing.Point(140, 38)
        Me.OpticLevelAlarmAt.Name = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelAlarmAt.TabIndex = 6
        Me.OpticLevelAlarmAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelAlarmAt.valrevexDpName = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.valrevexGrpIndex = 1
        '
        'FiberRate
        '
        Me.FiberRate.BackColor = System.Drawing.SystemColors.Control
        Me.FiberRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberRate.ForeColor = System.Drawing.Color.Black
        Me.FiberRate.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FiberRate.Location = New System.Drawing.Point(47, 127)
        Me.FiberRate.Name = "FiberRate"
        Me.FiberRate.Size = New System.Drawing.Size(60, 21)
        Me.FiberRate.TabIndex = 14
        Me.FiberRate.Text = "-"
        Me.FiberRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberRate.valrevexDisableBackColor = False
        Me.FiberRate.valrevexDisableText = False
        Me.FiberRate.valrevexDpName = "FiberRate"
        Me.FiberRate.valrevexGrpIndex = 1
        '
        'lblFotId
        '
        Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotId.Location = New System.Drawing.Point(7, 127)
        Me.lblFotId.Name = "lblFotId"
        Me.lblFotId.Size = New System.Drawing.Size(53, 21)
        Me.lblFotId.TabIndex = 13
        Me.lblFotId.Text = "Type"
        Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotId.valrevexDpName = "FiberMode"
        Me.lblFotId.valrevexGrpIndex = 1
        '
        'LaserCurrent
        '
        Me.LaserCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.LaserCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LaserCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaserCurrent.ForeColor = System.Drawing.Color.Black
        Me.LaserCurrent.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
    End Sub

End Class
