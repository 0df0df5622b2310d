Imports ValrevexControls
Partial Public Class pTie
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        '' Output1
        ''
        Output1.TabIndex = 19
        Output1.Text = "-"
        Output1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Output1.valrevexDisableBackColor = False
        Output1.valrevexDisableText = False
        Output1.valrevexDpName = "JvtOnline"
        Output1.valrevexGrpIndex = 1
        '
        '' RcvByte1
        ''
        Me.RcvByte1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte1.ForeColor = System.Drawing.Color.Black
        Me.RcvByte1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvByte1.Location = New System.Drawing.Point(438, 45)
        Me.RcvByte1.Name = "RcvByte1"
        Me.RcvByte1.Size = New System.Drawing.Size(32, 21)
        Me.RcvByte1.TabIndex = 24
        Me.RcvByte1.Text = "-"
        Me.RcvByte1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte1.valrevexDisableBackColor = False
        Me.RcvByte1.valrevexDisableText = False
        Me.RcvByte1.valrevexDpName = "JvtRcvByte1"
        Me.RcvByte1.valrevexGrpIndex = 1
        '
        '' lblStatus
        ''
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(116, 26)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(60, 15)
        Me.lblStatus.TabIndex = 7
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.valrevexDpName = "JvtStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        '' lblOutput
        ''
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(177, 26)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(49, 15)
        Me.lblOutput.TabIndex = 8
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblOutput.valrevexDpName = "JvtOnline"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        '' lblXmtByte
        ''
        Me.lblXmtByte.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtByte.Location = New System.Drawing.Point(392, 26)
        Me.lblXmtByte.Name = "lblXmtByte"
        Me.lblXmtByte.Size = New System.Drawing.Size(45, 15)
        Me.lblXmtByte.TabIndex = 12
        Me.lblXmtByte.Text = "Xmt"
        Me.lblXmtByte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXmtByte.valrevexDpName = "JvtXmtByte"
        Me.lblXmtByte.valrevexGrpIndex = 1
        '
        'XmtByte1
        '
        Me.XmtByte1.BackColor = System.Drawing.SystemColors.Window
        Me.XmtByte1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtByte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte1.ForeColor = System.Drawing.Color.Black
        Me.XmtByte1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtByte1.ItemHeight = 13
        Me.XmtByte1.Location = New System.Drawing.Point(392, 45)
        Me.XmtByte1.MaxDropDownItems = 20
        Me.XmtByte1.Name = "XmtByte1"
        Me.XmtByte1.Size = New System.Drawing.Size(45, 21)
        Me.XmtByte1.TabIndex = 23
        Me.XmtByte1.ValuesToDiscard = Nothing
        Me.XmtByte1.ValuesToKeep = Nothing
        Me.XmtByte1.valrevexDisableText = False
        Me.XmtByte1.valrevexDpAdditionalValue = Nothing
        Me.XmtByte1.valrevexDpMax = 0
        Me.XmtByte1.valrevexDpMin = 0
        Me.XmtByte1.valrevexDpName = "JvtXmtByte"
        Me.XmtByte1.valrevexGrpIndex = 1
        '
        '' XmtByte2
        ''
        Me.XmtByte2.BackColor = System.Drawing.SystemColors.Window
        Me.XmtByte2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtByte2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte2.ForeColor = System.Drawing.Color.Black
        Me.XmtByte2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtByte2.ItemHeight = 13
        Me.XmtByte2.Location = New System.Drawing.Point(392, 66)
        Me.XmtByte2.MaxDropDownItems = 20
        Me.XmtByte2.Name = "XmtByte2"
        Me.XmtByte2.Size = New System.Drawing.Size(45, 21)
        Me.XmtByte2.TabIndex = 33
        Me.XmtByte2.ValuesToDiscard = Nothing
        Me.XmtByte2.ValuesToKeep = Nothing
        Me.XmtByte2.valrevexDisableText = False
        Me.XmtByte2.valrevexDpAdditionalValue = Nothing
        Me.XmtByte2.valrevexDpArrayIndex = 1
        Me.XmtByte2.valrevexDpMax = 0
        Me.XmtByte2.valrevexDpMin = 0
        Me.XmtByte2.valrevexDpName = "JvtXmtByte"
        Me.XmtByte2.valrevexGrpIndex = 1
        '
        '' XmtByte3
        ''
        Me.XmtByte3.BackColor = System.Drawing.SystemColors.Window
        Me.XmtByte3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtByte3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtByte3.ForeColor = System.Drawing.Color.Black
        Me.XmtByte3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XmtByte3.ItemHeight = 13
        Me.XmtByte3.Location = New System.Drawing.Point(392, 87)
        Me.XmtByte3.MaxDropDownItems = 20
        Me.XmtByte3.Name = "XmtByte3"
        Me.XmtByte3.Size = New System.Drawing.Size(45, 21)
        Me.XmtByte3.TabIndex = 43
        Me.XmtByte3.ValuesToDiscard = Nothing
        Me.XmtByte3.ValuesToKeep = Nothing
        Me.XmtByte3.valrevexDisableText = False
        Me.XmtByte3.valrevexDpAdditionalValue = Nothing
        Me.XmtByte3.valrevexDpArrayIndex = 2
        Me.XmtByte3.valrevexDpMax = 0
        Me.XmtByte3.valrevexDpMin = 0
        Me.XmtByte3.valrevexDpName = "JvtXmtByte"
        Me.XmtByte3.valrevexGrpIndex = 1
        '
        '' grbDS1
        ''
        Me.grbDS1.Controls.Add(Me.lblUnitStatus)
        Me.grbDS1.Controls.Add(Me.lblTemperature)
        Me.grbDS1.Controls.Add(Me.ValrevexLabel1)
        Me.grbDS1.Controls.Add(Me.Temperature)
        Me.grbDS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDS1.Location = New System.Drawing.Point(263, 224)
        Me.grbDS1.Name = "grbDS1"
        Me.grbDS1.Size = New System.Drawing.Size(226, 64)
        Me.grbDS1.TabIndex = 99
        Me.grbDS1.TabStop = False
        Me.grbDS1.Text = "Unit"
        '
        '' lblUnitStatus
        ''
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(80, 21)
        Me.lblUnitStatus.TabIndex = 100
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        '' lblTemperature
        ''
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 37)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(80, 21)
        Me.lblTemperature.TabIndex = 102
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        '' ValrevexLabel1
        ''
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(88, 16)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(130, 21)
        Me.ValrevexLabel1.TabIndex = 101
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        '' Temperature
        ''
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(88, 37)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(130, 21)
        Me.Temperature.TabIndex = 103
        Me.Temperature.Text = "-"
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        '' TabTieStatus
        ''
        Me.TabTieStatus.Controls.Add(Me.grbTieLocal)
        Me.TabTieStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTieStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabTieStatus.Name = "TabTieStatus"
        Me.TabTieStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabTieStatus.TabIndex = 2
        Me.TabTieStatus.Text = "Tie Info"
        Me.TabTieStatus.ToolTipText = "TIE connection Information"
        Me.TabTieStatus.Visible = False
        '
        '' grbTieLocal
        ''
        Me.grbTieLocal.Controls.Add(Me.FarPort5)
        Me.grbTieLocal.Controls.Add(Me.FarPort7)
        Me.grbTieLocal.Controls.Add(Me.FarPort6)
        Me.grbTieLocal.Controls.Add(Me.FarPort4)
        Me.grbTieLocal.Controls.Add(Me.FarPort2)
        Me.grbTieLocal.Controls.Add(Me.FarPort1)
        Me.grbTieLocal.Controls.Add(Me.lblFarPort)
        Me.grbTieLocal.Controls.Add(Me.FarTu5)
        Me.grbTieLocal.Controls.Add(Me.FarTu7)
        Me.grbTieLocal.Controls.Add(Me.FarTu6)
        Me.grbTieLocal.Controls.Add(Me.FarTu4)
        Me.grbTieLocal.Controls.Add(Me.FarTu3)
        Me.grbTieLocal.Controls.Add(Me.FarTu2)
        Me.grbTieLocal.Controls.Add(Me.FarTu1)
        Me.grbTieLocal.Controls.Add(Me.lblFarTu)
        Me.grbTieLocal.Controls.Add(Me.FarTif7)
        Me.grbTieLocal.Controls.Add(Me.FarTif6)
        Me.grbTieLocal.Controls.Add(Me.FarTif5)
        Me.grbTieLocal.Controls.Add(Me.FarTif4)
        Me.grbTieLocal.Controls.Add(Me.FarTif2)
        Me.grbTieLocal.Controls.Add(Me.FarTif1)
        Me.grbTieLocal.Controls.Add(Me.lblFarTif)
        Me.grbTieLocal.Controls.Add(Me.FarSpe7)
        Me.grbTieLocal.Controls.Add(Me.FarSpe6)
        Me.grbTieLocal.Controls.Add(Me.FarSpe5)
        Me.grbTieLocal.Controls.Add(Me.FarSpe4)
        Me.grbTieLocal.Controls.Add(Me.FarSpe3)
        Me.grbTieLocal.Controls.Add(Me.FarSpe2)
        Me.grbTieLocal.Controls.Add(Me.FarSpe1)
        Me.grbTieLocal.Controls.Add(Me.lblFarSpe)
        Me.grbTieLocal.Controls.Add(Me.FarNode7)
        Me.grbTieLocal.Controls.Add(Me.FarNode6)
        Me.grbTieLocal.Controls.Add(Me.FarNode5)
        Me.grbTieLocal.Controls.Add(Me.FarNode4)
        Me.grbTieLocal.Controls.Add(Me.FarNode3)
        Me.grbTieLocal.Controls.Add(Me.FarNode2)
        Me.grbTieLocal.Controls.Add(Me.FarNode1)
        Me.grbTieLocal.Controls.Add(Me.lblFarNode)
        Me.grbTieLocal.Controls.Add(Me.FarRing7)
        Me.grbTieLocal.Controls.Add(Me.FarRing6)
        Me.grbTieLocal.Controls.Add(Me.FarRing5)
        Me.grbTieLocal.Controls.Add(Me.FarRing4)
        Me.grbTieLocal.Controls.Add(Me.FarRing3)
        Me.grbTieLocal.Controls.Add(Me.FarRing2)
        Me.grbTieLocal.Controls.Add(Me.FarRing1)
        Me.grbTieLocal.Controls.Add(Me.lblFarRing)
        Me.grbTieLocal.Controls.Add(Me.LocPort7)
        Me.grbTieLocal.Controls.Add(Me.LocPort6)
        Me.grbTieLocal.Controls.Add(Me.LocPort5)
        Me.grbTieLocal.Controls.Add(Me.LocPort4)
        Me.grbTieLocal.Controls.Add(Me.LocPort2)
        Me.grbTieLocal.Controls.Add(Me.LocPort3)
        Me.grbTieLocal.Controls.Add(Me.LocPort1)
        Me.grbTieLocal.Controls.Add(Me.lblLport)
        Me.grbTieLocal.Controls.Add(Me.TieCable7)
        Me.grbTieLocal.Controls.Add(Me.TieCable6)
        Me.grbTieLocal.Controls.Add(Me.TieCable5)
        Me.grbTieLocal.Controls.Add(Me.TieCable4)
        Me.grbTieLocal.Controls.Add(Me.TieCable3)
        Me.grbTieLocal.Controls.Add(Me.TieCable2)
        Me.grbTieLocal.Controls.Add(Me.TieCable1)
        Me.grbTieLocal.Controls.Add(Me.lblTieCable)
        Me.grbTieLocal.Controls.Add(Me.FarTif3)
        Me.grbTieLocal.Controls.Add(Me.FarPort3)
        Me.grbTieLocal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTieLocal.Location = New System.Drawing.Point(8, 8)
        Me.grbTieLocal.Name = "grbTieLocal"
        Me.grbTieLocal.Size = New System.Drawing.Size(480, 189)
        Me.grbTieLocal.TabIndex = 104
        Me.grbTieLocal.TabStop = False
        Me.grbTieLocal.Text = "Tie Info"
        '
        '' FarPort5
        ''
        Me.FarPort5.BackColor = System.Drawing.SystemColors.Control
        Me.FarPort5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPort5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPort5.ForeColor = System.Drawing.Color.Black
        Me.FarPort5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarPort5.Location = New System.Drawing.Point(306, 161)
        Me.FarPort5.Name = "FarPort5"
        Me.FarPort5.Size = New System.Drawing.Size(54, 21)
        Me.FarPort5.TabIndex = 166
        Me.FarPort5.Text = "-"
        Me.FarPort5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPort5.valrevexDisableBackColor = False
        Me.FarPort5.valrevexDisableText = True
        Me.FarPort5.valrevexDpArrayIndex = 4
        Me.FarPort5.valrevexDpName = "FarPort"
        Me.FarPort5.valrevexGrpIndex = 2
        '
        '' FarPort7
        ''
        Me.FarPort7.BackColor = System.Drawing.SystemColors.Control
        Me.FarPort7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPort7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPort7.ForeColor = System.Drawing.Color.Black
        Me.FarPort7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarPort7.Location = New System.Drawing.Point(418, 161)
        Me.FarPort7.Name = "FarPort7"
        Me.FarPort7.Size = New System.Drawing.Size(54, 21)
        Me.FarPort7.TabIndex = 168
        Me.FarPort7.Text = "-"
        Me.FarPort7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPort7.valrevexDisableBackColor = False
        Me.FarPort7.valrevexDisableText = True
        Me.FarPort7.valrevexDpArrayIndex = 6
        Me.FarPort7.valrevexDpName = "FarPort"
        Me.FarPort7.valrevexGrpIndex = 2
        '
        '' FarPort6
        ''
        Me.FarPort6.BackColor = System.Drawing.SystemColors.Control
        Me.FarPort6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPort6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPort6.ForeColor = System.Drawing.Color.Black
        Me.FarPort6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarPort6.Location = New System.Drawing.Point(362, 161)
        Me.FarPort6.Name = "FarPort6"
        Me.FarPort6.Size = New System.Drawing.Size(54, 21)
        Me.FarPort6.TabIndex = 167
        Me.FarPort6.Text = "-"
        Me.FarPort6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPort6.valrevexDisableBackColor = False
        Me.FarPort6.valrevexDisableText = True
        Me.FarPort6.valrevexDpArrayIndex = 5
        Me.FarPort6.valrevexDpName = "FarPort"
        Me.FarPort6.valrevexGrpIndex = 2
        '
        '' FarPort4
        ''
        Me.FarPort4.BackColor = System.Drawing.SystemColors.Control
        Me.FarPort4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPort4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPort4.ForeColor = System.Drawing.Color.Black
        Me.FarPort4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarPort4.Location = New System.Drawing.Point(250, 161)
        Me.FarPort4.Name = "FarPort4"
        Me.FarPort4.Size = New System.Drawing.Size(54, 21)
        Me.FarPort4.TabIndex = 165
        Me.FarPort4.Text = "-"
        Me.FarPort4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPort4.valrevexDisableBackColor = False
        Me.FarPort4.valrevexDisableText = True
        Me.FarPort4.valrevexDpArrayIndex = 3
        Me.FarPort4.valrevexDpName = "FarPort"
        Me.FarPort4.valrevexGrpIndex = 2
        '
        '' FarPort2
        ''
        Me.FarPort2.BackColor = System.Drawing.SystemColors.Control
        Me.FarPort2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPort2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPort2.ForeColor = System.Drawing.Color.Black
        Me.FarPort2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarPort2.Location = New System.Drawing.Point(138, 161)
        Me.FarPort2.Name = "FarPort2"
        Me.FarPort2.Size = New System.Drawing.Size(54, 21)
        Me.FarPort2.TabIndex = 163
        Me.FarPort2.Text = "-"
        Me.FarPort2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPort2.valrevexDisableBackColor = False
        Me.FarPort2.valrevexDisableText = True
        Me.FarPort2.valrevexDpArrayIndex = 1
        Me.FarPort2.valrevexDpName = "FarPort"
        Me.FarPort2.valrevexGrpIndex = 2
        '
        '' FarPort1
        ''
        Me.FarPort1.BackColor = System.Drawing.SystemColors.Control
        Me.FarPort1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarPort1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarPort1.ForeColor = System.Drawing.Color.Black
        Me.FarPort1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarPort1.Location = New System.Drawing.Point(82, 161)
        Me.FarPort1.Name = "FarPort1"
        Me.FarPort1.Size = New System.Drawing.Size(54, 21)
        Me.FarPort1.TabIndex = 162
        Me.FarPort1.Text = "-"
        Me.FarPort1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarPort1.valrevexDisableBackColor = False
        Me.FarPort1.valrevexDisableText = True
        Me.FarPort1.valrevexDpName = "FarPort"
        Me.FarPort1.valrevexGrpIndex = 2
        '
        '' lblFarPort
        ''
        Me.lblFarPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarPort.Location = New System.Drawing.Point(8, 161)
        Me.lblFarPort.Name = "lblFarPort"
        Me.lblFarPort.Size = New System.Drawing.Size(74, 21)
        Me.lblFarPort.TabIndex = 161
        Me.lblFarPort.Text = "Far Tie Port"
        Me.lblFarPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarPort.valrevexDpName = "FarPort"
        Me.lblFarPort.valrevexGrpIndex = 2
        '
        '' FarTu5
        ''
        Me.FarTu5.BackColor = System.Drawing.SystemColors.Control
        Me.FarTu5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTu5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTu5.ForeColor = System.Drawing.Color.Black
        Me.FarTu5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTu5.Location = New System.Drawing.Point(306, 140)
        Me.FarTu5.Name = "FarTu5"
        Me.FarTu5.Size = New System.Drawing.Size(54, 21)
        Me.FarTu5.TabIndex = 158
        Me.FarTu5.Text = "-"
        Me.FarTu5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTu5.valrevexDisableBackColor = False
        Me.FarTu5.valrevexDisableText = True
        Me.FarTu5.valrevexDpArrayIndex = 4
        Me.FarTu5.valrevexDpName = "FarTU"
        Me.FarTu5.valrevexGrpIndex = 2
        '
        '' FarTu7
        ''
        Me.FarTu7.BackColor = System.Drawing.SystemColors.Control
        Me.FarTu7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTu7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTu7.ForeColor = System.Drawing.Color.Black
        Me.FarTu7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTu7.Location = New System.Drawing.Point(418, 140)
        Me.FarTu7.Name = "FarTu7"
        Me.FarTu7.Size = New System.Drawing.Size(54, 21)
        Me.FarTu7.TabIndex = 160
        Me.FarTu7.Text = "-"
        Me.FarTu7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTu7.valrevexDisableBackColor = False
        Me.FarTu7.valrevexDisableText = True
        Me.FarTu7.valrevexDpArrayIndex = 6
        Me.FarTu7.valrevexDpName = "FarTU"
        Me.FarTu7.valrevexGrpIndex = 2
        '
        '' FarTu6
        ''
        Me.FarTu6.BackColor = System.Drawing.SystemColors.Control
        Me.FarTu6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTu6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTu6.ForeColor = System.Drawing.Color.Black
        Me.FarTu6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTu6.Location = New System.Drawing.Point(362, 140)
        Me.FarTu6.Name = "FarTu6"
        Me.FarTu6.Size = New System.Drawing.Size(54, 21)
        Me.FarTu6.TabIndex = 159
        Me.FarTu6.Text = "-"
        Me.FarTu6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTu6.valrevexDisableBackColor = False
        Me.FarTu6.valrevexDisableText = True
        Me.FarTu6.valrevexDpArrayIndex = 5
        Me.FarTu6.valrevexDpName = "FarTU"
        Me.FarTu6.valrevexGrpIndex = 2
        '
        '' FarTu4
        ''
        Me.FarTu4.BackColor = System.Drawing.SystemColors.Control
        Me.FarTu4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTu4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTu4.ForeColor = System.Drawing.Color.Black
        Me.FarTu4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTu4.Location = New System.Drawing.Point(250, 140)
        Me.FarTu4.Name = "FarTu4"
        Me.FarTu4.Size = New System.Drawing.Size(54, 21)
        Me.FarTu4.TabIndex = 157
        Me.FarTu4.Text = "-"
        Me.FarTu4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTu4.valrevexDisableBackColor = False
        Me.FarTu4.valrevexDisableText = True
        Me.FarTu4.valrevexDpArrayIndex = 3
        Me.FarTu4.valrevexDpName = "FarTU"
        Me.FarTu4.valrevexGrpIndex = 2
        '
        '' FarTu3
        ''
        Me.FarTu3.BackColor = System.Drawing.SystemColors.Control
        Me.FarTu3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTu3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTu3.ForeColor = System.Drawing.Color.Black
        Me.FarTu3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTu3.Location = New System.Drawing.Point(194, 140)
        Me.FarTu3.Name = "FarTu3"
        Me.FarTu3.Size = New System.Drawing.Size(54, 21)
        Me.FarTu3.TabIndex = 156
        Me.FarTu3.Text = "-"
        Me.FarTu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTu3.valrevexDisableBackColor = False
        Me.FarTu3.valrevexDisableText = True
        Me.FarTu3.valrevexDpArrayIndex = 2
        Me.FarTu3.valrevexDpName = "FarTU"
        Me.FarTu3.valrevexGrpIndex = 2
        '
        '' FarTu2
        ''
        Me.FarTu2.BackColor = System.Drawing.SystemColors.Control
        Me.FarTu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTu2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTu2.ForeColor = System.Drawing.Color.Black
        Me.FarTu2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTu2.Location = New System.Drawing.Point(138, 140)
        Me.FarTu2.Name = "FarTu2"
        Me.FarTu2.Size = New System.Drawing.Size(54, 21)
        Me.FarTu2.TabIndex = 155
        Me.FarTu2.Text = "-"
        Me.FarTu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTu2.valrevexDisableBackColor = False
        Me.FarTu2.valrevexDisableText = True
        Me.FarTu2.valrevexDpArrayIndex = 1
        Me.FarTu2.valrevexDpName = "FarTU"
        Me.FarTu2.valrevexGrpIndex = 2
        '
        '' FarTu1
        ''
        Me.FarTu1.BackColor = System.Drawing.SystemColors.Control
        Me.FarTu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTu1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTu1.ForeColor = System.Drawing.Color.Black
        Me.FarTu1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTu1.Location = New System.Drawing.Point(82, 140)
        Me.FarTu1.Name = "FarTu1"
        Me.FarTu1.Size = New System.Drawing.Size(54, 21)
        Me.FarTu1.TabIndex = 154
        Me.FarTu1.Text = "-"
        Me.FarTu1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTu1.valrevexDisableBackColor = False
        Me.FarTu1.valrevexDisableText = True
        Me.FarTu1.valrevexDpName = "FarTU"
        Me.FarTu1.valrevexGrpIndex = 2
        '
        '' lblFarTu
        ''
        Me.lblFarTu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarTu.Location = New System.Drawing.Point(8, 140)
        Me.lblFarTu.Name = "lblFarTu"
        Me.lblFarTu.Size = New System.Drawing.Size(74, 21)
        Me.lblFarTu.TabIndex = 153
        Me.lblFarTu.Text = "Far TU#"
        Me.lblFarTu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarTu.valrevexDpName = "FarTU"
        Me.lblFarTu.valrevexGrpIndex = 2
        '
        '' FarTif7
        ''
        Me.FarTif7.BackColor = System.Drawing.SystemColors.Control
        Me.FarTif7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTif7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTif7.ForeColor = System.Drawing.Color.Black
        Me.FarTif7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTif7.Location = New System.Drawing.Point(418, 119)
        Me.FarTif7.Name = "FarTif7"
        Me.FarTif7.Size = New System.Drawing.Size(54, 21)
        Me.FarTif7.TabIndex = 152
        Me.FarTif7.Text = "-"
        Me.FarTif7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTif7.valrevexDisableBackColor = False
        Me.FarTif7.valrevexDisableText = True
        Me.FarTif7.valrevexDpArrayIndex = 6
        Me.FarTif7.valrevexDpName = "FarTif"
        Me.FarTif7.valrevexGrpIndex = 2
        '
        '' FarTif6
        ''
        Me.FarTif6.BackColor = System.Drawing.SystemColors.Control
        Me.FarTif6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTif6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTif6.ForeColor = System.Drawing.Color.Black
        Me.FarTif6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTif6.Location = New System.Drawing.Point(362, 119)
        Me.FarTif6.Name = "FarTif6"
        Me.FarTif6.Size = New System.Drawing.Size(54, 21)
        Me.FarTif6.TabIndex = 151
        Me.FarTif6.Text = "-"
        Me.FarTif6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTif6.valrevexDisableBackColor = False
        Me.FarTif6.valrevexDisableText = True
        Me.FarTif6.valrevexDpArrayIndex = 5
        Me.FarTif6.valrevexDpName = "FarTif"
        Me.FarTif6.valrevexGrpIndex = 2
        '
        '' FarTif5
        ''
        Me.FarTif5.BackColor = System.Drawing.SystemColors.Control
        Me.FarTif5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTif5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTif5.ForeColor = System.Drawing.Color.Black
        Me.FarTif5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTif5.Location = New System.Drawing.Point(306, 119)
        Me.FarTif5.Name = "FarTif5"
        Me.FarTif5.Size = New System.Drawing.Size(54, 21)
        Me.FarTif5.TabIndex = 150
        Me.FarTif5.Text = "-"
        Me.FarTif5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTif5.valrevexDisableBackColor = False
        Me.FarTif5.valrevexDisableText = True
        Me.FarTif5.valrevexDpArrayIndex = 4
        Me.FarTif5.valrevexDpName = "FarTif"
        Me.FarTif5.valrevexGrpIndex = 2
        '
        '' FarTif4
        ''
        Me.FarTif4.BackColor = System.Drawing.SystemColors.Control
        Me.FarTif4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTif4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTif4.ForeColor = System.Drawing.Color.Black
        Me.FarTif4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTif4.Location = New System.Drawing.Point(250, 119)
        Me.FarTif4.Name = "FarTif4"
        Me.FarTif4.Size = New System.Drawing.Size(54, 21)
        Me.FarTif4.TabIndex = 149
        Me.FarTif4.Text = "-"
        Me.FarTif4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTif4.valrevexDisableBackColor = False
        Me.FarTif4.valrevexDisableText = True
        Me.FarTif4.valrevexDpArrayIndex = 3
        Me.FarTif4.valrevexDpName = "FarTif"
        Me.FarTif4.valrevexGrpIndex = 2
        '
        '' FarTif2
        ''
        Me.FarTif2.BackColor = System.Drawing.SystemColors.Control
        Me.FarTif2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTif2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTif2.ForeColor = System.Drawing.Color.Black
        Me.FarTif2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTif2.Location = New System.Drawing.Point(138, 119)
        Me.FarTif2.Name = "FarTif2"
        Me.FarTif2.Size = New System.Drawing.Size(54, 21)
        Me.FarTif2.TabIndex = 147
        Me.FarTif2.Text = "-"
        Me.FarTif2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTif2.valrevexDisableBackColor = False
        Me.FarTif2.valrevexDisableText = True
        Me.FarTif2.valrevexDpArrayIndex = 1
        Me.FarTif2.valrevexDpName = "FarTif"
        Me.FarTif2.valrevexGrpIndex = 2
        '
        '' FarTif1
        ''
        Me.FarTif1.BackColor = System.Drawing.SystemColors.Control
        Me.FarTif1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarTif1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarTif1.ForeColor = System.Drawing.Color.Black
        Me.FarTif1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarTif1.Location = New System.Drawing.Point(82, 119)
        Me.FarTif1.Name = "FarTif1"
        Me.FarTif1.Size = New System.Drawing.Size(54, 21)
        Me.FarTif1.TabIndex = 146
        Me.FarTif1.Text = "-"
        Me.FarTif1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarTif1.valrevexDisableBackColor = False
        Me.FarTif1.valrevexDisableText = True
        Me.FarTif1.valrevexDpName = "FarTif"
        Me.FarTif1.valrevexGrpIndex = 2
        '
        '' lblFarTif
        ''
        Me.lblFarTif.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarTif.Location = New System.Drawing.Point(8, 119)
        Me.lblFarTif.Name = "lblFarTif"
        Me.lblFarTif.Size = New System.Drawing.Size(74, 21)
        Me.lblFarTif.TabIndex = 145
        Me.lblFarTif.Text = "Far TIFport"
        Me.lblFarTif.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarTif.valrevexDpName = "FarTif"
        Me.lblFarTif.valrevexGrpIndex = 2
        '
        '' FarSpe7
        ''
        Me.FarSpe7.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpe7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpe7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpe7.ForeColor = System.Drawing.Color.Black
        Me.FarSpe7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpe7.Location = New System.Drawing.Point(418, 98)
        Me.FarSpe7.Name = "FarSpe7"
        Me.FarSpe7.Size = New System.Drawing.Size(54, 21)
        Me.FarSpe7.TabIndex = 144
        Me.FarSpe7.Text = "-"
        Me.FarSpe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpe7.valrevexDisableBackColor = False
        Me.FarSpe7.valrevexDisableText = True
        Me.FarSpe7.valrevexDpArrayIndex = 6
        Me.FarSpe7.valrevexDpName = "FarSpe"
        Me.FarSpe7.valrevexGrpIndex = 2
        '
        '' FarSpe6
        ''
        Me.FarSpe6.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpe6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpe6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpe6.ForeColor = System.Drawing.Color.Black
        Me.FarSpe6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpe6.Location = New System.Drawing.Point(362, 98)
        Me.FarSpe6.Name = "FarSpe6"
        Me.FarSpe6.Size = New System.Drawing.Size(54, 21)
        Me.FarSpe6.TabIndex = 143
        Me.FarSpe6.Text = "-"
        Me.FarSpe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpe6.valrevexDisableBackColor = False
        Me.FarSpe6.valrevexDisableText = True
        Me.FarSpe6.valrevexDpArrayIndex = 5
        Me.FarSpe6.valrevexDpName = "FarSpe"
        Me.FarSpe6.valrevexGrpIndex = 2
        '
        '' FarSpe5
        ''
        Me.FarSpe5.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpe5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpe5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpe5.ForeColor = System.Drawing.Color.Black
        Me.FarSpe5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpe5.Location = New System.Drawing.Point(306, 98)
        Me.FarSpe5.Name = "FarSpe5"
        Me.FarSpe5.Size = New System.Drawing.Size(54, 21)
        Me.FarSpe5.TabIndex = 142
        Me.FarSpe5.Text = "-"
        Me.FarSpe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpe5.valrevexDisableBackColor = False
        Me.FarSpe5.valrevexDisableText = True
        Me.FarSpe5.valrevexDpArrayIndex = 4
        Me.FarSpe5.valrevexDpName = "FarSpe"
        Me.FarSpe5.valrevexGrpIndex = 2
        '
        '' FarSpe4
        ''
        Me.FarSpe4.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpe4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpe4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpe4.ForeColor = System.Drawing.Color.Black
        Me.FarSpe4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpe4.Location = New System.Drawing.Point(250, 98)
        Me.FarSpe4.Name = "FarSpe4"
        Me.FarSpe4.Size = New System.Drawing.Size(54, 21)
        Me.FarSpe4.TabIndex = 141
        Me.FarSpe4.Text = "-"
        Me.FarSpe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpe4.valrevexDisableBackColor = False
        Me.FarSpe4.valrevexDisableText = True
        Me.FarSpe4.valrevexDpArrayIndex = 3
        Me.FarSpe4.valrevexDpName = "FarSpe"
        Me.FarSpe4.valrevexGrpIndex = 2
        '
        '' FarSpe3
        ''
        Me.FarSpe3.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpe3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpe3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpe3.ForeColor = System.Drawing.Color.Black
        Me.FarSpe3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpe3.Location = New System.Drawing.Point(194, 98)
        Me.FarSpe3.Name = "FarSpe3"
        Me.FarSpe3.Size = New System.Drawing.Size(54, 21)
        Me.FarSpe3.TabIndex = 140
        Me.FarSpe3.Text = "-"
        Me.FarSpe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpe3.valrevexDisableBackColor = False
        Me.FarSpe3.valrevexDisableText = True
        Me.FarSpe3.valrevexDpArrayIndex = 2
        Me.FarSpe3.valrevexDpName = "FarSpe"
        Me.FarSpe3.valrevexGrpIndex = 2
        '
        '' FarSpe2
        ''
        Me.FarSpe2.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpe2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpe2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpe2.ForeColor = System.Drawing.Color.Black
        Me.FarSpe2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpe2.Location = New System.Drawing.Point(138, 98)
        Me.FarSpe2.Name = "FarSpe2"
        Me.FarSpe2.Size = New System.Drawing.Size(54, 21)
        Me.FarSpe2.TabIndex = 139
        Me.FarSpe2.Text = "-"
        Me.FarSpe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpe2.valrevexDisableBackColor = False
        Me.FarSpe2.valrevexDisableText = True
        Me.FarSpe2.valrevexDpArrayIndex = 1
        Me.FarSpe2.valrevexDpName = "FarSpe"
        Me.FarSpe2.valrevexGrpIndex = 2
        '
        '' FarSpe1
        ''
        Me.FarSpe1.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpe1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpe1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpe1.ForeColor = System.Drawing.Color.Black
        Me.FarSpe1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarSpe1.Location = New System.Drawing.Point(82, 98)
        Me.FarSpe1.Name = "FarSpe1"
        Me.FarSpe1.Size = New System.Drawing.Size(54, 21)
        Me.FarSpe1.TabIndex = 138
        Me.FarSpe1.Text = "-"
        Me.FarSpe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpe1.valrevexDisableBackColor = False
        Me.FarSpe1.valrevexDisableText = True
        Me.FarSpe1.valrevexDpName = "FarSpe"
        Me.FarSpe1.valrevexGrpIndex = 2
        '
        '' lblFarSpe
        ''
        Me.lblFarSpe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarSpe.Location = New System.Drawing.Point(8, 98)
        Me.lblFarSpe.Name = "lblFarSpe"
        Me.lblFarSpe.Size = New System.Drawing.Size(74, 21)
        Me.lblFarSpe.TabIndex = 137
        Me.lblFarSpe.Text = "Far TUG-3"
        Me.lblFarSpe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarSpe.valrevexDpName = "FarSpe"
        Me.lblFarSpe.valrevexGrpIndex = 2
        '
        '' FarNode7
        ''
        Me.FarNode7.BackColor = System.Drawing.SystemColors.Control
        Me.FarNode7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarNode7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarNode7.ForeColor = System.Drawing.Color.Black
        Me.FarNode7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarNode7.Location = New System.Drawing.Point(418, 77)
        Me.FarNode7.Name = "FarNode7"
        Me.FarNode7.Size = New System.Drawing.Size(54, 21)
        Me.FarNode7.TabIndex = 136
        Me.FarNode7.Text = "-"
        Me.FarNode7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarNode7.valrevexDisableBackColor = False
        Me.FarNode7.valrevexDisableText = True
        Me.FarNode7.valrevexDpArrayIndex = 6
        Me.FarNode7.valrevexDpName = "FarNode"
        Me.FarNode7.valrevexGrpIndex = 2
        '
        '' FarNode6
        ''
        Me.FarNode6.BackColor = System.Drawing.SystemColors.Control
        Me.FarNode6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarNode6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarNode6.ForeColor = System.Drawing.Color.Black
        Me.FarNode6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FarNode6.Location = New System.Drawing.Point(362, 77)
        Me.FarNode6.Name = "FarNode6"
    End Sub
End Class
