Imports ValrevexControls.valrevexControlV2

Partial Public Class VIDEO_I
Inherits UnitBaseControl

<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart12()
    '
    'BitRateSB2
    '
    Me.BitRateSB2.TabIndex = 156
    Me.BitRateSB2.valrevexDisableText = False
    Me.BitRateSB2.valrevexDpAdditionalValue = Nothing
    Me.BitRateSB2.valrevexDpArrayIndex = 3
    Me.BitRateSB2.valrevexDpMax = 0
    Me.BitRateSB2.valrevexDpMin = 0
    Me.BitRateSB2.valrevexDpName = "BitRate"
    Me.BitRateSB2.valrevexGrpIndex = 4
    '
    'BitRateSB3
    '
    Me.BitRateSB3.BackColor = System.Drawing.SystemColors.Window
    Me.BitRateSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BitRateSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BitRateSB3.ForeColor = System.Drawing.Color.Black
    Me.BitRateSB3.FormatToType = valrevexComboBox.FormatType.none
    Me.BitRateSB3.ItemHeight = 13
    Me.BitRateSB3.Location = New System.Drawing.Point(280, 62)
    Me.BitRateSB3.MaxDropDownItems = 15
    Me.BitRateSB3.Name = "BitRateSB3"
    Me.BitRateSB3.Size = New System.Drawing.Size(96, 21)
    Me.BitRateSB3.TabIndex = 157
    Me.BitRateSB3.valrevexDisableText = False
    Me.BitRateSB3.valrevexDpAdditionalValue = Nothing
    Me.BitRateSB3.valrevexDpArrayIndex = 4
    Me.BitRateSB3.valrevexDpMax = 0
    Me.BitRateSB3.valrevexDpMin = 0
    Me.BitRateSB3.valrevexDpName = "BitRate"
    Me.BitRateSB3.valrevexGrpIndex = 4
    '
    'BitRateSB4
    '
    Me.BitRateSB4.BackColor = System.Drawing.SystemColors.Window
    Me.BitRateSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.BitRateSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BitRateSB4.ForeColor = System.Drawing.Color.Black
    Me.BitRateSB4.FormatToType = valrevexComboBox.FormatType.none
    Me.BitRateSB4.ItemHeight = 13
    Me.BitRateSB4.Location = New System.Drawing.Point(380, 62)
    Me.BitRateSB4.MaxDropDownItems = 15
    Me.BitRateSB4.Name = "BitRateSB4"
    Me.BitRateSB4.Size = New System.Drawing.Size(96, 21)
    Me.BitRateSB4.TabIndex = 158
    Me.BitRateSB4.valrevexDisableText = False
    Me.BitRateSB4.valrevexDpAdditionalValue = Nothing
    Me.BitRateSB4.valrevexDpArrayIndex = 5
    Me.BitRateSB4.valrevexDpMax = 0
    Me.BitRateSB4.valrevexDpMin = 0
    Me.BitRateSB4.valrevexDpName = "BitRate"
    Me.BitRateSB4.valrevexGrpIndex = 4
    '
    'ParitySB1
    '
    Me.ParitySB1.BackColor = System.Drawing.SystemColors.Window
    Me.ParitySB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParitySB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParitySB1.ForeColor = System.Drawing.Color.Black
    Me.ParitySB1.FormatToType = valrevexComboBox.FormatType.none
    Me.ParitySB1.ItemHeight = 13
    Me.ParitySB1.Location = New System.Drawing.Point(80, 84)
    Me.ParitySB1.MaxDropDownItems = 15
    Me.ParitySB1.Name = "ParitySB1"
    Me.ParitySB1.Size = New System.Drawing.Size(57, 21)
    Me.ParitySB1.TabIndex = 140
    Me.ParitySB1.valrevexDisableText = False
    Me.ParitySB1.valrevexDpAdditionalValue = Nothing
    Me.ParitySB1.valrevexDpArrayIndex = 2
    Me.ParitySB1.valrevexDpMax = 0
    Me.ParitySB1.valrevexDpMin = 0
    Me.ParitySB1.valrevexDpName = "Parity"
    Me.ParitySB1.valrevexGrpIndex = 4
    '
    'ParitySB3
    '
    Me.ParitySB3.BackColor = System.Drawing.SystemColors.Window
    Me.ParitySB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParitySB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParitySB3.ForeColor = System.Drawing.Color.Black
    Me.ParitySB3.FormatToType = valrevexComboBox.FormatType.none
    Me.ParitySB3.ItemHeight = 13
    Me.ParitySB3.Location = New System.Drawing.Point(280, 84)
    Me.ParitySB3.MaxDropDownItems = 15
    Me.ParitySB3.Name = "ParitySB3"
    Me.ParitySB3.Size = New System.Drawing.Size(57, 21)
    Me.ParitySB3.TabIndex = 142
    Me.ParitySB3.valrevexDisableText = False
    Me.ParitySB3.valrevexDpAdditionalValue = Nothing
    Me.ParitySB3.valrevexDpArrayIndex = 4
    Me.ParitySB3.valrevexDpMax = 0
    Me.ParitySB3.valrevexDpMin = 0
    Me.ParitySB3.valrevexDpName = "Parity"
    Me.ParitySB3.valrevexGrpIndex = 4
    '
    'ParitySB2
    '
    Me.ParitySB2.BackColor = System.Drawing.SystemColors.Window
    Me.ParitySB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParitySB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParitySB2.ForeColor = System.Drawing.Color.Black
    Me.ParitySB2.FormatToType = valrevexComboBox.FormatType.none
    Me.ParitySB2.ItemHeight = 13
    Me.ParitySB2.Location = New System.Drawing.Point(180, 84)
    Me.ParitySB2.MaxDropDownItems = 15
    Me.ParitySB2.Name = "ParitySB2"
    Me.ParitySB2.Size = New System.Drawing.Size(57, 21)
    Me.ParitySB2.TabIndex = 141
    Me.ParitySB2.valrevexDisableText = False
    Me.ParitySB2.valrevexDpAdditionalValue = Nothing
    Me.ParitySB2.valrevexDpArrayIndex = 3
    Me.ParitySB2.valrevexDpMax = 0
    Me.ParitySB2.valrevexDpMin = 0
    Me.ParitySB2.valrevexDpName = "Parity"
    Me.ParitySB2.valrevexGrpIndex = 4
    '
    'ParitySB4
    '
    Me.ParitySB4.BackColor = System.Drawing.SystemColors.Window
    Me.ParitySB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParitySB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParitySB4.ForeColor = System.Drawing.Color.Black
    Me.ParitySB4.FormatToType = valrevexComboBox.FormatType.none
    Me.ParitySB4.ItemHeight = 13
    Me.ParitySB4.Location = New System.Drawing.Point(380, 84)
    Me.ParitySB4.MaxDropDownItems = 15
    Me.ParitySB4.Name = "ParitySB4"
    Me.ParitySB4.Size = New System.Drawing.Size(57, 21)
    Me.ParitySB4.TabIndex = 143
    Me.ParitySB4.valrevexDisableText = False
    Me.ParitySB4.valrevexDpAdditionalValue = Nothing
    Me.ParitySB4.valrevexDpArrayIndex = 5
    Me.ParitySB4.valrevexDpMax = 0
    Me.ParitySB4.valrevexDpMin = 0
    Me.ParitySB4.valrevexDpName = "Parity"
    Me.ParitySB4.valrevexGrpIndex = 4
    '
    'ParityStopBitsSB1
    '
    Me.ParityStopBitsSB1.BackColor = System.Drawing.SystemColors.Window
    Me.ParityStopBitsSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParityStopBitsSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityStopBitsSB1.ForeColor = System.Drawing.Color.Black
    Me.ParityStopBitsSB1.FormatToType = valrevexComboBox.FormatType.none
    Me.ParityStopBitsSB1.ItemHeight = 13
    Me.ParityStopBitsSB1.Location = New System.Drawing.Point(137, 84)
    Me.ParityStopBitsSB1.MaxDropDownItems = 15
    Me.ParityStopBitsSB1.Name = "ParityStopBitsSB1"
    Me.ParityStopBitsSB1.Size = New System.Drawing.Size(38, 21)
    Me.ParityStopBitsSB1.TabIndex = 200
    Me.ParityStopBitsSB1.valrevexDisableText = False
    Me.ParityStopBitsSB1.valrevexDpAdditionalValue = Nothing
    Me.ParityStopBitsSB1.valrevexDpArrayIndex = 2
    Me.ParityStopBitsSB1.valrevexDpMax = 0
    Me.ParityStopBitsSB1.valrevexDpMin = 0
    Me.ParityStopBitsSB1.valrevexDpName = "ParityStopBits"
    Me.ParityStopBitsSB1.valrevexGrpIndex = 4
    '
    'ParityStopBitsSB2
    '
    Me.ParityStopBitsSB2.BackColor = System.Drawing.SystemColors.Window
    Me.ParityStopBitsSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParityStopBitsSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityStopBitsSB2.ForeColor = System.Drawing.Color.Black
    Me.ParityStopBitsSB2.FormatToType = valrevexComboBox.FormatType.none
    Me.ParityStopBitsSB2.ItemHeight = 13
    Me.ParityStopBitsSB2.Location = New System.Drawing.Point(237, 84)
    Me.ParityStopBitsSB2.MaxDropDownItems = 15
    Me.ParityStopBitsSB2.Name = "ParityStopBitsSB2"
    Me.ParityStopBitsSB2.Size = New System.Drawing.Size(38, 21)
    Me.ParityStopBitsSB2.TabIndex = 201
    Me.ParityStopBitsSB2.valrevexDisableText = False
    Me.ParityStopBitsSB2.valrevexDpAdditionalValue = Nothing
    Me.ParityStopBitsSB2.valrevexDpArrayIndex = 3
    Me.ParityStopBitsSB2.valrevexDpMax = 0
    Me.ParityStopBitsSB2.valrevexDpMin = 0
    Me.ParityStopBitsSB2.valrevexDpName = "ParityStopBits"
    Me.ParityStopBitsSB2.valrevexGrpIndex = 4
    '
    'ParityStopBitsSB3
    '
    Me.ParityStopBitsSB3.BackColor = System.Drawing.SystemColors.Window
    Me.ParityStopBitsSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParityStopBitsSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityStopBitsSB3.ForeColor = System.Drawing.Color.Black
    Me.ParityStopBitsSB3.FormatToType = valrevexComboBox.FormatType.none
    Me.ParityStopBitsSB3.ItemHeight = 13
    Me.ParityStopBitsSB3.Location = New System.Drawing.Point(338, 84)
    Me.ParityStopBitsSB3.MaxDropDownItems = 15
    Me.ParityStopBitsSB3.Name = "ParityStopBitsSB3"
    Me.ParityStopBitsSB3.Size = New System.Drawing.Size(38, 21)
    Me.ParityStopBitsSB3.TabIndex = 202
    Me.ParityStopBitsSB3.valrevexDisableText = False
    Me.ParityStopBitsSB3.valrevexDpAdditionalValue = Nothing
    Me.ParityStopBitsSB3.valrevexDpArrayIndex = 4
    Me.ParityStopBitsSB3.valrevexDpMax = 0
    Me.ParityStopBitsSB3.valrevexDpMin = 0
    Me.ParityStopBitsSB3.valrevexDpName = "ParityStopBits"
    Me.ParityStopBitsSB3.valrevexGrpIndex = 4
    '
    'ParityStopBitsSB4
    '
    Me.ParityStopBitsSB4.BackColor = System.Drawing.SystemColors.Window
    Me.ParityStopBitsSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.ParityStopBitsSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityStopBitsSB4.ForeColor = System.Drawing.Color.Black
    Me.ParityStopBitsSB4.FormatToType = valrevexComboBox.FormatType.none
    Me.ParityStopBitsSB4.ItemHeight = 13
    Me.ParityStopBitsSB4.Location = New System.Drawing.Point(438, 84)
    Me.ParityStopBitsSB4.MaxDropDownItems = 15
    Me.ParityStopBitsSB4.Name = "ParityStopBitsSB4"
    Me.ParityStopBitsSB4.Size = New System.Drawing.Size(38, 21)
    Me.ParityStopBitsSB4.TabIndex = 203
    Me.ParityStopBitsSB4.valrevexDisableText = False
    Me.ParityStopBitsSB4.valrevexDpAdditionalValue = Nothing
    Me.ParityStopBitsSB4.valrevexDpArrayIndex = 5
    Me.ParityStopBitsSB4.valrevexDpMax = 0
    Me.ParityStopBitsSB4.valrevexDpMin = 0
    Me.ParityStopBitsSB4.valrevexDpName = "ParityStopBits"
    Me.ParityStopBitsSB4.valrevexGrpIndex = 4
    '
    'ParityErrorCountSB1
    '
    Me.ParityErrorCountSB1.BackColor = System.Drawing.SystemColors.Control
    Me.ParityErrorCountSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.ParityErrorCountSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityErrorCountSB1.ForeColor = System.Drawing.Color.Black
    Me.ParityErrorCountSB1.FormatToType = valrevexLabel.FormatType.none
    Me.ParityErrorCountSB1.Location = New System.Drawing.Point(80, 106)
    Me.ParityErrorCountSB1.Name = "ParityErrorCountSB1"
    Me.ParityErrorCountSB1.Size = New System.Drawing.Size(96, 21)
    Me.ParityErrorCountSB1.TabIndex = 77
    Me.ParityErrorCountSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ParityErrorCountSB1.valrevexDisableBackColor = False
    Me.ParityErrorCountSB1.valrevexDisableText = False
    Me.ParityErrorCountSB1.valrevexDpArrayIndex = 2
    Me.ParityErrorCountSB1.valrevexDpName = "ParityErrorCount"
    Me.ParityErrorCountSB1.valrevexGrpIndex = 4
    '
    'ParityErrorCountSB2
    '
    Me.ParityErrorCountSB2.BackColor = System.Drawing.SystemColors.Control
    Me.ParityErrorCountSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.ParityErrorCountSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityErrorCountSB2.ForeColor = System.Drawing.Color.Black
    Me.ParityErrorCountSB2.FormatToType = valrevexLabel.FormatType.none
    Me.ParityErrorCountSB2.Location = New System.Drawing.Point(180, 106)
    Me.ParityErrorCountSB2.Name = "ParityErrorCountSB2"
    Me.ParityErrorCountSB2.Size = New System.Drawing.Size(96, 21)
    Me.ParityErrorCountSB2.TabIndex = 92
    Me.ParityErrorCountSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ParityErrorCountSB2.valrevexDisableBackColor = False
    Me.ParityErrorCountSB2.valrevexDisableText = False
    Me.ParityErrorCountSB2.valrevexDpArrayIndex = 3
    Me.ParityErrorCountSB2.valrevexDpName = "ParityErrorCount"
    Me.ParityErrorCountSB2.valrevexGrpIndex = 4
    '
    'ParityErrorCountSB3
    '
    Me.ParityErrorCountSB3.BackColor = System.Drawing.SystemColors.Control
    Me.ParityErrorCountSB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.ParityErrorCountSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityErrorCountSB3.ForeColor = System.Drawing.Color.Black
    Me.ParityErrorCountSB3.FormatToType = valrevexLabel.FormatType.none
    Me.ParityErrorCountSB3.Location = New System.Drawing.Point(280, 106)
    Me.ParityErrorCountSB3.Name = "ParityErrorCountSB3"
    Me.ParityErrorCountSB3.Size = New System.Drawing.Size(96, 21)
    Me.ParityErrorCountSB3.TabIndex = 107
    Me.ParityErrorCountSB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ParityErrorCountSB3.valrevexDisableBackColor = False
    Me.ParityErrorCountSB3.valrevexDisableText = False
    Me.ParityErrorCountSB3.valrevexDpArrayIndex = 4
    Me.ParityErrorCountSB3.valrevexDpName = "ParityErrorCount"
    Me.ParityErrorCountSB3.valrevexGrpIndex = 4
    '
    'ParityErrorCountSB4
    '
    Me.ParityErrorCountSB4.BackColor = System.Drawing.SystemColors.Control
    Me.ParityErrorCountSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.ParityErrorCountSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ParityErrorCountSB4.ForeColor = System.Drawing.Color.Black
    Me.ParityErrorCountSB4.FormatToType = valrevexLabel.FormatType.none
    Me.ParityErrorCountSB4.Location = New System.Drawing.Point(380, 106)
    Me.ParityErrorCountSB4.Name = "ParityErrorCountSB4"
    Me.ParityErrorCountSB4.Size = New System.Drawing.Size(96, 21)
    Me.ParityErrorCountSB4.TabIndex = 122
    Me.ParityErrorCountSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ParityErrorCountSB4.valrevexDisableBackColor = False
    Me.ParityErrorCountSB4.valrevexDisableText = False
    Me.ParityErrorCountSB4.valrevexDpArrayIndex = 5
    Me.ParityErrorCountSB4.valrevexDpName = "ParityErrorCount"
    Me.ParityErrorCountSB4.valrevexGrpIndex = 4
    '
    'TimeoutSB1
    '
    Me.TimeoutSB1.BackColor = System.Drawing.SystemColors.Window
    Me.TimeoutSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.TimeoutSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TimeoutSB1.ForeColor = System.Drawing.Color.Black
    Me.TimeoutSB1.FormatToType = valrevexComboBox.FormatType.none
    Me.TimeoutSB1.ItemHeight = 13
    Me.TimeoutSB1.Location = New System.Drawing.Point(80, 141)
    Me.TimeoutSB1.MaxDropDownItems = 15
    Me.TimeoutSB1.Name = "TimeoutSB1"
    Me.TimeoutSB1.Size = New System.Drawing.Size(96, 21)
    Me.TimeoutSB1.TabIndex = 159
    Me.TimeoutSB1.valrevexDisableText = False
    Me.TimeoutSB1.valrevexDpAdditionalValue = Nothing
    Me.TimeoutSB1.valrevexDpArrayIndex = 2
    Me.TimeoutSB1.valrevexDpMax = 0
    Me.TimeoutSB1.valrevexDpMin = 0
    Me.TimeoutSB1.valrevexDpName = "Timeout"
    Me.TimeoutSB1.valrevexGrpIndex = 4
    '
    'TimeoutSB2
    '
    Me.TimeoutSB2.BackColor = System.Drawing.SystemColors.Window
    Me.TimeoutSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.TimeoutSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TimeoutSB2.ForeColor = System.Drawing.Color.Black
    Me.TimeoutSB2.FormatToType = valrevexComboBox.FormatType.none
    Me.TimeoutSB2.ItemHeight = 13
    Me.TimeoutSB2.Location = New System.Drawing.Point(180, 141)
    Me.TimeoutSB2.MaxDropDownItems = 15
    Me.TimeoutSB2.Name = "TimeoutSB2"
    Me.TimeoutSB2.Size = New System.Drawing.Size(96, 21)
    Me.TimeoutSB2.TabIndex = 160
    Me.TimeoutSB2.valrevexDisableText = False
    Me.TimeoutSB2.valrevexDpAdditionalValue = Nothing
    Me.TimeoutSB2.valrevexDpArrayIndex = 3
    Me.TimeoutSB2.valrevexDpMax = 0
    Me.TimeoutSB2.valrevexDpMin = 0
    Me.TimeoutSB2.valrevexDpName = "Timeout"
    Me.TimeoutSB2.valrevexGrpIndex = 4
    '
    'TimeoutSB3
    '
    Me.TimeoutSB3.BackColor = System.Drawing.SystemColors.Window
    Me.TimeoutSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.TimeoutSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TimeoutSB3.ForeColor = System.Drawing.Color.Black
    Me.TimeoutSB3.FormatToType = valrevexComboBox.FormatType.none
    Me.TimeoutSB3.ItemHeight = 13
    Me.TimeoutSB3.Location = New System.Drawing.Point(280, 141)
    Me.TimeoutSB3.MaxDropDownItems = 15
    Me.TimeoutSB3.Name = "TimeoutSB3"
    Me.TimeoutSB3.Size = New System.Drawing.Size(96, 21)
    Me.TimeoutSB3.TabIndex = 161
    Me.TimeoutSB3.valrevexDisableText = False
    Me.TimeoutSB3.valrevexDpAdditionalValue = Nothing
    Me.TimeoutSB3.valrevexDpArrayIndex = 4
    Me.TimeoutSB3.valrevexDpMax = 0
    Me.TimeoutSB3.valrevexDpMin = 0
    Me.TimeoutSB3.valrevexDpName = "Timeout"
    Me.TimeoutSB3.valrevexGrpIndex = 4
    '
    'TimeoutSB4
    '
    Me.TimeoutSB4.BackColor = System.Drawing.SystemColors.Window
    Me.TimeoutSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.TimeoutSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TimeoutSB4.ForeColor = System.Drawing.Color.Black
    Me.TimeoutSB4.FormatToType = valrevexComboBox.FormatType.none
    Me.TimeoutSB4.ItemHeight = 13
    Me.TimeoutSB4.Location = New System.Drawing.Point(380, 141)
    Me.TimeoutSB4.MaxDropDownItems = 15
    Me.TimeoutSB4.Name = "TimeoutSB4"
    Me.TimeoutSB4.Size = New System.Drawing.Size(96, 21)
    Me.TimeoutSB4.TabIndex = 162
    Me.TimeoutSB4.valrevexDisableText = False
    Me.TimeoutSB4.valrevexDpAdditionalValue = Nothing
    Me.TimeoutSB4.valrevexDpArrayIndex = 5
    Me.TimeoutSB4.valrevexDpMax = 0
    Me.TimeoutSB4.valrevexDpMin = 0
    Me.TimeoutSB4.valrevexDpName = "Timeout"
    Me.TimeoutSB4.valrevexGrpIndex = 4
    '
    'DataOutSB1
    '
    Me.DataOutSB1.BackColor = System.Drawing.SystemColors.Window
    Me.DataOutSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.DataOutSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DataOutSB1.ForeColor = System.Drawing.Color.Black
    Me.DataOutSB1.FormatToType = valrevexComboBox.FormatType.none
    Me.DataOutSB1.ItemHeight = 13
    Me.DataOutSB1.Location = New System.Drawing.Point(80, 163)
    Me.DataOutSB1.MaxDropDownItems = 15
    Me.DataOutSB1.Name = "DataOutSB1"
    Me.DataOutSB1.Size = New System.Drawing.Size(96, 21)
    Me.DataOutSB1.TabIndex = 175
    Me.DataOutSB1.valrevexDisableText = False
    Me.DataOutSB1.valrevexDpAdditionalValue = Nothing
    Me.DataOutSB1.valrevexDpArrayIndex = 2
    Me.DataOutSB1.valrevexDpMax = 0
    Me.DataOutSB1.valrevexDpMin = 0
    Me.DataOutSB1.valrevexDpName = "DataOut"
    Me.DataOutSB1.valrevexGrpIndex = 4
    '
    'DataOutSB2
    '
    Me.DataOutSB2.BackColor = System.Drawing.SystemColors.Window
    Me.DataOutSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.DataOutSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DataOutSB2.ForeColor = System.Drawing.Color.Black
    Me.DataOutSB2.FormatToType = valrevexComboBox.FormatType.none
    Me.DataOutSB2.ItemHeight = 13
    Me.DataOutSB2.Location = New System.Drawing.Point(180, 163)
    Me.DataOutSB2.MaxDropDownItems = 15
    Me.DataOutSB2.Name = "DataOutSB2"
    Me.DataOutSB2.Size = New System.Drawing.Size(96, 21)
    Me.DataOutSB2.TabIndex = 176
    Me.DataOutSB2.valrevexDisableText = False
    Me.DataOutSB2.valrevexDpAdditionalValue = Nothing
    Me.DataOutSB2.valrevexDpArrayIndex = 3
    Me.DataOutSB2.valrevexDpMax = 0
    Me.DataOutSB2.valrevexDpMin = 0
    Me.DataOutSB2.valrevexDpName = "DataOut"
    Me.DataOutSB2.valrevexGrpIndex = 4
    '
    'DataOutSB3
    '
    Me.DataOutSB3.BackColor = System.Drawing.SystemColors.Window
    Me.DataOutSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.DataOutSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DataOutSB3.ForeColor = System.Drawing.Color.Black
    Me.DataOutSB3.FormatToType = valrevexComboBox.FormatType.none
    Me.DataOutSB3.ItemHeight = 13
    Me.DataOutSB3.Location = New System.Drawing.Point(280, 163)
    Me.DataOutSB3.MaxDropDownItems = 15
    Me.DataOutSB3.Name = "DataOutSB3"
    Me.DataOutSB3.Size = New System.Drawing.Size(96, 21)
    Me.DataOutSB3.TabIndex = 177
    Me.DataOutSB3.valrevexDisableText = False
    Me.DataOutSB3.valrevexDpAdditionalValue = Nothing
    Me.DataOutSB3.valrevexDpArrayIndex = 4
    Me.DataOutSB3.valrevexDpMax = 0
    Me.DataOutSB3.valrevexDpMin = 0
    Me.DataOutSB3.valrevexDpName = "DataOut"
    Me.DataOutSB3.valrevexGrpIndex = 4
    '
    'DataOutSB4
    '
    Me.DataOutSB4.BackColor = System.Drawing.SystemColors.Window
    Me.DataOutSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.DataOutSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DataOutSB4.ForeColor = System.Drawing.Color.Black
    Me.DataOutSB4.FormatToType = valrevexComboBox.FormatType.none
    Me.DataOutSB4.ItemHeight = 13
    Me.DataOutSB4.Location = New System.Drawing.Point(380, 163)
    Me.DataOutSB4.MaxDropDownItems = 15
    Me.DataOutSB4.Name = "DataOutSB4"
    Me.DataOutSB4.Size = New System.Drawing.Size(96, 21)
    Me.DataOutSB4.TabIndex = 178
    Me.DataOutSB4.valrevexDisableText = False
    Me.DataOutSB4.valrevexDpAdditionalValue = Nothing
    Me.DataOutSB4.valrevexDpArrayIndex = 5
    Me.DataOutSB4.valrevexDpMax = 0
    Me.DataOutSB4.valrevexDpMin = 0
    Me.DataOutSB4.valrevexDpName = "DataOut"
    Me.DataOutSB4.valrevexGrpIndex = 4
    '
    'HoldTimeSB1
    '
    Me.HoldTimeSB1.BackColor = System.Drawing.SystemColors.Window
    Me.HoldTimeSB1.DecimalPlaces = 1
    Me.HoldTimeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HoldTimeSB1.ForeColor = System.Drawing.Color.Black
    Me.HoldTimeSB1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.HoldTimeSB1.Location = New System.Drawing.Point(80, 185)
    Me.HoldTimeSB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.HoldTimeSB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.HoldTimeSB1.Name = "HoldTimeSB1"
    Me.HoldTimeSB1.Size = New System.Drawing.Size(96, 21)
    Me.HoldTimeSB1.TabIndex = 196
    Me.HoldTimeSB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.HoldTimeSB1.valrevexDisableText = False
    Me.HoldTimeSB1.valrevexDpArrayIndex = 2
    Me.HoldTimeSB1.valrevexDpMax = 1.4!
    Me.HoldTimeSB1.valrevexDpMin = 0!
    Me.HoldTimeSB1.valrevexDpName = "HoldTime"
    Me.HoldTimeSB1.valrevexGrpIndex = 4
    '
    'HoldTimeSB2
    '
    Me.HoldTimeSB2.BackColor = System.Drawing.SystemColors.Window
    Me.HoldTimeSB2.DecimalPlaces = 1
    Me.HoldTimeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HoldTimeSB2.ForeColor = System.Drawing.Color.Black
    Me.HoldTimeSB2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.HoldTimeSB2.Location = New System.Drawing.Point(180, 185)
    Me.HoldTimeSB2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.HoldTimeSB2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.HoldTimeSB2.Name = "HoldTimeSB2"
    Me.HoldTimeSB2.Size = New System.Drawing.Size(96, 21)
    Me.HoldTimeSB2.TabIndex = 197
    Me.HoldTimeSB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.HoldTimeSB2.valrevexDisableText = False
    Me.HoldTimeSB2.valrevexDpArrayIndex = 3
    Me.HoldTimeSB2.valrevexDpMax = 1.4!
    Me.HoldTimeSB2.valrevexDpMin = 0!
    Me.HoldTimeSB2.valrevexDpName = "HoldTime"
    Me.HoldTimeSB2.valrevexGrpIndex = 4
    '
    'HoldTimeSB3
    '
    Me.HoldTimeSB3.BackColor = System.Drawing.SystemColors.Window
    Me.HoldTimeSB3.DecimalPlaces = 1
    Me.HoldTimeSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HoldTimeSB3.ForeColor = System.Drawing.Color.Black
    Me.HoldTimeSB3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.HoldTimeSB3.Location = New System.Drawing.Point(280, 185)
    Me.HoldTimeSB3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.HoldTimeSB3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.HoldTimeSB3.Name = "HoldTimeSB3"
    Me.HoldTimeSB3.Size = New System.Drawing.Size(96, 21)
    Me.HoldTimeSB3.TabIndex = 198
    Me.HoldTimeSB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.HoldTimeSB3.valrevexDisableText = False
    Me.HoldTimeSB3.valrevexDpArrayIndex = 4
    Me.HoldTimeSB3.valrevexDpMax = 1.4!
    Me.HoldTimeSB3.valrevexDpMin = 0!
    Me.HoldTimeSB3.valrevexDpName = "HoldTime"
    Me.HoldTimeSB3.valrevexGrpIndex = 4
    '
    'HoldTimeSB4
    '
    Me.HoldTimeSB4.BackColor = System.Drawing.SystemColors.Window
    Me.HoldTimeSB4.DecimalPlaces = 1
    Me.HoldTimeSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HoldTimeSB4.ForeColor = System.Drawing.Color.Black
    Me.HoldTimeSB4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.HoldTimeSB4.Location = New System.Drawing.Point(380, 185)
    Me.HoldTimeSB4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
    Me.HoldTimeSB4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
    Me.HoldTimeSB4.Name = "HoldTimeSB4"
    Me.HoldTimeSB4.Size = New System.Drawing.Size(96, 21)
    Me.HoldTimeSB4.TabIndex = 199
    Me.HoldTimeSB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.HoldTimeSB4.valrevexDisableText = False
    Me.HoldTimeSB4.valrevexDpArrayIndex = 5
    Me.HoldTimeSB4.valrevexDpMax = 1.4!
    Me.HoldTimeSB4.valrevexDpMin = 0!
    Me.HoldTimeSB4.valrevexDpName = "HoldTime"
    Me.HoldTimeSB4.valrevexGrpIndex = 4
    '
    'XmtTestSB1
    '
    Me.XmtTestSB1.BackColor = System.Drawing.SystemColors.Window
    Me.XmtTestSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestSB1.ForeColor = System.Drawing.Color.Black
    Me.XmtTestSB1.FormatToType = valrevexComboBox.FormatType.none
    Me.XmtTestSB1.ItemHeight = 13
    Me.XmtTestSB1.Location = New System.Drawing.Point(80, 220)
    Me.XmtTestSB1.MaxDropDownItems = 15
    Me.XmtTestSB1.Name = "XmtTestSB1"
    Me.XmtTestSB1.Size = New System.Drawing.Size(96, 21)
    Me.XmtTestSB1.TabIndex = 163
    Me.XmtTestSB1.valrevexDisableText = False
    Me.XmtTestSB1.valrevexDpAdditionalValue = Nothing
    Me.XmtTestSB1.valrevexDpArrayIndex = 2
    Me.XmtTestSB1.valrevexDpMax = 0
    Me.XmtTestSB1.valrevexDpMin = 0
    Me.XmtTestSB1.valrevexDpName = "XmtTest"
    Me.XmtTestSB1.valrevexGrpIndex = 4
    '
    'XmtTestSB2
    '
    Me.XmtTestSB2.BackColor = System.Drawing.SystemColors.Window
    Me.XmtTestSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestSB2.ForeColor = System.Drawing.Color.Black
    Me.XmtTestSB2.FormatToType = valrevexComboBox.FormatType.none
    Me.XmtTestSB2.ItemHeight = 13
    Me.XmtTestSB2.Location = New System.Drawing.Point(180, 220)
    Me.XmtTestSB2.MaxDropDownItems = 15
    Me.XmtTestSB2.Name = "XmtTestSB2"
    Me.XmtTestSB2.Size = New System.Drawing.Size(96, 21)
    Me.XmtTestSB2.TabIndex = 164
    Me.XmtTestSB2.valrevexDisableText = False
    Me.XmtTestSB2.valrevexDpAdditionalValue = Nothing
    Me.XmtTestSB2.valrevexDpArrayIndex = 3
    Me.XmtTestSB2.valrevexDpMax = 0
    Me.XmtTestSB2.valrevexDpMin = 0
    Me.XmtTestSB2.valrevexDpName = "XmtTest"
    Me.XmtTestSB2.valrevexGrpIndex = 4
    '
    'XmtTestSB3
    '
    Me.XmtTestSB3.BackColor = System.Drawing.SystemColors.Window
    Me.XmtTestSB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestSB3.ForeColor = System.Drawing.Color.Black
    Me.XmtTestSB3.FormatToType = valrevexComboBox.FormatType.none
    Me.XmtTestSB3.ItemHeight = 13
    Me.XmtTestSB3.Location = New System.Drawing.Point(280, 220)
    Me.XmtTestSB3.MaxDropDownItems = 15
    Me.XmtTestSB3.Name = "XmtTestSB3"
    Me.XmtTestSB3.Size = New System.Drawing.Size(96, 21)
    Me.XmtTestSB3.TabIndex = 165
    Me.XmtTestSB3.valrevexDisableText = False
    Me.XmtTestSB3.valrevexDpAdditionalValue = Nothing
    Me.XmtTestSB3.valrevexDpArrayIndex = 4
    Me.XmtTestSB3.valrevexDpMax = 0
    Me.XmtTestSB3.valrevexDpMin = 0
    Me.XmtTestSB3.valrevexDpName = "XmtTest"
    Me.XmtTestSB3.valrevexGrpIndex = 4
    '
    'XmtTestSB4
    '
    Me.XmtTestSB4.BackColor = System.Drawing.SystemColors.Window
    Me.XmtTestSB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.XmtTestSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XmtTestSB4.ForeColor = System.Drawing.Color.Black
    Me.XmtTestSB4.FormatToType = valrevexComboBox.FormatType.none
    Me.XmtTestSB4.ItemHeight = 13
    Me.XmtTestSB4.Location = New System.Drawing.Point(380, 220)
    Me.XmtTestSB4.MaxDropDownItems = 15
    Me.XmtTestSB4.Name = "XmtTestSB4"
    Me.XmtTestSB4.Size = New System.Drawing.Size(96, 21)
    Me.XmtTestSB4.TabIndex = 166
    Me.XmtTestSB4.valrevexDisableText = False
    Me.XmtTestSB4.valrevexDpAdditionalValue = Nothing
    Me.XmtTestSB4.valrevexDpArrayIndex = 5
    Me.XmtTestSB4.valrevexDpMax = 0
    Me.XmtTestSB4.valrevexDpMin = 0
    Me.XmtTestSB4.valrevexDpName = "XmtTest"
    Me.XmtTestSB4.valrevexGrpIndex = 4
    '
    'HeadersEnabledSB1
    '
    Me.HeadersEnabledSB1.BackColor = System.Drawing.SystemColors.Window
    Me.HeadersEnabledSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HeadersEnabledSB1.ForeColor = System.Drawing.Color.Black
    Me.HeadersEnabledSB1.Location = New System.Drawing.Point(122, 242)
    Me.HeadersEnabledSB1.Name = "HeadersEnabledSB1"
    Me.HeadersEnabledSB1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.HeadersEnabledSB1.Size = New System.Drawing.Size(16, 21)
    Me.HeadersEnabledSB1.TabIndex = 179
    Me.HeadersEnabledSB1.valrevexDisableBackColor = False
    Me.HeadersEnabledSB1.valrevexDisableText = False
    Me.HeadersEnabledSB1.valrevexDpArrayIndex = 2
    Me.HeadersEnabledSB1.valrevexDpName = "HeadersEnabled"
    Me.HeadersEnabledSB1.valrevexGrpIndex = 4
    '
    'HeadersEnabledSB2
    '
    Me.HeadersEnabledSB2.BackColor = System.Drawing.SystemColors.Window
    Me.HeadersEnabledSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HeadersEnabledSB2.ForeColor = System.Drawing.Color.Black
    Me.HeadersEnabledSB2.Location = New System.Drawing.Point(222, 242)
    Me.HeadersEnabledSB2.Name = "HeadersEnabledSB2"
    Me.HeadersEnabledSB2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.HeadersEnabledSB2.Size = New System.Drawing.Size(16, 21)
    Me.HeadersEnabledSB2.TabIndex = 180
    Me.HeadersEnabledSB2.valrevexDisableBackColor = False
    Me.HeadersEnabledSB2.valrevexDisableText = False
    Me.HeadersEnabledSB2.valrevexDpArrayIndex = 3
    Me.HeadersEnabledSB2.valrevexDpName = "HeadersEnabled"
    Me.HeadersEnabledSB2.valrevexGrpIndex = 4
    '
    'HeadersEnabledSB3
    '
    Me.HeadersEnabledSB3.BackColor = System.Drawing.SystemColors.Window
    Me.HeadersEnabledSB3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HeadersEnabledSB3.ForeColor = System.Drawing.Color.Black
    Me.HeadersEnabledSB3.Location = New System.Drawing.Point(322, 242)
    Me.HeadersEnabledSB3.Name = "HeadersEnabledSB3"
    Me.HeadersEnabledSB3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.HeadersEnabledSB3.Size = New System.Drawing.Size(16, 21)
    Me.HeadersEnabledSB3.TabIndex = 181
    Me.HeadersEnabledSB3.valrevexDisableBackColor = False
    Me.HeadersEnabledSB3.valrevexDisableText = False
    Me.HeadersEnabledSB3.valrevexDpArrayIndex = 4
    Me.HeadersEnabledSB3.valrevexDpName = "HeadersEnabled"
    Me.HeadersEnabledSB3.valrevexGrpIndex = 4
    '
    'HeadersEnabledSB4
    '
    Me.HeadersEnabledSB4.BackColor = System.Drawing.SystemColors.Window
    Me.HeadersEnabledSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HeadersEnabledSB4.ForeColor = System.Drawing.Color.Black
    Me.HeadersEnabledSB4.Location = New System.Drawing.Point(421, 242)
    Me.HeadersEnabledSB4.Name = "HeadersEnabledSB4"
    Me.HeadersEnabledSB4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.HeadersEnabledSB4.Size = New System.Drawing.Size(16, 21)
    Me.HeadersEnabledSB4.TabIndex = 182
    Me.HeadersEnabledSB4.valrevexDisableBackColor = False
    Me.HeadersEnabledSB4.valrevexDisableText = False
    Me.HeadersEnabledSB4.valrevexDpArrayIndex = 5
    Me.HeadersEnabledSB4.valrevexDpName = "HeadersEnabled"
    Me.HeadersEnabledSB4.valrevexGrpIndex = 4
    '
    'EchoVnaSB1
    '
    Me.EchoVnaSB1.BackColor = System.Drawing.SystemColors.Control
    Me.EchoVnaSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.EchoVnaSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EchoVnaSB1.ForeColor = System.Drawing.Color.Black
    Me.EchoVnaSB1.FormatToType = valrevexLabel.FormatType.none
    Me.EchoVnaSB1.Location = New System.Drawing.Point(80, 264)
    Me.EchoVnaSB1.Name = "EchoVnaSB1"
    Me.EchoVnaSB1.Size = New System.Drawing.Size(47, 21)
    Me.EchoVnaSB1.TabIndex = 143
    Me.EchoVnaSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.EchoVnaSB1.valrevexDisableBackColor = False
    Me.EchoVnaSB1.valrevexDisableText = False
    Me.EchoVnaSB1.valrevexDpArrayIndex = 2
    Me.EchoVnaSB1.valrevexDpName = "EchoVna"
    Me.EchoVnaSB1.valrevexGrpIndex = 4
    '
    'EchoVportSB1
    '
    Me.EchoVportSB1.BackColor = System.Drawing.SystemColors.Control
    Me.EchoVportSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.EchoVportSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EchoVportSB1.ForeColor = System.Drawing.Color.Black
    Me.EchoVportSB1.FormatToType = valrevexLabel.FormatType.none
    Me.EchoVportSB1.Location = New System.Drawing.Point(129, 264)
    Me.EchoVportSB1.Name = "EchoVportSB1"
    Me.EchoVportSB1.Size = New System.Drawing.Size(47, 21)
    Me.EchoVportSB1.TabIndex = 210
    Me.EchoVportSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.EchoVportSB1.valrevexDisableBackColor = False
    Me.EchoVportSB1.valrevexDisableText = False
    Me.EchoVportSB1.valrevexDpArrayIndex = 2
    Me.EchoVportSB1.valrevexDpName = "EchoVport"
    Me.EchoVportSB1.valrevexGrpIndex = 4
    '
    'AgeSB1
    '
    Me.AgeSB1.BackColor = System.Drawing.SystemColors.Control
    Me.AgeSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.AgeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AgeSB1.ForeColor = System.Drawing.Color.Black
    Me.AgeSB1.FormatToType = valrevexLabel.FormatType.none
    Me.AgeSB1.Location = New System.Drawing.Point(80, 286)
    Me.AgeSB1.Name = "AgeSB1"
    Me.AgeSB1.Size = New System.Drawing.Size(96, 21)
    Me.AgeSB1.TabIndex = 144
    Me.AgeSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.AgeSB1.valrevexDisableBackColor = False
    Me.AgeSB1.valrevexDisableText = False
    Me.AgeSB1.valrevexDpArrayIndex = 2
    Me.AgeSB1.valrevexDpName = "Age"
    Me.AgeSB1.valrevexGrpIndex = 4
    '
    'PeriodSB1
    '
    Me.PeriodSB1.BackColor = System.Drawing.SystemColors.Control
    Me.PeriodSB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PeriodSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PeriodSB1.ForeColor = System.Drawing.Color.Black
    Me.PeriodSB1.FormatToType = valrevexLabel.FormatType.none
    Me.PeriodSB1.Location = New System.Drawing.Point(80, 308)
    Me.PeriodSB1.Name = "PeriodSB1"
    Me.PeriodSB1.Size = New System.Drawing.Size(96, 21)
    Me.PeriodSB1.TabIndex = 145
    Me.PeriodSB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.PeriodSB1.valrevexDisableBackColor = False
    Me.PeriodSB1.valrevexDisableText = False
    Me.PeriodSB1.valrevexDpArrayIndex = 2
    Me.PeriodSB1.valrevexDpName = "Period"
    Me.PeriodSB1.valrevexGrpIndex = 4
    '
    'EchoVnaSB2
    '
    Me.EchoVnaSB2.BackColor = System.Drawing.SystemColors.Control
    Me.EchoVnaSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.EchoVnaSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EchoVnaSB2.ForeColor = System.Drawing.Color.Black
    Me.EchoVnaSB2.FormatToType = valrevexLabel.FormatType.none
    Me.EchoVnaSB2.Location = New System.Drawing.Point(180, 264)
End Sub
End Class
