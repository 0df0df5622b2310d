Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()

        '
        'LOSState4SB4
        '
        Me.LOSState4SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState4SB4.ForeColor = System.Drawing.Color.Black
        Me.LOSState4SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState4SB4.ItemHeight = 13
        Me.LOSState4SB4.Location = New System.Drawing.Point(360, 120)
        Me.LOSState4SB4.MaxDropDownItems = 15
        Me.LOSState4SB4.Name = "LOSState4SB4"
        Me.LOSState4SB4.Size = New System.Drawing.Size(85, 21)
        Me.LOSState4SB4.TabIndex = 216
        Me.LOSState4SB4.valrevexDisableText = False
        Me.LOSState4SB4.valrevexDpAdditionalValue = Nothing
        Me.LOSState4SB4.valrevexDpArrayIndex = 3
        Me.LOSState4SB4.valrevexDpMax = 0
        Me.LOSState4SB4.valrevexDpMin = 0
        Me.LOSState4SB4.valrevexDpName = "LOSState4"
        Me.LOSState4SB4.valrevexGrpIndex = 5
        Me.LOSState4SB4.Visible = False
        '
        'LOSState3SB4
        '
        Me.LOSState3SB4.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState3SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState3SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState3SB4.ForeColor = System.Drawing.Color.Black
        Me.LOSState3SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState3SB4.ItemHeight = 13
        Me.LOSState3SB4.Location = New System.Drawing.Point(272, 120)
        Me.LOSState3SB4.MaxDropDownItems = 15
        Me.LOSState3SB4.Name = "LOSState3SB4"
        Me.LOSState3SB4.Size = New System.Drawing.Size(85, 21)
        Me.LOSState3SB4.TabIndex = 215
        Me.LOSState3SB4.valrevexDisableText = False
        Me.LOSState3SB4.valrevexDpAdditionalValue = Nothing
        Me.LOSState3SB4.valrevexDpArrayIndex = 3
        Me.LOSState3SB4.valrevexDpMax = 0
        Me.LOSState3SB4.valrevexDpMin = 0
        Me.LOSState3SB4.valrevexDpName = "LOSState3"
        Me.LOSState3SB4.valrevexGrpIndex = 5
        Me.LOSState3SB4.Visible = False
        '
        'LOSState2SB4
        '
        Me.LOSState2SB4.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState2SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState2SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState2SB4.ForeColor = System.Drawing.Color.Black
        Me.LOSState2SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState2SB4.ItemHeight = 13
        Me.LOSState2SB4.Location = New System.Drawing.Point(184, 120)
        Me.LOSState2SB4.MaxDropDownItems = 15
        Me.LOSState2SB4.Name = "LOSState2SB4"
        Me.LOSState2SB4.Size = New System.Drawing.Size(85, 21)
        Me.LOSState2SB4.TabIndex = 214
        Me.LOSState2SB4.valrevexDisableText = False
        Me.LOSState2SB4.valrevexDpAdditionalValue = Nothing
        Me.LOSState2SB4.valrevexDpArrayIndex = 3
        Me.LOSState2SB4.valrevexDpMax = 0
        Me.LOSState2SB4.valrevexDpMin = 0
        Me.LOSState2SB4.valrevexDpName = "LOSState2"
        Me.LOSState2SB4.valrevexGrpIndex = 5
        Me.LOSState2SB4.Visible = False
        '
        'LOSState1SB4
        '
        Me.LOSState1SB4.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState1SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState1SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState1SB4.ForeColor = System.Drawing.Color.Black
        Me.LOSState1SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState1SB4.ItemHeight = 13
        Me.LOSState1SB4.Location = New System.Drawing.Point(96, 120)
        Me.LOSState1SB4.MaxDropDownItems = 15
        Me.LOSState1SB4.Name = "LOSState1SB4"
        Me.LOSState1SB4.Size = New System.Drawing.Size(85, 21)
        Me.LOSState1SB4.TabIndex = 213
        Me.LOSState1SB4.valrevexDisableText = False
        Me.LOSState1SB4.valrevexDpAdditionalValue = Nothing
        Me.LOSState1SB4.valrevexDpArrayIndex = 3
        Me.LOSState1SB4.valrevexDpMax = 0
        Me.LOSState1SB4.valrevexDpMin = 0
        Me.LOSState1SB4.valrevexDpName = "LOSState1"
        Me.LOSState1SB4.valrevexGrpIndex = 5
        Me.LOSState1SB4.Visible = False
        '
        'lblLOSStateSB4
        '
        Me.lblLOSStateSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSStateSB4.Location = New System.Drawing.Point(8, 120)
        Me.lblLOSStateSB4.Name = "lblLOSStateSB4"
        Me.lblLOSStateSB4.Size = New System.Drawing.Size(96, 21)
        Me.lblLOSStateSB4.TabIndex = 212
        Me.lblLOSStateSB4.Text = "LOS State"
        Me.lblLOSStateSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSStateSB4.valrevexDpName = "LOSState1"
        Me.lblLOSStateSB4.valrevexGrpIndex = 5
        Me.lblLOSStateSB4.Visible = False
        '
        'AlarmCct16
        '
        Me.AlarmCct16.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct16.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct16.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct16.ItemHeight = 13
        Me.AlarmCct16.Location = New System.Drawing.Point(360, 76)
        Me.AlarmCct16.MaxDropDownItems = 15
        Me.AlarmCct16.Name = "AlarmCct16"
        Me.AlarmCct16.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct16.TabIndex = 160
        Me.AlarmCct16.valrevexDisableText = False
        Me.AlarmCct16.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct16.valrevexDpArrayIndex = 3
        Me.AlarmCct16.valrevexDpMax = 0
        Me.AlarmCct16.valrevexDpMin = 0
        Me.AlarmCct16.valrevexDpName = "AlarmEnableCct4"
        Me.AlarmCct16.valrevexGrpIndex = 5
        '
        'AlarmCct15
        '
        Me.AlarmCct15.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct15.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct15.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct15.ItemHeight = 13
        Me.AlarmCct15.Location = New System.Drawing.Point(272, 76)
        Me.AlarmCct15.MaxDropDownItems = 15
        Me.AlarmCct15.Name = "AlarmCct15"
        Me.AlarmCct15.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct15.TabIndex = 159
        Me.AlarmCct15.valrevexDisableText = False
        Me.AlarmCct15.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct15.valrevexDpArrayIndex = 3
        Me.AlarmCct15.valrevexDpMax = 0
        Me.AlarmCct15.valrevexDpMin = 0
        Me.AlarmCct15.valrevexDpName = "AlarmEnableCct3"
        Me.AlarmCct15.valrevexGrpIndex = 5
        '
        'AlarmCct14
        '
        Me.AlarmCct14.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct14.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct14.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct14.ItemHeight = 13
        Me.AlarmCct14.Location = New System.Drawing.Point(184, 76)
        Me.AlarmCct14.MaxDropDownItems = 15
        Me.AlarmCct14.Name = "AlarmCct14"
        Me.AlarmCct14.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct14.TabIndex = 158
        Me.AlarmCct14.valrevexDisableText = False
        Me.AlarmCct14.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct14.valrevexDpArrayIndex = 3
        Me.AlarmCct14.valrevexDpMax = 0
        Me.AlarmCct14.valrevexDpMin = 0
        Me.AlarmCct14.valrevexDpName = "AlarmEnableCct2"
        Me.AlarmCct14.valrevexGrpIndex = 5
        '
        'AlarmCct13
        '
        Me.AlarmCct13.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct13.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct13.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct13.ItemHeight = 13
        Me.AlarmCct13.Location = New System.Drawing.Point(96, 76)
        Me.AlarmCct13.MaxDropDownItems = 15
        Me.AlarmCct13.Name = "AlarmCct13"
        Me.AlarmCct13.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct13.TabIndex = 157
        Me.AlarmCct13.valrevexDisableText = False
        Me.AlarmCct13.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct13.valrevexDpArrayIndex = 3
        Me.AlarmCct13.valrevexDpMax = 0
        Me.AlarmCct13.valrevexDpMin = 0
        Me.AlarmCct13.valrevexDpName = "AlarmEnableCct1"
        Me.AlarmCct13.valrevexGrpIndex = 5
        '
        'ForceInCct2SB4
        '
        Me.ForceInCct2SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct2SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct2SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct2SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct2SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct2SB4.ItemHeight = 13
        Me.ForceInCct2SB4.Location = New System.Drawing.Point(184, 98)
        Me.ForceInCct2SB4.MaxDropDownItems = 15
        Me.ForceInCct2SB4.Name = "ForceInCct2SB4"
        Me.ForceInCct2SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct2SB4.TabIndex = 154
        Me.ForceInCct2SB4.valrevexDisableText = False
        Me.ForceInCct2SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct2SB4.valrevexDpArrayIndex = 3
        Me.ForceInCct2SB4.valrevexDpMax = 0
        Me.ForceInCct2SB4.valrevexDpMin = 0
        Me.ForceInCct2SB4.valrevexDpName = "ForceInCct2"
        Me.ForceInCct2SB4.valrevexGrpIndex = 5
        '
        'ForceInCct1SB4
        '
        Me.ForceInCct1SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct1SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct1SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct1SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct1SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct1SB4.ItemHeight = 13
        Me.ForceInCct1SB4.Location = New System.Drawing.Point(96, 98)
        Me.ForceInCct1SB4.MaxDropDownItems = 15
        Me.ForceInCct1SB4.Name = "ForceInCct1SB4"
        Me.ForceInCct1SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct1SB4.TabIndex = 153
        Me.ForceInCct1SB4.valrevexDisableText = False
        Me.ForceInCct1SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct1SB4.valrevexDpArrayIndex = 3
        Me.ForceInCct1SB4.valrevexDpMax = 0
        Me.ForceInCct1SB4.valrevexDpMin = 0
        Me.ForceInCct1SB4.valrevexDpName = "ForceInCct1"
        Me.ForceInCct1SB4.valrevexGrpIndex = 5
        '
        'CurrentOutput16
        '
        Me.CurrentOutput16.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput16.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput16.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput16.Location = New System.Drawing.Point(360, 54)
        Me.CurrentOutput16.Name = "CurrentOutput16"
        Me.CurrentOutput16.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput16.TabIndex = 152
        Me.CurrentOutput16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput16.valrevexDisableBackColor = False
        Me.CurrentOutput16.valrevexDisableText = False
        Me.CurrentOutput16.valrevexDpArrayIndex = 3
        Me.CurrentOutput16.valrevexDpName = "CurrOutputCct4"
        Me.CurrentOutput16.valrevexGrpIndex = 5
        '
        'CurrentOutput15
        '
        Me.CurrentOutput15.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput15.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput15.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput15.Location = New System.Drawing.Point(272, 54)
        Me.CurrentOutput15.Name = "CurrentOutput15"
        Me.CurrentOutput15.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput15.TabIndex = 151
        Me.CurrentOutput15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput15.valrevexDisableBackColor = False
        Me.CurrentOutput15.valrevexDisableText = False
        Me.CurrentOutput15.valrevexDpArrayIndex = 3
        Me.CurrentOutput15.valrevexDpName = "CurrOutputCct3"
        Me.CurrentOutput15.valrevexGrpIndex = 5
        '
        'CurrentOutput14
        '
        Me.CurrentOutput14.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput14.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput14.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput14.Location = New System.Drawing.Point(184, 54)
        Me.CurrentOutput14.Name = "CurrentOutput14"
        Me.CurrentOutput14.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput14.TabIndex = 150
        Me.CurrentOutput14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput14.valrevexDisableBackColor = False
        Me.CurrentOutput14.valrevexDisableText = False
        Me.CurrentOutput14.valrevexDpArrayIndex = 3
        Me.CurrentOutput14.valrevexDpName = "CurrOutputCct2"
        Me.CurrentOutput14.valrevexGrpIndex = 5
        '
        'CurrentOutput13
        '
        Me.CurrentOutput13.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput13.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput13.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput13.Location = New System.Drawing.Point(96, 54)
        Me.CurrentOutput13.Name = "CurrentOutput13"
        Me.CurrentOutput13.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput13.TabIndex = 149
        Me.CurrentOutput13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput13.valrevexDisableBackColor = False
        Me.CurrentOutput13.valrevexDisableText = False
        Me.CurrentOutput13.valrevexDpArrayIndex = 3
        Me.CurrentOutput13.valrevexDpName = "CurrOutputCct1"
        Me.CurrentOutput13.valrevexGrpIndex = 5
        '
        'lblCct16
        '
        Me.lblCct16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct16.Location = New System.Drawing.Point(360, 16)
        Me.lblCct16.Name = "lblCct16"
        Me.lblCct16.Size = New System.Drawing.Size(85, 16)
        Me.lblCct16.TabIndex = 148
        Me.lblCct16.Text = "16"
        Me.lblCct16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput16
        '
        Me.CurrentInput16.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput16.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput16.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentInput16.Location = New System.Drawing.Point(360, 32)
        Me.CurrentInput16.Name = "CurrentInput16"
        Me.CurrentInput16.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput16.TabIndex = 147
        Me.CurrentInput16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput16.valrevexDisableBackColor = False
        Me.CurrentInput16.valrevexDisableText = False
        Me.CurrentInput16.valrevexDpArrayIndex = 15
        Me.CurrentInput16.valrevexDpName = "CurrentInput"
        Me.CurrentInput16.valrevexGrpIndex = 5
        '
        'lblCct15
        '
        Me.lblCct15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct15.Location = New System.Drawing.Point(272, 16)
        Me.lblCct15.Name = "lblCct15"
        Me.lblCct15.Size = New System.Drawing.Size(85, 16)
        Me.lblCct15.TabIndex = 146
        Me.lblCct15.Text = "15"
        Me.lblCct15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput15
        '
        Me.CurrentInput15.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput15.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput15.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentInput15.Location = New System.Drawing.Point(272, 32)
        Me.CurrentInput15.Name = "CurrentInput15"
        Me.CurrentInput15.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput15.TabIndex = 145
        Me.CurrentInput15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput15.valrevexDisableBackColor = False
        Me.CurrentInput15.valrevexDisableText = False
        Me.CurrentInput15.valrevexDpArrayIndex = 14
        Me.CurrentInput15.valrevexDpName = "CurrentInput"
        Me.CurrentInput15.valrevexGrpIndex = 5
        '
        'lblCct14
        '
        Me.lblCct14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct14.Location = New System.Drawing.Point(184, 16)
        Me.lblCct14.Name = "lblCct14"
        Me.lblCct14.Size = New System.Drawing.Size(85, 16)
        Me.lblCct14.TabIndex = 144
        Me.lblCct14.Text = "14"
        Me.lblCct14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput14
        '
        Me.CurrentInput14.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput14.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput14.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentInput14.Location = New System.Drawing.Point(184, 32)
        Me.CurrentInput14.Name = "CurrentInput14"
        Me.CurrentInput14.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput14.TabIndex = 143
        Me.CurrentInput14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput14.valrevexDisableBackColor = False
        Me.CurrentInput14.valrevexDisableText = False
        Me.CurrentInput14.valrevexDpArrayIndex = 13
        Me.CurrentInput14.valrevexDpName = "CurrentInput"
        Me.CurrentInput14.valrevexGrpIndex = 5
        '
        'lblCctSB4
        '
        Me.lblCctSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctSB4.Location = New System.Drawing.Point(7, 16)
        Me.lblCctSB4.Name = "lblCctSB4"
        Me.lblCctSB4.Size = New System.Drawing.Size(97, 16)
        Me.lblCctSB4.TabIndex = 142
        Me.lblCctSB4.Text = "Circuit #"
        Me.lblCctSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCct13
        '
        Me.lblCct13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct13.Location = New System.Drawing.Point(96, 16)
        Me.lblCct13.Name = "lblCct13"
        Me.lblCct13.Size = New System.Drawing.Size(85, 16)
        Me.lblCct13.TabIndex = 141
        Me.lblCct13.Text = "13"
        Me.lblCct13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput13
        '
        Me.CurrentInput13.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput13.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput13.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentInput13.Location = New System.Drawing.Point(96, 32)
        Me.CurrentInput13.Name = "CurrentInput13"
        Me.CurrentInput13.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput13.TabIndex = 82
        Me.CurrentInput13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput13.valrevexDisableBackColor = False
        Me.CurrentInput13.valrevexDisableText = False
        Me.CurrentInput13.valrevexDpArrayIndex = 12
        Me.CurrentInput13.valrevexDpName = "CurrentInput"
        Me.CurrentInput13.valrevexGrpIndex = 5
        '
        'lblAlarm4
        '
        Me.lblAlarm4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarm4.Location = New System.Drawing.Point(7, 76)
        Me.lblAlarm4.Name = "lblAlarm4"
        Me.lblAlarm4.Size = New System.Drawing.Size(96, 21)
        Me.lblAlarm4.TabIndex = 73
        Me.lblAlarm4.Text = "Alarm"
        Me.lblAlarm4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlarm4.valrevexDpName = "AlarmEnableCct1"
        Me.lblAlarm4.valrevexGrpIndex = 5
        '
        'lblCurrentOutput4
        '
        Me.lblCurrentOutput4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentOutput4.Location = New System.Drawing.Point(7, 54)
        Me.lblCurrentOutput4.Name = "lblCurrentOutput4"
        Me.lblCurrentOutput4.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentOutput4.TabIndex = 72
        Me.lblCurrentOutput4.Text = "Unit Output"
        Me.lblCurrentOutput4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentOutput4.valrevexDpArrayIndex = 3
        Me.lblCurrentOutput4.valrevexDpName = "CurrOutputCct1"
        Me.lblCurrentOutput4.valrevexGrpIndex = 5
        '
        'lblCurrentInput4
        '
        Me.lblCurrentInput4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentInput4.Location = New System.Drawing.Point(7, 32)
        Me.lblCurrentInput4.Name = "lblCurrentInput4"
        Me.lblCurrentInput4.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentInput4.TabIndex = 71
        Me.lblCurrentInput4.Text = "Unit Input"
        Me.lblCurrentInput4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentInput4.valrevexDpName = "CurrentInput"
        Me.lblCurrentInput4.valrevexGrpIndex = 5
        '
        'ForceOutCct2SB4
        '
        Me.ForceOutCct2SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct2SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct2SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct2SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct2SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct2SB4.ItemHeight = 13
        Me.ForceOutCct2SB4.Location = New System.Drawing.Point(184, 98)
        Me.ForceOutCct2SB4.MaxDropDownItems = 15
        Me.ForceOutCct2SB4.Name = "ForceOutCct2SB4"
        Me.ForceOutCct2SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct2SB4.TabIndex = 218
        Me.ForceOutCct2SB4.valrevexDisableText = False
        Me.ForceOutCct2SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct2SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct2SB4.valrevexDpMax = 0
        Me.ForceOutCct2SB4.valrevexDpMin = 0
        Me.ForceOutCct2SB4.valrevexDpName = "ForceOutCct2"
        Me.ForceOutCct2SB4.valrevexGrpIndex = 5
        '
        'ForceOutCct1SB4
        '
        Me.ForceOutCct1SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct1SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct1SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct1SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct1SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct1SB4.ItemHeight = 13
        Me.ForceOutCct1SB4.Location = New System.Drawing.Point(96, 98)
        Me.ForceOutCct1SB4.MaxDropDownItems = 15
        Me.ForceOutCct1SB4.Name = "ForceOutCct1SB4"
        Me.ForceOutCct1SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct1SB4.TabIndex = 217
        Me.ForceOutCct1SB4.valrevexDisableText = False
        Me.ForceOutCct1SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct1SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct1SB4.valrevexDpMax = 0
        Me.ForceOutCct1SB4.valrevexDpMin = 0
        Me.ForceOutCct1SB4.valrevexDpName = "ForceOutCct1"
        Me.ForceOutCct1SB4.valrevexGrpIndex = 5
        '
        'lblForce4
        '
        Me.lblForce4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce4.Location = New System.Drawing.Point(7, 98)
        Me.lblForce4.Name = "lblForce4"
        Me.lblForce4.Size = New System.Drawing.Size(96, 21)
        Me.lblForce4.TabIndex = 74
        Me.lblForce4.Text = "Force"
        Me.lblForce4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce4.valrevexDpName = "ForceInCct1"
        Me.lblForce4.valrevexGrpIndex = 5
        '
        'ForceInCct3SB4
        '
        Me.ForceInCct3SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct3SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct3SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct3SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct3SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct3SB4.ItemHeight = 13
        Me.ForceInCct3SB4.Location = New System.Drawing.Point(272, 98)
        Me.ForceInCct3SB4.MaxDropDownItems = 15
        Me.ForceInCct3SB4.Name = "ForceInCct3SB4"
        Me.ForceInCct3SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct3SB4.TabIndex = 155
        Me.ForceInCct3SB4.valrevexDisableText = False
        Me.ForceInCct3SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct3SB4.valrevexDpArrayIndex = 3
        Me.ForceInCct3SB4.valrevexDpMax = 0
        Me.ForceInCct3SB4.valrevexDpMin = 0
        Me.ForceInCct3SB4.valrevexDpName = "ForceInCct3"
        Me.ForceInCct3SB4.valrevexGrpIndex = 5
        '
        'ForceInCct4SB4
        '
        Me.ForceInCct4SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct4SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct4SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct4SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct4SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct4SB4.ItemHeight = 13
        Me.ForceInCct4SB4.Location = New System.Drawing.Point(360, 98)
        Me.ForceInCct4SB4.MaxDropDownItems = 15
        Me.ForceInCct4SB4.Name = "ForceInCct4SB4"
        Me.ForceInCct4SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct4SB4.TabIndex = 156
        Me.ForceInCct4SB4.valrevexDisableText = False
        Me.ForceInCct4SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct4SB4.valrevexDpArrayIndex = 3
        Me.ForceInCct4SB4.valrevexDpMax = 0
        Me.ForceInCct4SB4.valrevexDpMin = 0
        Me.ForceInCct4SB4.valrevexDpName = "ForceInCct4"
        Me.ForceInCct4SB4.valrevexGrpIndex = 5
        '
        'ForceOutCct4SB4
        '
        Me.ForceOutCct4SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct4SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct4SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct4SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct4SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct4SB4.ItemHeight = 13
        Me.ForceOutCct4SB4.Location = New System.Drawing.Point(360, 98)
        Me.ForceOutCct4SB4.MaxDropDownItems = 15
        Me.ForceOutCct4SB4.Name = "ForceOutCct4SB4"
        Me.ForceOutCct4SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct4SB4.TabIndex = 220
        Me.ForceOutCct4SB4.valrevexDisableText = False
        Me.ForceOutCct4SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct4SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct4SB4.valrevexDpMax = 0
        Me.ForceOutCct4SB4.valrevexDpMin = 0
        Me.ForceOutCct4SB4.valrevexDpName = "ForceOutCct4"
        Me.ForceOutCct4SB4.valrevexGrpIndex = 5
        '
        'ForceOutCct3SB4
        '
        Me.ForceOutCct3SB4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct3SB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct3SB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct3SB4.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct3SB4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct3SB4.ItemHeight = 13
        Me.ForceOutCct3SB4.Location = New System.Drawing.Point(272, 98)
        Me.ForceOutCct3SB4.MaxDropDownItems = 15
        Me.ForceOutCct3SB4.Name = "ForceOutCct3SB4"
        Me.ForceOutCct3SB4.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct3SB4.TabIndex = 219
        Me.ForceOutCct3SB4.valrevexDisableText = False
        Me.ForceOutCct3SB4.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct3SB4.valrevexDpArrayIndex = 3
        Me.ForceOutCct3SB4.valrevexDpMax = 0
        Me.ForceOutCct3SB4.valrevexDpMin = 0
        Me.ForceOutCct3SB4.valrevexDpName = "ForceOutCct3"
        Me.ForceOutCct3SB4.valrevexGrpIndex = 5
        '
        'grbInterfaceSB4
        '
        Me.grbInterfaceSB4.Controls.Add(Me.InterfaceTypeCIOSB4)
        Me.grbInterfaceSB4.Controls.Add(Me.lblInterfaceTypeCIOSB4)
        Me.grbInterfaceSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInterfaceSB4.Location = New System.Drawing.Point(1, 0)
        Me.grbInterfaceSB4.Name = "grbInterfaceSB4"
        Me.grbInterfaceSB4.Size = New System.Drawing.Size(453, 38)
        Me.grbInterfaceSB4.TabIndex = 291
        Me.grbInterfaceSB4.TabStop = False
        '
        'InterfaceTypeCIOSB4
        '
        Me.InterfaceTypeCIOSB4.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeCIOSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeCIOSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeCIOSB4.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeCIOSB4.FormatToType = valrevexLabel.FormatType.None
        Me.InterfaceTypeCIOSB4.Location = New System.Drawing.Point(224, 11)
        Me.InterfaceTypeCIOSB4.Name = "InterfaceTypeCIOSB4"
        Me.InterfaceTypeCIOSB4.Size = New System.Drawing.Size(100, 21)
        Me.InterfaceTypeCIOSB4.TabIndex = 237
        Me.InterfaceTypeCIOSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeCIOSB4.valrevexDisableBackColor = False
        Me.InterfaceTypeCIOSB4.valrevexDisableText = False
        Me.InterfaceTypeCIOSB4.valrevexDpArrayIndex = 3
        Me.InterfaceTypeCIOSB4.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeCIOSB4.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeCIOSB4
        '
        Me.lblInterfaceTypeCIOSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeCIOSB4.Location = New System.Drawing.Point(112, 11)
        Me.lblInterfaceTypeCIOSB4.Name = "lblInterfaceTypeCIOSB4"
        Me.lblInterfaceTypeCIOSB4.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeCIOSB4.TabIndex = 236
        Me.lblInterfaceTypeCIOSB4.Text = "Interface"
        Me.lblInterfaceTypeCIOSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeCIOSB4.valrevexDpArrayIndex = 3
        Me.lblInterfaceTypeCIOSB4.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeCIOSB4.valrevexGrpIndex = 4
        '
        'grbSBPacketStatus4
        '
        Me.grbSBPacketStatus4.Controls.Add(Me.EchoVportSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.EchoVnaSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblEchoVnaSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblAgeSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.AgeSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.PeriodSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblPeriodSBCio4)
        Me.grbSBPacketStatus4.Controls.Add(Me.LosDelaySB4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblLosDelaySB4)
        Me.grbSBPacketStatus4.Controls.Add(Me.LOSAlertSB4)
        Me.grbSBPacketStatus4.Controls.Add(Me.lblLOSAlertSB4)
        Me.grbSBPacketStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSBPacketStatus4.Location = New System.Drawing.Point(1, 52)
        Me.grbSBPacketStatus4.Name = "grbSBPacketStatus4"
        Me.grbSBPacketStatus4.Size = New System.Drawing.Size(453, 91)
        Me.grbSBPacketStatus4.TabIndex = 293
        Me.grbSBPacketStatus4.TabStop = False
        Me.grbSBPacketStatus4.Text = "Packet Status"
        Me.grbSBPacketStatus4.Visible = False
        '
        'EchoVportSBCio4
        '
        Me.EchoVportSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSBCio4.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSBCio4.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVportSBCio4.Location = New System.Drawing.Point(148, 16)
        Me.EchoVportSBCio4.Name = "EchoVportSBCio4"
        Me.EchoVportSBCio4.Size = New System.Drawing.Size(48, 21)
        Me.EchoVportSBCio4.TabIndex = 283
        Me.EchoVportSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSBCio4.valrevexDisableBackColor = False
        Me.EchoVportSBCio4.valrevexDisableText = False
        Me.EchoVportSBCio4.valrevexDpArrayIndex = 5
        Me.EchoVportSBCio4.valrevexDpName = "EchoVport"
        Me.EchoVportSBCio4.valrevexGrpIndex = 4
        '
        'EchoVnaSBCio4
        '
        Me.EchoVnaSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSBCio4.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSBCio4.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVnaSBCio4.Location = New System.Drawing.Point(96, 16)
        Me.EchoVnaSBCio4.Name = "EchoVnaSBCio4"
        Me.EchoVnaSBCio4.Size = New System.Drawing.Size(48, 21)
        Me.EchoVnaSBCio4.TabIndex = 282
        Me.EchoVnaSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSBCio4.valrevexDisableBackColor = False
        Me.EchoVnaSBCio4.valrevexDisableText = False
        Me.EchoVnaSBCio4.valrevexDpArrayIndex = 5
        Me.EchoVnaSBCio4.valrevexDpName = "EchoVna"
        Me.EchoVnaSBCio4.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio4
        '
        Me.lblEchoVnaSBCio4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSBCio4.Location = New System.Drawing.Point(8, 16)
        Me.lblEchoVnaSBCio4.Name = "lblEchoVnaSBCio4"
        Me.lblEchoVnaSBCio4.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSBCio4.TabIndex = 281
        Me.lblEchoVnaSBCio4.Text = "Last From"
        Me.lblEchoVnaSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSBCio4.valrevexDpArrayIndex = 3
        Me.lblEchoVnaSBCio4.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSBCio4.valrevexGrpIndex = 4
        '
        'lblAgeSBCio4
        '
        Me.lblAgeSBCio4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio4.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio4.Name = "lblAgeSBCio4"
        Me.lblAgeSBCio4.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio4.TabIndex = 284
        Me.lblAgeSBCio4.Text = "Age"
        Me.lblAgeSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSBCio4.valrevexDpArrayIndex = 3
        Me.lblAgeSBCio4.valrevexDpName = "Age"
        Me.lblAgeSBCio4.valrevexGrpIndex = 4
        '
        'AgeSBCio4
        '
        Me.AgeSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSBCio4.ForeColor = System.Drawing.Color.Black
        Me.AgeSBCio4.FormatToType = valrevexLabel.FormatType.None
        Me.AgeSBCio4.Location = New System.Drawing.Point(96, 39)
        Me.AgeSBCio4.Name = "AgeSBCio4"
        Me.AgeSBCio4.Size = New System.Drawing.Size(100, 21)
        Me.AgeSBCio4.TabIndex = 285
        Me.AgeSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSBCio4.valrevexDisableBackColor = False
        Me.AgeSBCio4.valrevexDisableText = False
        Me.AgeSBCio4.valrevexDpArrayIndex = 5
        Me.AgeSBCio4.valrevexDpName = "Age"
        Me.AgeSBCio4.valrevexGrpIndex = 4
        '
        'PeriodSBCio4
        '
        Me.PeriodSBCio4.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSBCio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSBCio4.ForeColor = System.Drawing.Color.Black
        Me.PeriodSBCio4.FormatToType = valrevexLabel.FormatType.None
        Me.PeriodSBCio4.Location = New System.Drawing.Point(96, 62)
        Me.PeriodSBCio4.Name = "PeriodSBCio4"
        Me.PeriodSBCio4.Size = New System.Drawing.Size(100, 21)
        Me.PeriodSBCio4.TabIndex = 213
        Me.PeriodSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
