Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'CurrentInput2
        '
        Me.CurrentInput2.Location = New System.Drawing.Point(184, 32)
        Me.CurrentInput2.Name = "CurrentInput2"
        Me.CurrentInput2.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput2.TabIndex = 143
        Me.CurrentInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput2.valrevexDisableBackColor = False
        Me.CurrentInput2.valrevexDisableText = False
        Me.CurrentInput2.valrevexDpArrayIndex = 1
        Me.CurrentInput2.valrevexDpName = "CurrentInput"
        Me.CurrentInput2.valrevexGrpIndex = 5
        '
        'CurrentInput3
        '
        Me.CurrentInput3.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput3.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput3.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentInput3.Location = New System.Drawing.Point(272, 32)
        Me.CurrentInput3.Name = "CurrentInput3"
        Me.CurrentInput3.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput3.TabIndex = 145
        Me.CurrentInput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput3.valrevexDisableBackColor = False
        Me.CurrentInput3.valrevexDisableText = False
        Me.CurrentInput3.valrevexDpArrayIndex = 2
        Me.CurrentInput3.valrevexDpName = "CurrentInput"
        Me.CurrentInput3.valrevexGrpIndex = 5
        '
        'CurrentInput4
        '
        Me.CurrentInput4.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput4.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput4.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentInput4.Location = New System.Drawing.Point(360, 32)
        Me.CurrentInput4.Name = "CurrentInput4"
        Me.CurrentInput4.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput4.TabIndex = 147
        Me.CurrentInput4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput4.valrevexDisableBackColor = False
        Me.CurrentInput4.valrevexDisableText = False
        Me.CurrentInput4.valrevexDpArrayIndex = 3
        Me.CurrentInput4.valrevexDpName = "CurrentInput"
        Me.CurrentInput4.valrevexGrpIndex = 5
        '
        'CurrentOutput1
        '
        Me.CurrentOutput1.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput1.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput1.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput1.Location = New System.Drawing.Point(96, 54)
        Me.CurrentOutput1.Name = "CurrentOutput1"
        Me.CurrentOutput1.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput1.TabIndex = 149
        Me.CurrentOutput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput1.valrevexDisableBackColor = False
        Me.CurrentOutput1.valrevexDisableText = False
        Me.CurrentOutput1.valrevexDpName = "CurrOutputCct1"
        Me.CurrentOutput1.valrevexGrpIndex = 5
        '
        'CurrentOutput2
        '
        Me.CurrentOutput2.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput2.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput2.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput2.Location = New System.Drawing.Point(184, 54)
        Me.CurrentOutput2.Name = "CurrentOutput2"
        Me.CurrentOutput2.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput2.TabIndex = 150
        Me.CurrentOutput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput2.valrevexDisableBackColor = False
        Me.CurrentOutput2.valrevexDisableText = False
        Me.CurrentOutput2.valrevexDpName = "CurrOutputCct2"
        Me.CurrentOutput2.valrevexGrpIndex = 5
        '
        'CurrentOutput3
        '
        Me.CurrentOutput3.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput3.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput3.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput3.Location = New System.Drawing.Point(272, 54)
        Me.CurrentOutput3.Name = "CurrentOutput3"
        Me.CurrentOutput3.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput3.TabIndex = 151
        Me.CurrentOutput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput3.valrevexDisableBackColor = False
        Me.CurrentOutput3.valrevexDisableText = False
        Me.CurrentOutput3.valrevexDpName = "CurrOutputCct3"
        Me.CurrentOutput3.valrevexGrpIndex = 5
        '
        'CurrentOutput4
        '
        Me.CurrentOutput4.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput4.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput4.FormatToType = valrevexLabel.FormatType.None
        Me.CurrentOutput4.Location = New System.Drawing.Point(360, 54)
        Me.CurrentOutput4.Name = "CurrentOutput4"
        Me.CurrentOutput4.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput4.TabIndex = 152
        Me.CurrentOutput4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput4.valrevexDisableBackColor = False
        Me.CurrentOutput4.valrevexDisableText = False
        Me.CurrentOutput4.valrevexDpName = "CurrOutputCct4"
        Me.CurrentOutput4.valrevexGrpIndex = 5
        '
        'AlarmCct1
        '
        Me.AlarmCct1.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct1.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct1.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct1.ItemHeight = 13
        Me.AlarmCct1.Location = New System.Drawing.Point(96, 76)
        Me.AlarmCct1.MaxDropDownItems = 15
        Me.AlarmCct1.Name = "AlarmCct1"
        Me.AlarmCct1.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct1.TabIndex = 157
        Me.AlarmCct1.valrevexDisableText = False
        Me.AlarmCct1.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct1.valrevexDpMax = 0
        Me.AlarmCct1.valrevexDpMin = 0
        Me.AlarmCct1.valrevexDpName = "AlarmEnableCct1"
        Me.AlarmCct1.valrevexGrpIndex = 5
        '
        'AlarmCct2
        '
        Me.AlarmCct2.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct2.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct2.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct2.ItemHeight = 13
        Me.AlarmCct2.Location = New System.Drawing.Point(184, 76)
        Me.AlarmCct2.MaxDropDownItems = 15
        Me.AlarmCct2.Name = "AlarmCct2"
        Me.AlarmCct2.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct2.TabIndex = 158
        Me.AlarmCct2.valrevexDisableText = False
        Me.AlarmCct2.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct2.valrevexDpMax = 0
        Me.AlarmCct2.valrevexDpMin = 0
        Me.AlarmCct2.valrevexDpName = "AlarmEnableCct2"
        Me.AlarmCct2.valrevexGrpIndex = 5
        '
        'AlarmCct3
        '
        Me.AlarmCct3.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct3.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct3.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct3.ItemHeight = 13
        Me.AlarmCct3.Location = New System.Drawing.Point(272, 76)
        Me.AlarmCct3.MaxDropDownItems = 15
        Me.AlarmCct3.Name = "AlarmCct3"
        Me.AlarmCct3.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct3.TabIndex = 159
        Me.AlarmCct3.valrevexDisableText = False
        Me.AlarmCct3.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct3.valrevexDpMax = 0
        Me.AlarmCct3.valrevexDpMin = 0
        Me.AlarmCct3.valrevexDpName = "AlarmEnableCct3"
        Me.AlarmCct3.valrevexGrpIndex = 5
        '
        'AlarmCct4
        '
        Me.AlarmCct4.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct4.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct4.FormatToType = valrevexComboBox.FormatType.None
        Me.AlarmCct4.ItemHeight = 13
        Me.AlarmCct4.Location = New System.Drawing.Point(360, 76)
        Me.AlarmCct4.MaxDropDownItems = 15
        Me.AlarmCct4.Name = "AlarmCct4"
        Me.AlarmCct4.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct4.TabIndex = 160
        Me.AlarmCct4.valrevexDisableText = False
        Me.AlarmCct4.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct4.valrevexDpMax = 0
        Me.AlarmCct4.valrevexDpMin = 0
        Me.AlarmCct4.valrevexDpName = "AlarmEnableCct4"
        Me.AlarmCct4.valrevexGrpIndex = 5
        '
        'ForceInCct1SB1
        '
        Me.ForceInCct1SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct1SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct1SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct1SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct1SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct1SB1.ItemHeight = 13
        Me.ForceInCct1SB1.Location = New System.Drawing.Point(96, 98)
        Me.ForceInCct1SB1.MaxDropDownItems = 15
        Me.ForceInCct1SB1.Name = "ForceInCct1SB1"
        Me.ForceInCct1SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct1SB1.TabIndex = 153
        Me.ForceInCct1SB1.valrevexDisableText = False
        Me.ForceInCct1SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct1SB1.valrevexDpMax = 0
        Me.ForceInCct1SB1.valrevexDpMin = 0
        Me.ForceInCct1SB1.valrevexDpName = "ForceInCct1"
        Me.ForceInCct1SB1.valrevexGrpIndex = 5
        '
        'ForceInCct2SB1
        '
        Me.ForceInCct2SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct2SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct2SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct2SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct2SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct2SB1.ItemHeight = 13
        Me.ForceInCct2SB1.Location = New System.Drawing.Point(184, 98)
        Me.ForceInCct2SB1.MaxDropDownItems = 15
        Me.ForceInCct2SB1.Name = "ForceInCct2SB1"
        Me.ForceInCct2SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct2SB1.TabIndex = 154
        Me.ForceInCct2SB1.valrevexDisableText = False
        Me.ForceInCct2SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct2SB1.valrevexDpMax = 0
        Me.ForceInCct2SB1.valrevexDpMin = 0
        Me.ForceInCct2SB1.valrevexDpName = "ForceInCct2"
        Me.ForceInCct2SB1.valrevexGrpIndex = 5
        '
        'ForceInCct4SB1
        '
        Me.ForceInCct4SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct4SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct4SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct4SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct4SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct4SB1.ItemHeight = 13
        Me.ForceInCct4SB1.Location = New System.Drawing.Point(360, 98)
        Me.ForceInCct4SB1.MaxDropDownItems = 15
        Me.ForceInCct4SB1.Name = "ForceInCct4SB1"
        Me.ForceInCct4SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct4SB1.TabIndex = 156
        Me.ForceInCct4SB1.valrevexDisableText = False
        Me.ForceInCct4SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct4SB1.valrevexDpMax = 0
        Me.ForceInCct4SB1.valrevexDpMin = 0
        Me.ForceInCct4SB1.valrevexDpName = "ForceInCct4"
        Me.ForceInCct4SB1.valrevexGrpIndex = 5
        '
        'ForceOutCct1SB1
        '
        Me.ForceOutCct1SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct1SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct1SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct1SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct1SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct1SB1.ItemHeight = 13
        Me.ForceOutCct1SB1.Location = New System.Drawing.Point(96, 98)
        Me.ForceOutCct1SB1.MaxDropDownItems = 15
        Me.ForceOutCct1SB1.Name = "ForceOutCct1SB1"
        Me.ForceOutCct1SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct1SB1.TabIndex = 217
        Me.ForceOutCct1SB1.valrevexDisableText = False
        Me.ForceOutCct1SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct1SB1.valrevexDpMax = 0
        Me.ForceOutCct1SB1.valrevexDpMin = 0
        Me.ForceOutCct1SB1.valrevexDpName = "ForceOutCct1"
        Me.ForceOutCct1SB1.valrevexGrpIndex = 5
        '
        'ForceOutCct2SB1
        '
        Me.ForceOutCct2SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct2SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct2SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct2SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct2SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct2SB1.ItemHeight = 13
        Me.ForceOutCct2SB1.Location = New System.Drawing.Point(184, 98)
        Me.ForceOutCct2SB1.MaxDropDownItems = 15
        Me.ForceOutCct2SB1.Name = "ForceOutCct2SB1"
        Me.ForceOutCct2SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct2SB1.TabIndex = 218
        Me.ForceOutCct2SB1.valrevexDisableText = False
        Me.ForceOutCct2SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct2SB1.valrevexDpMax = 0
        Me.ForceOutCct2SB1.valrevexDpMin = 0
        Me.ForceOutCct2SB1.valrevexDpName = "ForceOutCct2"
        Me.ForceOutCct2SB1.valrevexGrpIndex = 5
        '
        'ForceOutCct4SB1
        '
        Me.ForceOutCct4SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct4SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct4SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct4SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct4SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct4SB1.ItemHeight = 13
        Me.ForceOutCct4SB1.Location = New System.Drawing.Point(360, 98)
        Me.ForceOutCct4SB1.MaxDropDownItems = 15
        Me.ForceOutCct4SB1.Name = "ForceOutCct4SB1"
        Me.ForceOutCct4SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct4SB1.TabIndex = 220
        Me.ForceOutCct4SB1.valrevexDisableText = False
        Me.ForceOutCct4SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct4SB1.valrevexDpMax = 0
        Me.ForceOutCct4SB1.valrevexDpMin = 0
        Me.ForceOutCct4SB1.valrevexDpName = "ForceOutCct4"
        Me.ForceOutCct4SB1.valrevexGrpIndex = 5
        '
        'LOSState1SB1
        '
        Me.LOSState1SB1.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState1SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState1SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState1SB1.ForeColor = System.Drawing.Color.Black
        Me.LOSState1SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState1SB1.ItemHeight = 13
        Me.LOSState1SB1.Location = New System.Drawing.Point(96, 120)
        Me.LOSState1SB1.MaxDropDownItems = 15
        Me.LOSState1SB1.Name = "LOSState1SB1"
        Me.LOSState1SB1.Size = New System.Drawing.Size(85, 21)
        Me.LOSState1SB1.TabIndex = 213
        Me.LOSState1SB1.valrevexDisableText = False
        Me.LOSState1SB1.valrevexDpAdditionalValue = Nothing
        Me.LOSState1SB1.valrevexDpMax = 0
        Me.LOSState1SB1.valrevexDpMin = 0
        Me.LOSState1SB1.valrevexDpName = "LOSState1"
        Me.LOSState1SB1.valrevexGrpIndex = 5
        Me.LOSState1SB1.Visible = False
        '
        'LOSState2SB1
        '
        Me.LOSState2SB1.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState2SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState2SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState2SB1.ForeColor = System.Drawing.Color.Black
        Me.LOSState2SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState2SB1.ItemHeight = 13
        Me.LOSState2SB1.Location = New System.Drawing.Point(184, 120)
        Me.LOSState2SB1.MaxDropDownItems = 15
        Me.LOSState2SB1.Name = "LOSState2SB1"
        Me.LOSState2SB1.Size = New System.Drawing.Size(85, 21)
        Me.LOSState2SB1.TabIndex = 214
        Me.LOSState2SB1.valrevexDisableText = False
        Me.LOSState2SB1.valrevexDpAdditionalValue = Nothing
        Me.LOSState2SB1.valrevexDpMax = 0
        Me.LOSState2SB1.valrevexDpMin = 0
        Me.LOSState2SB1.valrevexDpName = "LOSState2"
        Me.LOSState2SB1.valrevexGrpIndex = 5
        Me.LOSState2SB1.Visible = False
        '
        'LOSState3SB1
        '
        Me.LOSState3SB1.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState3SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState3SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState3SB1.ForeColor = System.Drawing.Color.Black
        Me.LOSState3SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState3SB1.ItemHeight = 13
        Me.LOSState3SB1.Location = New System.Drawing.Point(272, 120)
        Me.LOSState3SB1.MaxDropDownItems = 15
        Me.LOSState3SB1.Name = "LOSState3SB1"
        Me.LOSState3SB1.Size = New System.Drawing.Size(85, 21)
        Me.LOSState3SB1.TabIndex = 215
        Me.LOSState3SB1.valrevexDisableText = False
        Me.LOSState3SB1.valrevexDpAdditionalValue = Nothing
        Me.LOSState3SB1.valrevexDpMax = 0
        Me.LOSState3SB1.valrevexDpMin = 0
        Me.LOSState3SB1.valrevexDpName = "LOSState3"
        Me.LOSState3SB1.valrevexGrpIndex = 5
        Me.LOSState3SB1.Visible = False
        '
        'LOSState4SB1
        '
        Me.LOSState4SB1.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState4SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState4SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState4SB1.ForeColor = System.Drawing.Color.Black
        Me.LOSState4SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.LOSState4SB1.ItemHeight = 13
        Me.LOSState4SB1.Location = New System.Drawing.Point(360, 120)
        Me.LOSState4SB1.MaxDropDownItems = 15
        Me.LOSState4SB1.Name = "LOSState4SB1"
        Me.LOSState4SB1.Size = New System.Drawing.Size(85, 21)
        Me.LOSState4SB1.TabIndex = 216
        Me.LOSState4SB1.valrevexDisableText = False
        Me.LOSState4SB1.valrevexDpAdditionalValue = Nothing
        Me.LOSState4SB1.valrevexDpMax = 0
        Me.LOSState4SB1.valrevexDpMin = 0
        Me.LOSState4SB1.valrevexDpName = "LOSState4"
        Me.LOSState4SB1.valrevexGrpIndex = 5
        Me.LOSState4SB1.Visible = False
        '
        'lblLOSStateSB1
        '
        Me.lblLOSStateSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSStateSB1.Location = New System.Drawing.Point(8, 120)
        Me.lblLOSStateSB1.Name = "lblLOSStateSB1"
        Me.lblLOSStateSB1.Size = New System.Drawing.Size(96, 21)
        Me.lblLOSStateSB1.TabIndex = 212
        Me.lblLOSStateSB1.Text = "LOS State"
        Me.lblLOSStateSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSStateSB1.valrevexDpName = "LOSState1"
        Me.lblLOSStateSB1.valrevexGrpIndex = 5
        Me.lblLOSStateSB1.Visible = False
        '
        'lblCct4
        '
        Me.lblCct4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct4.Location = New System.Drawing.Point(360, 16)
        Me.lblCct4.Name = "lblCct4"
        Me.lblCct4.Size = New System.Drawing.Size(85, 16)
        Me.lblCct4.TabIndex = 148
        Me.lblCct4.Text = "4"
        Me.lblCct4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCct3
        '
        Me.lblCct3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct3.Location = New System.Drawing.Point(272, 16)
        Me.lblCct3.Name = "lblCct3"
        Me.lblCct3.Size = New System.Drawing.Size(85, 16)
        Me.lblCct3.TabIndex = 146
        Me.lblCct3.Text = "3"
        Me.lblCct3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCct2
        '
        Me.lblCct2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct2.Location = New System.Drawing.Point(184, 16)
        Me.lblCct2.Name = "lblCct2"
        Me.lblCct2.Size = New System.Drawing.Size(85, 16)
        Me.lblCct2.TabIndex = 144
        Me.lblCct2.Text = "2"
        Me.lblCct2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCctSB1
        '
        Me.lblCctSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctSB1.Location = New System.Drawing.Point(7, 16)
        Me.lblCctSB1.Name = "lblCctSB1"
        Me.lblCctSB1.Size = New System.Drawing.Size(97, 16)
        Me.lblCctSB1.TabIndex = 142
        Me.lblCctSB1.Text = "Circuit #"
        Me.lblCctSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCct1
        '
        Me.lblCct1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct1.Location = New System.Drawing.Point(96, 16)
        Me.lblCct1.Name = "lblCct1"
        Me.lblCct1.Size = New System.Drawing.Size(85, 16)
        Me.lblCct1.TabIndex = 141
        Me.lblCct1.Text = "1"
        Me.lblCct1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlarm1
        '
        Me.lblAlarm1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarm1.Location = New System.Drawing.Point(7, 76)
        Me.lblAlarm1.Name = "lblAlarm1"
        Me.lblAlarm1.Size = New System.Drawing.Size(96, 21)
        Me.lblAlarm1.TabIndex = 73
        Me.lblAlarm1.Text = "Alarm"
        Me.lblAlarm1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlarm1.valrevexDpName = "AlarmEnableCct1"
        Me.lblAlarm1.valrevexGrpIndex = 5
        '
        'lblCurrentOutput1
        '
        Me.lblCurrentOutput1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentOutput1.Location = New System.Drawing.Point(7, 54)
        Me.lblCurrentOutput1.Name = "lblCurrentOutput1"
        Me.lblCurrentOutput1.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentOutput1.TabIndex = 72
        Me.lblCurrentOutput1.Text = "Unit Output"
        Me.lblCurrentOutput1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentOutput1.valrevexDpName = "CurrOutputCct1"
        Me.lblCurrentOutput1.valrevexGrpIndex = 5
        '
        'lblCurrentInput1
        '
        Me.lblCurrentInput1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentInput1.Location = New System.Drawing.Point(7, 32)
        Me.lblCurrentInput1.Name = "lblCurrentInput1"
        Me.lblCurrentInput1.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentInput1.TabIndex = 71
        Me.lblCurrentInput1.Text = "Unit Input"
        Me.lblCurrentInput1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentInput1.valrevexDpName = "CurrentInput"
        Me.lblCurrentInput1.valrevexGrpIndex = 5
        '
        'lblForce1
        '
        Me.lblForce1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce1.Location = New System.Drawing.Point(7, 98)
        Me.lblForce1.Name = "lblForce1"
        Me.lblForce1.Size = New System.Drawing.Size(96, 21)
        Me.lblForce1.TabIndex = 74
        Me.lblForce1.Text = "Force"
        Me.lblForce1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce1.valrevexDpName = "ForceInCct1"
        Me.lblForce1.valrevexGrpIndex = 5
        '
        'ForceInCct3SB1
        '
        Me.ForceInCct3SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct3SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct3SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct3SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct3SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceInCct3SB1.ItemHeight = 13
        Me.ForceInCct3SB1.Location = New System.Drawing.Point(272, 98)
        Me.ForceInCct3SB1.MaxDropDownItems = 15
        Me.ForceInCct3SB1.Name = "ForceInCct3SB1"
        Me.ForceInCct3SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct3SB1.TabIndex = 155
        Me.ForceInCct3SB1.valrevexDisableText = False
        Me.ForceInCct3SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct3SB1.valrevexDpMax = 0
        Me.ForceInCct3SB1.valrevexDpMin = 0
        Me.ForceInCct3SB1.valrevexDpName = "ForceInCct3"
        Me.ForceInCct3SB1.valrevexGrpIndex = 5
        '
        'ForceOutCct3SB1
        '
        Me.ForceOutCct3SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct3SB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct3SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct3SB1.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct3SB1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceOutCct3SB1.ItemHeight = 13
        Me.ForceOutCct3SB1.Location = New System.Drawing.Point(272, 98)
        Me.ForceOutCct3SB1.MaxDropDownItems = 15
        Me.ForceOutCct3SB1.Name = "ForceOutCct3SB1"
        Me.ForceOutCct3SB1.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct3SB1.TabIndex = 219
        Me.ForceOutCct3SB1.valrevexDisableText = False
        Me.ForceOutCct3SB1.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct3SB1.valrevexDpMax = 0
        Me.ForceOutCct3SB1.valrevexDpMin = 0
        Me.ForceOutCct3SB1.valrevexDpName = "ForceOutCct3"
        Me.ForceOutCct3SB1.valrevexGrpIndex = 5
        '
        'grbSBPacketStatus1
        '
        Me.grbSBPacketStatus1.Controls.Add(Me.LosDelaySB1)
        Me.grbSBPacketStatus1.Controls.Add(Me.LOSAlertSB1)
        Me.grbSBPacketStatus1.Controls.Add(Me.lblLOSAlertSB1)
        Me.grbSBPacketStatus1.Controls.Add(Me.AgeSBCio1)
        Me.grbSBPacketStatus1.Controls.Add(Me.EchoVportSBCio1)
        Me.grbSBPacketStatus1.Controls.Add(Me.EchoVnaSBCio1)
        Me.grbSBPacketStatus1.Controls.Add(Me.PeriodSBCio1)
        Me.grbSBPacketStatus1.Controls.Add(Me.lblLosDelaySB1)
        Me.grbSBPacketStatus1.Controls.Add(Me.lblPeriodSBCio1)
        Me.grbSBPacketStatus1.Controls.Add(Me.lblEchoVnaSBCio1)
        Me.grbSBPacketStatus1.Controls.Add(Me.lblAgeSBCio1)
        Me.grbSBPacketStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSBPacketStatus1.Location = New System.Drawing.Point(1, 52)
        Me.grbSBPacketStatus1.Name = "grbSBPacketStatus1"
        Me.grbSBPacketStatus1.Size = New System.Drawing.Size(453, 91)
        Me.grbSBPacketStatus1.TabIndex = 286
        Me.grbSBPacketStatus1.TabStop = False
        Me.grbSBPacketStatus1.Text = "Packet Status"
        Me.grbSBPacketStatus1.Visible = False
        '
        'LosDelaySB1
        '
        Me.LosDelaySB1.BackColor = System.Drawing.SystemColors.Window
        Me.LosDelaySB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LosDelaySB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LosDelaySB1.ForeColor = System.Drawing.Color.Black
        Me.LosDelaySB1.FormatToType = valrevexComboBox.FormatType.None
        Me.LosDelaySB1.ItemHeight = 13
        Me.LosDelaySB1.Location = New System.Drawing.Point(328, 40)
        Me.LosDelaySB1.MaxDropDownItems = 15
        Me.LosDelaySB1.Name = "LosDelaySB1"
        Me.LosDelaySB1.Size = New System.Drawing.Size(100, 21)
        Me.LosDelaySB1.TabIndex = 288
        Me.LosDelaySB1.valrevexDisableText = False
        Me.LosDelaySB1.valrevexDpAdditionalValue = Nothing
        Me.LosDelaySB1.valrevexDpMax = 0
        Me.LosDelaySB1.valrevexDpMin = 0
        Me.LosDelaySB1.valrevexDpName = "LosDelay"
        Me.LosDelaySB1.valrevexGrpIndex = 5
        '
        'LOSAlertSB1
        '
        Me.LOSAlertSB1.BackColor = System.Drawing.SystemColors.Control
        Me.LOSAlertSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LOSAlertSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSAlertSB1.ForeColor = System.Drawing.Color.Black
        Me.LOSAlertSB1.FormatToType = valrevexLabel.FormatType.None
        Me.LOSAlertSB1.Location = New System.Drawing.Point(328, 16)
        Me.LOSAlertSB1.Name = "LOSAlertSB1"
        Me.LOSAlertSB1.Size = New System.Drawing.Size(100, 21)
        Me.LOSAlertSB1.TabIndex = 287
        Me.LOSAlertSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LOSAlertSB1.valrevexDisableBackColor = False
        Me.LOSAlertSB1.valrevexDisableText = False
        Me.LOSAlertSB1.valrevexDpName = "LOSAlert"
        Me.LOSAlertSB1.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB1
        '
        Me.lblLOSAlertSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSAlertSB1.Location = New System.Drawing.Point(248, 16)
        Me.lblLOSAlertSB1.Name = "lblLOSAlertSB1"
        Me.lblLOSAlertSB1.Size = New System.Drawing.Size(88, 21)
        Me.lblLOSAlertSB1.TabIndex = 286
        Me.lblLOSAlertSB1.Text = "LOS Status"
        Me.lblLOSAlertSB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSAlertSB1.valrevexDpName = "LOSAlert"
        Me.lblLOSAlertSB1.valrevexGrpIndex = 5
        '
        'AgeSBCio1
        '
        Me.AgeSBCio1.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSBCio1.ForeColor = System.Drawing.Color.Black
        Me.AgeSBCio1.FormatToType = valrevexLabel.FormatType.None
        Me.AgeSBCio1.Location = New System.Drawing.Point(96, 39)
        Me.AgeSBCio1.Name = "AgeSBCio1"
        Me.AgeSBCio1.Size = New System.Drawing.Size(100, 21)
        Me.AgeSBCio1.TabIndex = 285
        Me.AgeSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSBCio1.valrevexDisableBackColor = False
        Me.AgeSBCio1.valrevexDisableText = False
        Me.AgeSBCio1.valrevexDpArrayIndex = 2
        Me.AgeSBCio1.valrevexDpName = "Age"
        Me.AgeSBCio1.valrevexGrpIndex = 4
        '
        'EchoVportSBCio1
        '
        Me.EchoVportSBCio1.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSBCio1.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSBCio1.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVportSBCio1.Location = New System.Drawing.Point(148, 16)
        Me.EchoVportSBCio1.Name = "EchoVportSBCio1"
        Me.EchoVportSBCio1.Size = New System.Drawing.Size(48, 21)
        Me.EchoVportSBCio1.TabIndex = 283
        Me.EchoVportSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSBCio1.valrevexDisableBackColor = False
        Me.EchoVportSBCio1.valrevexDisableText = False
        Me.EchoVportSBCio1.valrevexDpArrayIndex = 2
        Me.EchoVportSBCio1.valrevexDpName = "EchoVport"
        Me.EchoVportSBCio1.valrevexGrpIndex = 4
        '
        'EchoVnaSBCio1
        '
        Me.EchoVnaSBCio1.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSBCio1.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSBCio1.FormatToType = valrevexLabel.FormatType.None
        Me.EchoVnaSBCio1.Location = New System.Drawing.Point(96, 16)
        Me.EchoVnaSBCio1.Name = "EchoVnaSBCio1"
        Me.EchoVnaSBCio1.Size = New System.Drawing.Size(48, 21)
        Me.EchoVnaSBCio1.TabIndex = 282
        Me.EchoVnaSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSBCio1.valrevexDisableBackColor = False
        Me.EchoVnaSBCio1.valrevexDisableText = False
        Me.EchoVnaSBCio1.valrevexDpArrayIndex = 2
        Me.EchoVnaSBCio1.valrevexDpName = "EchoVna"
        Me.EchoVnaSBCio1.valrevexGrpIndex = 4
        '
        'PeriodSBCio1
        '
        Me.PeriodSBCio1.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSBCio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSBCio1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSBCio1.ForeColor = System.Drawing.Color.Black
        Me.PeriodSBCio1.FormatToType = valrevexLabel.FormatType.None
        Me.PeriodSBCio1.Location = New System.Drawing.Point(96, 62)
        Me.PeriodSBCio1.Name = "PeriodSBCio1"
        Me.PeriodSBCio1.Size = New System.Drawing.Size(100, 21)
        Me.PeriodSBCio1.TabIndex = 213
        Me.PeriodSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSBCio1.valrevexDisableBackColor = False
        Me.PeriodSBCio1.valrevexDisableText = False
        Me.PeriodSBCio1.valrevexDpArrayIndex = 2
        Me.PeriodSBCio1.valrevexDpName = "Period"
        Me.PeriodSBCio1.valrevexGrpIndex = 4
        '
        'lblLosDelaySB1
        '
        Me.lblLosDelaySB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLosDelaySB1.Location = New System.Drawing.Point(248, 40)
        Me.lblLosDelaySB1.Name = "lblLosDelaySB1"
        Me.lblLosDelaySB1.Size = New System.Drawing.Size(96, 21)
        Me.lblLosDelaySB1.TabIndex = 69
        Me.lblLosDelaySB1.Text = "LOS @"
        Me.lblLosDelaySB1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLosDelaySB1.valrevexDpName = "LosDelay"
        Me.lblLosDelaySB1.valrevexGrpIndex = 5
        '
        'lblPeriodSBCio1
        '
        Me.lblPeriodSBCio1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSBCio1.Location = New System.Drawing.Point(8, 62)
        Me.lblPeriodSBCio1.Name = "lblPeriodSBCio1"
        Me.lblPeriodSBCio1.Size = New System.Drawing.Size(121, 21)
        Me.lblPeriodSBCio1.TabIndex = 68
        Me.lblPeriodSBCio1.Text = "Period"
        Me.lblPeriodSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodSBCio1.valrevexDpName = "Period"
        Me.lblPeriodSBCio1.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio1
        '
        Me.lblEchoVnaSBCio1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSBCio1.Location = New System.Drawing.Point(8, 16)
        Me.lblEchoVnaSBCio1.Name = "lblEchoVnaSBCio1"
        Me.lblEchoVnaSBCio1.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSBCio1.TabIndex = 281
        Me.lblEchoVnaSBCio1.Text = "Last From"
        Me.lblEchoVnaSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSBCio1.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSBCio1.valrevexGrpIndex = 4
        '
        'lblAgeSBCio1
        '
        Me.lblAgeSBCio1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio1.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio1.Name = "lblAgeSBCio1"
        Me.lblAgeSBCio1.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio1.TabIndex = 284
        Me.lblAgeSBCio1.Text = "Age"
        Me.lblAgeSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSBCio1.valrevexDpName = "Age"
        Me.lblAgeSBCio1.valrevexGrpIndex = 4
        '
        'tpCIOSB2
        '
        Me.tpCIOSB2.Controls.Add(Me.grbDeglitchSetup2)
        Me.tpCIOSB2.Controls.Add(Me.grbCctSetup2)
        Me.tpCIOSB2.Controls.Add(Me.grbInterfaceSB2)
        Me.tpCIOSB2.Controls.Add(Me.grbSBPacketStatus2)
        Me.tpCIOSB2.Location = New System.Drawing.Point(4, 4)
        Me.tpCIOSB2.Name = "tpCIOSB2"
        Me.tpCIOSB2.Size = New System.Drawing.Size(456, 313)
        Me.tpCIOSB2.TabIndex = 1
        Me.tpCIOSB2.Text = "Sub Board 2"
        Me.tpCIOSB2.Visible = False
        '
        'grbDeglitchSetup2
        '
        Me.grbDeglitchSetup2.Controls.Add(Me.grbUpdatePeriodSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.XTimeSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.UpdateOnNewSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.UpdateOnPollSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.UpdatePeriodicSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.lblXTimeSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.lblUpdateOnPollSB2)
        Me.grbDeglitchSetup2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeglitchSetup2.Location = New System.Drawing.Point(1, 40)
        Me.grbDeglitchSetup2.Name = "grbDeglitchSetup2"
        Me.grbDeglitchSetup2.Size = New System.Drawing.Size(453, 114)
        Me.grbDeglitchSetup2.TabIndex = 291
        Me.grbDeglitchSetup2.TabStop = False
        Me.grbDeglitchSetup2.Text = "Deglitch Setup"
        Me.grbDeglitchSetup2.Visible = False
        '
        'grbUpdatePeriodSB2
        '
        Me.grbUpdatePeriodSB2.Controls.Add(Me.pUpdatePeriodSB2)
        Me.grbUpdatePeriodSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUpdatePeriodSB2.Location = New System.Drawing.Point(224, 64)
        Me.grbUpdatePeriodSB2.Name = "grbUpdatePeriodSB2"
        Me.grbUpdatePeriodSB2.Size = New System.Drawing.Size(224, 46)
        Me.grbUpdatePeriodSB2.TabIndex = 290
        Me.grbUpdatePeriodSB2.TabStop = False
        Me.grbUpdatePeriodSB2.Visible = False
        '
        'pUpdatePeriodSB2
        '
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb1SB2)
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb2SB2)
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb3SB2)
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb4SB2)
        Me.pUpdatePeriodSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pUpdatePeriodSB2.Location = New System.Drawing.Point(5, 8)
        Me.pUpdatePeriodSB2.Name = "pUpdatePeriodSB2"
    End Sub

End Class
