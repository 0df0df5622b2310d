Imports System.ComponentModel

Imports ValrevexControls

Partial Public Class Vid4
    Inherits UnitBaseControl

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        '
        'ForceInCct2SB2
        '
        Me.ForceInCct2SB2.Name = "ForceInCct2SB2"
        Me.ForceInCct2SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct2SB2.TabIndex = 154
        Me.ForceInCct2SB2.ValuesToDiscard = Nothing
        Me.ForceInCct2SB2.ValuesToKeep = Nothing
        Me.ForceInCct2SB2.valrevexDisableText = False
        Me.ForceInCct2SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct2SB2.valrevexDpArrayIndex = 1
        Me.ForceInCct2SB2.valrevexDpMax = 0
        Me.ForceInCct2SB2.valrevexDpMin = 0
        Me.ForceInCct2SB2.valrevexDpName = "ForceInCct2"
        Me.ForceInCct2SB2.valrevexGrpIndex = 5
        '
        'ForceInCct1SB2
        '
        Me.ForceInCct1SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct1SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct1SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct1SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct1SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceInCct1SB2.ItemHeight = 13
        Me.ForceInCct1SB2.Location = New System.Drawing.Point(96, 98)
        Me.ForceInCct1SB2.MaxDropDownItems = 15
        Me.ForceInCct1SB2.Name = "ForceInCct1SB2"
        Me.ForceInCct1SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct1SB2.TabIndex = 153
        Me.ForceInCct1SB2.ValuesToDiscard = Nothing
        Me.ForceInCct1SB2.ValuesToKeep = Nothing
        Me.ForceInCct1SB2.valrevexDisableText = False
        Me.ForceInCct1SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct1SB2.valrevexDpArrayIndex = 1
        Me.ForceInCct1SB2.valrevexDpMax = 0
        Me.ForceInCct1SB2.valrevexDpMin = 0
        Me.ForceInCct1SB2.valrevexDpName = "ForceInCct1"
        Me.ForceInCct1SB2.valrevexGrpIndex = 5
        '
        'CurrentOutput8
        '
        Me.CurrentOutput8.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput8.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput8.Location = New System.Drawing.Point(360, 54)
        Me.CurrentOutput8.Name = "CurrentOutput8"
        Me.CurrentOutput8.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput8.TabIndex = 152
        Me.CurrentOutput8.Text = "-"
        Me.CurrentOutput8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput8.valrevexDisableBackColor = False
        Me.CurrentOutput8.valrevexDisableText = False
        Me.CurrentOutput8.valrevexDpArrayIndex = 1
        Me.CurrentOutput8.valrevexDpName = "CurrOutputCct4"
        Me.CurrentOutput8.valrevexGrpIndex = 5
        '
        'CurrentOutput7
        '
        Me.CurrentOutput7.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput7.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput7.Location = New System.Drawing.Point(272, 54)
        Me.CurrentOutput7.Name = "CurrentOutput7"
        Me.CurrentOutput7.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput7.TabIndex = 151
        Me.CurrentOutput7.Text = "-"
        Me.CurrentOutput7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput7.valrevexDisableBackColor = False
        Me.CurrentOutput7.valrevexDisableText = False
        Me.CurrentOutput7.valrevexDpArrayIndex = 1
        Me.CurrentOutput7.valrevexDpName = "CurrOutputCct3"
        Me.CurrentOutput7.valrevexGrpIndex = 5
        '
        'CurrentOutput6
        '
        Me.CurrentOutput6.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput6.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput6.Location = New System.Drawing.Point(184, 54)
        Me.CurrentOutput6.Name = "CurrentOutput6"
        Me.CurrentOutput6.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput6.TabIndex = 150
        Me.CurrentOutput6.Text = "-"
        Me.CurrentOutput6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput6.valrevexDisableBackColor = False
        Me.CurrentOutput6.valrevexDisableText = False
        Me.CurrentOutput6.valrevexDpArrayIndex = 1
        Me.CurrentOutput6.valrevexDpName = "CurrOutputCct2"
        Me.CurrentOutput6.valrevexGrpIndex = 5
        '
        'CurrentOutput5
        '
        Me.CurrentOutput5.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput5.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput5.Location = New System.Drawing.Point(96, 54)
        Me.CurrentOutput5.Name = "CurrentOutput5"
        Me.CurrentOutput5.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput5.TabIndex = 149
        Me.CurrentOutput5.Text = "-"
        Me.CurrentOutput5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput5.valrevexDisableBackColor = False
        Me.CurrentOutput5.valrevexDisableText = False
        Me.CurrentOutput5.valrevexDpArrayIndex = 1
        Me.CurrentOutput5.valrevexDpName = "CurrOutputCct1"
        Me.CurrentOutput5.valrevexGrpIndex = 5
        '
        'lblCct8
        '
        Me.lblCct8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct8.Location = New System.Drawing.Point(360, 16)
        Me.lblCct8.Name = "lblCct8"
        Me.lblCct8.Size = New System.Drawing.Size(85, 16)
        Me.lblCct8.TabIndex = 148
        Me.lblCct8.Text = "8"
        Me.lblCct8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput8
        '
        Me.CurrentInput8.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput8.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput8.Location = New System.Drawing.Point(360, 32)
        Me.CurrentInput8.Name = "CurrentInput8"
        Me.CurrentInput8.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput8.TabIndex = 147
        Me.CurrentInput8.Text = "-"
        Me.CurrentInput8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput8.valrevexDisableBackColor = False
        Me.CurrentInput8.valrevexDisableText = False
        Me.CurrentInput8.valrevexDpArrayIndex = 7
        Me.CurrentInput8.valrevexDpName = "CurrentInput"
        Me.CurrentInput8.valrevexGrpIndex = 5
        '
        'lblCct7
        '
        Me.lblCct7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct7.Location = New System.Drawing.Point(272, 16)
        Me.lblCct7.Name = "lblCct7"
        Me.lblCct7.Size = New System.Drawing.Size(85, 16)
        Me.lblCct7.TabIndex = 146
        Me.lblCct7.Text = "7"
        Me.lblCct7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput7
        '
        Me.CurrentInput7.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput7.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput7.Location = New System.Drawing.Point(272, 32)
        Me.CurrentInput7.Name = "CurrentInput7"
        Me.CurrentInput7.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput7.TabIndex = 145
        Me.CurrentInput7.Text = "-"
        Me.CurrentInput7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput7.valrevexDisableBackColor = False
        Me.CurrentInput7.valrevexDisableText = False
        Me.CurrentInput7.valrevexDpArrayIndex = 6
        Me.CurrentInput7.valrevexDpName = "CurrentInput"
        Me.CurrentInput7.valrevexGrpIndex = 5
        '
        'lblCct6
        '
        Me.lblCct6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct6.Location = New System.Drawing.Point(184, 16)
        Me.lblCct6.Name = "lblCct6"
        Me.lblCct6.Size = New System.Drawing.Size(85, 16)
        Me.lblCct6.TabIndex = 144
        Me.lblCct6.Text = "6"
        Me.lblCct6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput6
        '
        Me.CurrentInput6.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput6.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput6.Location = New System.Drawing.Point(184, 32)
        Me.CurrentInput6.Name = "CurrentInput6"
        Me.CurrentInput6.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput6.TabIndex = 143
        Me.CurrentInput6.Text = "-"
        Me.CurrentInput6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput6.valrevexDisableBackColor = False
        Me.CurrentInput6.valrevexDisableText = False
        Me.CurrentInput6.valrevexDpArrayIndex = 5
        Me.CurrentInput6.valrevexDpName = "CurrentInput"
        Me.CurrentInput6.valrevexGrpIndex = 5
        '
        'lblCctSB2
        '
        Me.lblCctSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctSB2.Location = New System.Drawing.Point(7, 16)
        Me.lblCctSB2.Name = "lblCctSB2"
        Me.lblCctSB2.Size = New System.Drawing.Size(97, 16)
        Me.lblCctSB2.TabIndex = 142
        Me.lblCctSB2.Text = "Circuit #"
        Me.lblCctSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCct5
        '
        Me.lblCct5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct5.Location = New System.Drawing.Point(96, 16)
        Me.lblCct5.Name = "lblCct5"
        Me.lblCct5.Size = New System.Drawing.Size(85, 16)
        Me.lblCct5.TabIndex = 141
        Me.lblCct5.Text = "5"
        Me.lblCct5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput5
        '
        Me.CurrentInput5.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput5.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput5.Location = New System.Drawing.Point(96, 32)
        Me.CurrentInput5.Name = "CurrentInput5"
        Me.CurrentInput5.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput5.TabIndex = 82
        Me.CurrentInput5.Text = "-"
        Me.CurrentInput5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput5.valrevexDisableBackColor = False
        Me.CurrentInput5.valrevexDisableText = False
        Me.CurrentInput5.valrevexDpArrayIndex = 4
        Me.CurrentInput5.valrevexDpName = "CurrentInput"
        Me.CurrentInput5.valrevexGrpIndex = 5
        '
        'lblAlarm2
        '
        Me.lblAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarm2.Location = New System.Drawing.Point(7, 76)
        Me.lblAlarm2.Name = "lblAlarm2"
        Me.lblAlarm2.Size = New System.Drawing.Size(96, 21)
        Me.lblAlarm2.TabIndex = 73
        Me.lblAlarm2.Text = "Alarm"
        Me.lblAlarm2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlarm2.valrevexDpName = "AlarmEnableCct1"
        Me.lblAlarm2.valrevexGrpIndex = 5
        '
        'lblCurrentOutput2
        '
        Me.lblCurrentOutput2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentOutput2.Location = New System.Drawing.Point(7, 54)
        Me.lblCurrentOutput2.Name = "lblCurrentOutput2"
        Me.lblCurrentOutput2.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentOutput2.TabIndex = 72
        Me.lblCurrentOutput2.Text = "Unit Output"
        Me.lblCurrentOutput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentOutput2.valrevexDpArrayIndex = 1
        Me.lblCurrentOutput2.valrevexDpName = "CurrOutputCct1"
        Me.lblCurrentOutput2.valrevexGrpIndex = 5
        '
        'lblCurrentInput2
        '
        Me.lblCurrentInput2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentInput2.Location = New System.Drawing.Point(7, 32)
        Me.lblCurrentInput2.Name = "lblCurrentInput2"
        Me.lblCurrentInput2.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentInput2.TabIndex = 71
        Me.lblCurrentInput2.Text = "Unit Input"
        Me.lblCurrentInput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentInput2.valrevexDpName = "CurrentInput"
        Me.lblCurrentInput2.valrevexGrpIndex = 5
        '
        'ForceOutCct1SB2
        '
        Me.ForceOutCct1SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct1SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct1SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct1SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct1SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct1SB2.ItemHeight = 13
        Me.ForceOutCct1SB2.Location = New System.Drawing.Point(96, 98)
        Me.ForceOutCct1SB2.MaxDropDownItems = 15
        Me.ForceOutCct1SB2.Name = "ForceOutCct1SB2"
        Me.ForceOutCct1SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct1SB2.TabIndex = 217
        Me.ForceOutCct1SB2.ValuesToDiscard = Nothing
        Me.ForceOutCct1SB2.ValuesToKeep = Nothing
        Me.ForceOutCct1SB2.valrevexDisableText = False
        Me.ForceOutCct1SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct1SB2.valrevexDpArrayIndex = 1
        Me.ForceOutCct1SB2.valrevexDpMax = 0
        Me.ForceOutCct1SB2.valrevexDpMin = 0
        Me.ForceOutCct1SB2.valrevexDpName = "ForceOutCct1"
        Me.ForceOutCct1SB2.valrevexGrpIndex = 5
        '
        'ForceOutCct4SB2
        '
        Me.ForceOutCct4SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct4SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct4SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct4SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct4SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct4SB2.ItemHeight = 13
        Me.ForceOutCct4SB2.Location = New System.Drawing.Point(360, 98)
        Me.ForceOutCct4SB2.MaxDropDownItems = 15
        Me.ForceOutCct4SB2.Name = "ForceOutCct4SB2"
        Me.ForceOutCct4SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct4SB2.TabIndex = 220
        Me.ForceOutCct4SB2.ValuesToDiscard = Nothing
        Me.ForceOutCct4SB2.ValuesToKeep = Nothing
        Me.ForceOutCct4SB2.valrevexDisableText = False
        Me.ForceOutCct4SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct4SB2.valrevexDpArrayIndex = 1
        Me.ForceOutCct4SB2.valrevexDpMax = 0
        Me.ForceOutCct4SB2.valrevexDpMin = 0
        Me.ForceOutCct4SB2.valrevexDpName = "ForceOutCct4"
        Me.ForceOutCct4SB2.valrevexGrpIndex = 5
        '
        'ForceOutCct2SB2
        '
        Me.ForceOutCct2SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct2SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct2SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct2SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct2SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct2SB2.ItemHeight = 13
        Me.ForceOutCct2SB2.Location = New System.Drawing.Point(184, 98)
        Me.ForceOutCct2SB2.MaxDropDownItems = 15
        Me.ForceOutCct2SB2.Name = "ForceOutCct2SB2"
        Me.ForceOutCct2SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct2SB2.TabIndex = 218
        Me.ForceOutCct2SB2.ValuesToDiscard = Nothing
        Me.ForceOutCct2SB2.ValuesToKeep = Nothing
        Me.ForceOutCct2SB2.valrevexDisableText = False
        Me.ForceOutCct2SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct2SB2.valrevexDpArrayIndex = 1
        Me.ForceOutCct2SB2.valrevexDpMax = 0
        Me.ForceOutCct2SB2.valrevexDpMin = 0
        Me.ForceOutCct2SB2.valrevexDpName = "ForceOutCct2"
        Me.ForceOutCct2SB2.valrevexGrpIndex = 5
        '
        'lblForce2
        '
        Me.lblForce2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce2.Location = New System.Drawing.Point(7, 98)
        Me.lblForce2.Name = "lblForce2"
        Me.lblForce2.Size = New System.Drawing.Size(96, 21)
        Me.lblForce2.TabIndex = 74
        Me.lblForce2.Text = "Force"
        Me.lblForce2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce2.valrevexDpName = "ForceInCct1"
        Me.lblForce2.valrevexGrpIndex = 5
        '
        'ForceInCct3SB2
        '
        Me.ForceInCct3SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct3SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct3SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct3SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct3SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceInCct3SB2.ItemHeight = 13
        Me.ForceInCct3SB2.Location = New System.Drawing.Point(272, 98)
        Me.ForceInCct3SB2.MaxDropDownItems = 15
        Me.ForceInCct3SB2.Name = "ForceInCct3SB2"
        Me.ForceInCct3SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct3SB2.TabIndex = 155
        Me.ForceInCct3SB2.ValuesToDiscard = Nothing
        Me.ForceInCct3SB2.ValuesToKeep = Nothing
        Me.ForceInCct3SB2.valrevexDisableText = False
        Me.ForceInCct3SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct3SB2.valrevexDpArrayIndex = 1
        Me.ForceInCct3SB2.valrevexDpMax = 0
        Me.ForceInCct3SB2.valrevexDpMin = 0
        Me.ForceInCct3SB2.valrevexDpName = "ForceInCct3"
        Me.ForceInCct3SB2.valrevexGrpIndex = 5
        '
        'ForceOutCct3SB2
        '
        Me.ForceOutCct3SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct3SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct3SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct3SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct3SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct3SB2.ItemHeight = 13
        Me.ForceOutCct3SB2.Location = New System.Drawing.Point(272, 98)
        Me.ForceOutCct3SB2.MaxDropDownItems = 15
        Me.ForceOutCct3SB2.Name = "ForceOutCct3SB2"
        Me.ForceOutCct3SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct3SB2.TabIndex = 219
        Me.ForceOutCct3SB2.ValuesToDiscard = Nothing
        Me.ForceOutCct3SB2.ValuesToKeep = Nothing
        Me.ForceOutCct3SB2.valrevexDisableText = False
        Me.ForceOutCct3SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct3SB2.valrevexDpArrayIndex = 1
        Me.ForceOutCct3SB2.valrevexDpMax = 0
        Me.ForceOutCct3SB2.valrevexDpMin = 0
        Me.ForceOutCct3SB2.valrevexDpName = "ForceOutCct3"
        Me.ForceOutCct3SB2.valrevexGrpIndex = 5
        '
        'grbInterfaceSB2
        '
        Me.grbInterfaceSB2.Controls.Add(Me.InterfaceTypeCIOSB2)
        Me.grbInterfaceSB2.Controls.Add(Me.lblInterfaceTypeCIOSB2)
        Me.grbInterfaceSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInterfaceSB2.Location = New System.Drawing.Point(1, 0)
        Me.grbInterfaceSB2.Name = "grbInterfaceSB2"
        Me.grbInterfaceSB2.Size = New System.Drawing.Size(453, 38)
        Me.grbInterfaceSB2.TabIndex = 290
        Me.grbInterfaceSB2.TabStop = False
        '
        'InterfaceTypeCIOSB2
        '
        Me.InterfaceTypeCIOSB2.BackColor = System.Drawing.SystemColors.Control
        Me.InterfaceTypeCIOSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterfaceTypeCIOSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceTypeCIOSB2.ForeColor = System.Drawing.Color.Black
        Me.InterfaceTypeCIOSB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.InterfaceTypeCIOSB2.Location = New System.Drawing.Point(224, 11)
        Me.InterfaceTypeCIOSB2.Name = "InterfaceTypeCIOSB2"
        Me.InterfaceTypeCIOSB2.Size = New System.Drawing.Size(100, 21)
        Me.InterfaceTypeCIOSB2.TabIndex = 237
        Me.InterfaceTypeCIOSB2.Text = "-"
        Me.InterfaceTypeCIOSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InterfaceTypeCIOSB2.valrevexDisableBackColor = False
        Me.InterfaceTypeCIOSB2.valrevexDisableText = False
        Me.InterfaceTypeCIOSB2.valrevexDpArrayIndex = 1
        Me.InterfaceTypeCIOSB2.valrevexDpName = "InterfaceType"
        Me.InterfaceTypeCIOSB2.valrevexGrpIndex = 4
        '
        'lblInterfaceTypeCIOSB2
        '
        Me.lblInterfaceTypeCIOSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceTypeCIOSB2.Location = New System.Drawing.Point(112, 11)
        Me.lblInterfaceTypeCIOSB2.Name = "lblInterfaceTypeCIOSB2"
        Me.lblInterfaceTypeCIOSB2.Size = New System.Drawing.Size(121, 21)
        Me.lblInterfaceTypeCIOSB2.TabIndex = 236
        Me.lblInterfaceTypeCIOSB2.Text = "Interface"
        Me.lblInterfaceTypeCIOSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInterfaceTypeCIOSB2.valrevexDpArrayIndex = 1
        Me.lblInterfaceTypeCIOSB2.valrevexDpName = "InterfaceType"
        Me.lblInterfaceTypeCIOSB2.valrevexGrpIndex = 4
        '
        'grbSBPacketStatus2
        '
        Me.grbSBPacketStatus2.Controls.Add(Me.EchoVportSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.EchoVnaSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblEchoVnaSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.AgeSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblAgeSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.PeriodSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblPeriodSBCio2)
        Me.grbSBPacketStatus2.Controls.Add(Me.LosDelaySB2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblLosDelaySB2)
        Me.grbSBPacketStatus2.Controls.Add(Me.LOSAlertSB2)
        Me.grbSBPacketStatus2.Controls.Add(Me.lblLOSAlertSB2)
        Me.grbSBPacketStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSBPacketStatus2.Location = New System.Drawing.Point(1, 52)
        Me.grbSBPacketStatus2.Name = "grbSBPacketStatus2"
        Me.grbSBPacketStatus2.Size = New System.Drawing.Size(453, 91)
        Me.grbSBPacketStatus2.TabIndex = 292
        Me.grbSBPacketStatus2.TabStop = False
        Me.grbSBPacketStatus2.Text = "Packet Status"
        Me.grbSBPacketStatus2.Visible = False
        '
        'EchoVportSBCio2
        '
        Me.EchoVportSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVportSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVportSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVportSBCio2.ForeColor = System.Drawing.Color.Black
        Me.EchoVportSBCio2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVportSBCio2.Location = New System.Drawing.Point(148, 16)
        Me.EchoVportSBCio2.Name = "EchoVportSBCio2"
        Me.EchoVportSBCio2.Size = New System.Drawing.Size(48, 21)
        Me.EchoVportSBCio2.TabIndex = 283
        Me.EchoVportSBCio2.Text = "-"
        Me.EchoVportSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVportSBCio2.valrevexDisableBackColor = False
        Me.EchoVportSBCio2.valrevexDisableText = False
        Me.EchoVportSBCio2.valrevexDpArrayIndex = 3
        Me.EchoVportSBCio2.valrevexDpName = "EchoVport"
        Me.EchoVportSBCio2.valrevexGrpIndex = 4
        '
        'EchoVnaSBCio2
        '
        Me.EchoVnaSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.EchoVnaSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EchoVnaSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EchoVnaSBCio2.ForeColor = System.Drawing.Color.Black
        Me.EchoVnaSBCio2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.EchoVnaSBCio2.Location = New System.Drawing.Point(96, 16)
        Me.EchoVnaSBCio2.Name = "EchoVnaSBCio2"
        Me.EchoVnaSBCio2.Size = New System.Drawing.Size(48, 21)
        Me.EchoVnaSBCio2.TabIndex = 282
        Me.EchoVnaSBCio2.Text = "-"
        Me.EchoVnaSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EchoVnaSBCio2.valrevexDisableBackColor = False
        Me.EchoVnaSBCio2.valrevexDisableText = False
        Me.EchoVnaSBCio2.valrevexDpArrayIndex = 3
        Me.EchoVnaSBCio2.valrevexDpName = "EchoVna"
        Me.EchoVnaSBCio2.valrevexGrpIndex = 4
        '
        'lblEchoVnaSBCio2
        '
        Me.lblEchoVnaSBCio2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEchoVnaSBCio2.Location = New System.Drawing.Point(8, 16)
        Me.lblEchoVnaSBCio2.Name = "lblEchoVnaSBCio2"
        Me.lblEchoVnaSBCio2.Size = New System.Drawing.Size(97, 21)
        Me.lblEchoVnaSBCio2.TabIndex = 281
        Me.lblEchoVnaSBCio2.Text = "Last From"
        Me.lblEchoVnaSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSBCio2.valrevexDpArrayIndex = 1
        Me.lblEchoVnaSBCio2.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSBCio2.valrevexGrpIndex = 4
        '
        'AgeSBCio2
        '
        Me.AgeSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.AgeSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AgeSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeSBCio2.ForeColor = System.Drawing.Color.Black
        Me.AgeSBCio2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.AgeSBCio2.Location = New System.Drawing.Point(96, 39)
        Me.AgeSBCio2.Name = "AgeSBCio2"
        Me.AgeSBCio2.Size = New System.Drawing.Size(100, 21)
        Me.AgeSBCio2.TabIndex = 285
        Me.AgeSBCio2.Text = "-"
        Me.AgeSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AgeSBCio2.valrevexDisableBackColor = False
        Me.AgeSBCio2.valrevexDisableText = False
        Me.AgeSBCio2.valrevexDpArrayIndex = 3
        Me.AgeSBCio2.valrevexDpName = "Age"
        Me.AgeSBCio2.valrevexGrpIndex = 4
        '
        'lblAgeSBCio2
        '
        Me.lblAgeSBCio2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio2.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio2.Name = "lblAgeSBCio2"
        Me.lblAgeSBCio2.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio2.TabIndex = 284
        Me.lblAgeSBCio2.Text = "Age"
        Me.lblAgeSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSBCio2.valrevexDpArrayIndex = 1
        Me.lblAgeSBCio2.valrevexDpName = "Age"
        Me.lblAgeSBCio2.valrevexGrpIndex = 4
        '
        'PeriodSBCio2
        '
        Me.PeriodSBCio2.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodSBCio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeriodSBCio2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodSBCio2.ForeColor = System.Drawing.Color.Black
        Me.PeriodSBCio2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PeriodSBCio2.Location = New System.Drawing.Point(96, 62)
        Me.PeriodSBCio2.Name = "PeriodSBCio2"
        Me.PeriodSBCio2.Size = New System.Drawing.Size(100, 21)
        Me.PeriodSBCio2.TabIndex = 213
        Me.PeriodSBCio2.Text = "-"
        Me.PeriodSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeriodSBCio2.valrevexDisableBackColor = False
        Me.PeriodSBCio2.valrevexDisableText = False
        Me.PeriodSBCio2.valrevexDpArrayIndex = 3
        Me.PeriodSBCio2.valrevexDpName = "Period"
        Me.PeriodSBCio2.valrevexGrpIndex = 4
        '
        'lblPeriodSBCio2
        '
        Me.lblPeriodSBCio2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodSBCio2.Location = New System.Drawing.Point(8, 62)
        Me.lblPeriodSBCio2.Name = "lblPeriodSBCio2"
        Me.lblPeriodSBCio2.Size = New System.Drawing.Size(121, 21)
        Me.lblPeriodSBCio2.TabIndex = 68
        Me.lblPeriodSBCio2.Text = "Period"
        Me.lblPeriodSBCio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeriodSBCio2.valrevexDpArrayIndex = 1
        Me.lblPeriodSBCio2.valrevexDpName = "Period"
        Me.lblPeriodSBCio2.valrevexGrpIndex = 4
        '
        'LosDelaySB2
        '
        Me.LosDelaySB2.BackColor = System.Drawing.SystemColors.Window
        Me.LosDelaySB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LosDelaySB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LosDelaySB2.ForeColor = System.Drawing.Color.Black
        Me.LosDelaySB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LosDelaySB2.ItemHeight = 13
        Me.LosDelaySB2.Location = New System.Drawing.Point(328, 40)
        Me.LosDelaySB2.MaxDropDownItems = 30
        Me.LosDelaySB2.Name = "LosDelaySB2"
        Me.LosDelaySB2.Size = New System.Drawing.Size(100, 21)
        Me.LosDelaySB2.TabIndex = 288
        Me.LosDelaySB2.ValuesToDiscard = Nothing
        Me.LosDelaySB2.ValuesToKeep = Nothing
        Me.LosDelaySB2.valrevexDisableText = False
        Me.LosDelaySB2.valrevexDpAdditionalValue = Nothing
        Me.LosDelaySB2.valrevexDpArrayIndex = 1
        Me.LosDelaySB2.valrevexDpMax = 0
        Me.LosDelaySB2.valrevexDpMin = 0
        Me.LosDelaySB2.valrevexDpName = "LosDelay"
        Me.LosDelaySB2.valrevexGrpIndex = 5
        '
        'lblLosDelaySB2
        '
        Me.lblLosDelaySB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLosDelaySB2.Location = New System.Drawing.Point(248, 40)
        Me.lblLosDelaySB2.Name = "lblLosDelaySB2"
        Me.lblLosDelaySB2.Size = New System.Drawing.Size(96, 21)
        Me.lblLosDelaySB2.TabIndex = 69
        Me.lblLosDelaySB2.Text = "LOS Delay"
        Me.lblLosDelaySB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLosDelaySB2.valrevexDpArrayIndex = 1
        Me.lblLosDelaySB2.valrevexDpName = "LosDelay"
        Me.lblLosDelaySB2.valrevexGrpIndex = 5
        '
        'LOSAlertSB2
        '
        Me.LOSAlertSB2.BackColor = System.Drawing.SystemColors.Control
        Me.LOSAlertSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LOSAlertSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSAlertSB2.ForeColor = System.Drawing.Color.Black
        Me.LOSAlertSB2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LOSAlertSB2.Location = New System.Drawing.Point(328, 16)
        Me.LOSAlertSB2.Name = "LOSAlertSB2"
        Me.LOSAlertSB2.Size = New System.Drawing.Size(100, 21)
        Me.LOSAlertSB2.TabIndex = 287
        Me.LOSAlertSB2.Text = "-"
        Me.LOSAlertSB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LOSAlertSB2.valrevexDisableBackColor = False
        Me.LOSAlertSB2.valrevexDisableText = False
        Me.LOSAlertSB2.valrevexDpArrayIndex = 1
        Me.LOSAlertSB2.valrevexDpName = "LOSAlert"
        Me.LOSAlertSB2.valrevexGrpIndex = 5
        '
        'lblLOSAlertSB2
        '
        Me.lblLOSAlertSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSAlertSB2.Location = New System.Drawing.Point(248, 16)
        Me.lblLOSAlertSB2.Name = "lblLOSAlertSB2"
        Me.lblLOSAlertSB2.Size = New System.Drawing.Size(88, 21)
        Me.lblLOSAlertSB2.TabIndex = 286
        Me.lblLOSAlertSB2.Text = "LOS Status"
        Me.lblLOSAlertSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSAlertSB2.valrevexDpArrayIndex = 1
        Me.lblLOSAlertSB2.valrevexDpName = "LOSAlert"
        Me.lblLOSAlertSB2.valrevexGrpIndex = 5
        '
        'tpCIOSB1
        '
        Me.tpCIOSB1.Controls.Add(Me.grbDeglitchSetup1)
        Me.tpCIOSB1.Controls.Add(Me.grbInterfaceSB1)
        Me.tpCIOSB1.Controls.Add(Me.grbCctSetup1)
        Me.tpCIOSB1.Controls.Add(Me.grbSBPacketStatus1)
        Me.tpCIOSB1.Location = New System.Drawing.Point(4, 4)
        Me.tpCIOSB1.Name = "tpCIOSB1"
        Me.tpCIOSB1.Size = New System.Drawing.Size(456, 313)
        Me.tpCIOSB1.TabIndex = 0
        Me.tpCIOSB1.Text = "Sub Board 1"
        '
        'grbDeglitchSetup1
        '
        Me.grbDeglitchSetup1.Controls.Add(Me.grbUpdatePeriodSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.XTimeSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.UpdateOnPollSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.UpdateOnNewSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.UpdatePeriodicSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.lblUpdateOnPollSB1)
        Me.grbDeglitchSetup1.Controls.Add(Me.lblXTimeSB1)
        Me.grbDeglitchSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeglitchSetup1.Location = New System.Drawing.Point(1, 40)
        Me.grbDeglitchSetup1.Name = "grbDeglitchSetup1"
        Me.grbDeglitchSetup1.Size = New System.Drawing.Size(453, 114)
        Me.grbDeglitchSetup1.TabIndex = 148
        Me.grbDeglitchSetup1.TabStop = False
        Me.grbDeglitchSetup1.Text = "Deglitch Setup"
        Me.grbDeglitchSetup1.Visible = False
        '
        'grbUpdatePeriodSB1
        '
        Me.grbUpdatePeriodSB1.Controls.Add(Me.pUpdatePeriodSB1)
        Me.grbUpdatePeriodSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUpdatePeriodSB1.Location = New System.Drawing.Point(224, 64)
        Me.grbUpdatePeriodSB1.Name = "grbUpdatePeriodSB1"
        Me.grbUpdatePeriodSB1.Size = New System.Drawing.Size(224, 46)
        Me.grbUpdatePeriodSB1.TabIndex = 291
        Me.grbUpdatePeriodSB1.TabStop = False
        Me.grbUpdatePeriodSB1.Visible = False
        '
        'pUpdatePeriodSB1
        '
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb1SB1)
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb2SB1)
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb3SB1)
        Me.pUpdatePeriodSB1.Controls.Add(Me.rb4SB1)
        Me.pUpdatePeriodSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pUpdatePeriodSB1.Location = New System.Drawing.Point(5, 8)
        Me.pUpdatePeriodSB1.Name = "pUpdatePeriodSB1"
        Me.pUpdatePeriodSB1.Size = New System.Drawing.Size(214, 36)
        Me.pUpdatePeriodSB1.TabIndex = 287
        Me.pUpdatePeriodSB1.valrevexDisableBackColor = True
        Me.pUpdatePeriodSB1.valrevexDisableText = False
        Me.pUpdatePeriodSB1.valrevexDpName = "UpdatePeriod"
        Me.pUpdatePeriodSB1.valrevexGrpIndex = 5
        Me.pUpdatePeriodSB1.valrevexShowValueAsLabel = False
        Me.pUpdatePeriodSB1.valrevexUseOwnStatusColor = False
        '
        'rb1SB1
        '
        Me.rb1SB1.CausesValidation = False
        Me.rb1SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb1SB1.HiddenValue = Nothing
        Me.rb1SB1.Location = New System.Drawing.Point(2, 2)
        Me.rb1SB1.Name = "rb1SB1"
        Me.rb1SB1.SetColor = System.Drawing.Color.Empty
        Me.rb1SB1.SetNoCheck = False
        Me.rb1SB1.SetReadOnly = False
        Me.rb1SB1.Size = New System.Drawing.Size(98, 15)
        Me.rb1SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb1SB1.TabIndex = 3
        Me.rb1SB1.Text = "4 ms"
        '
        'rb2SB1
        '
        Me.rb2SB1.CausesValidation = False
        Me.rb2SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb2SB1.HiddenValue = Nothing
        Me.rb2SB1.Location = New System.Drawing.Point(2, 18)
        Me.rb2SB1.Name = "rb2SB1"
        Me.rb2SB1.SetColor = System.Drawing.Color.Empty
        Me.rb2SB1.SetNoCheck = False
        Me.rb2SB1.SetReadOnly = False
        Me.rb2SB1.Size = New System.Drawing.Size(98, 15)
        Me.rb2SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb2SB1.TabIndex = 4
        Me.rb2SB1.Text = "136 ms"
        '
        'rb3SB1
        '
        Me.rb3SB1.CausesValidation = False
        Me.rb3SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb3SB1.HiddenValue = Nothing
        Me.rb3SB1.Location = New System.Drawing.Point(108, 2)
        Me.rb3SB1.Name = "rb3SB1"
        Me.rb3SB1.SetColor = System.Drawing.Color.Empty
        Me.rb3SB1.SetNoCheck = False
        Me.rb3SB1.SetReadOnly = False
        Me.rb3SB1.Size = New System.Drawing.Size(104, 15)
        Me.rb3SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb3SB1.TabIndex = 5
        Me.rb3SB1.Text = "4 sec"
        '
        'rb4SB1
        '
        Me.rb4SB1.CausesValidation = False
        Me.rb4SB1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb4SB1.HiddenValue = Nothing
        Me.rb4SB1.Location = New System.Drawing.Point(108, 18)
        Me.rb4SB1.Name = "rb4SB1"
        Me.rb4SB1.SetColor = System.Drawing.Color.Empty
        Me.rb4SB1.SetNoCheck = False
        Me.rb4SB1.SetReadOnly = False
        Me.rb4SB1.Size = New System.Drawing.Size(104, 15)
        Me.rb4SB1.StatusColor = System.Drawing.SystemColors.Window
        Me.rb4SB1.TabIndex = 6
        Me.rb4SB1.Text = "2.3 min"
        '
        'XTimeSB1
        '
        Me.XTimeSB1.BackColor = System.Drawing.SystemColors.Window
        Me.XTimeSB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XTimeSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XTimeSB1.ForeColor = System.Drawing.Color.Black
        Me.XTimeSB1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XTimeSB1.ItemHeight = 13
        Me.XTimeSB1.Location = New System.Drawing.Point(112, 19)
        Me.XTimeSB1.MaxDropDownItems = 20
        Me.XTimeSB1.Name = "XTimeSB1"
        Me.XTimeSB1.Size = New System.Drawing.Size(100, 21)
        Me.XTimeSB1.TabIndex = 233
        Me.XTimeSB1.ValuesToDiscard = Nothing
        Me.XTimeSB1.ValuesToKeep = Nothing
        Me.XTimeSB1.valrevexDisableText = False
        Me.XTimeSB1.valrevexDpAdditionalValue = Nothing
        Me.XTimeSB1.valrevexDpMax = 0
        Me.XTimeSB1.valrevexDpMin = 0
        Me.XTimeSB1.valrevexDpName = "XTime"
        Me.XTimeSB1.valrevexGrpIndex = 5
        '
        'UpdateOnPollSB1
        '
        Me.UpdateOnPollSB1.BackColor = System.Drawing.SystemColors.Window
        Me.UpdateOnPollSB1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateOnPollSB1.ForeColor = System.Drawing.Color.Black
        Me.UpdateOnPollSB1.Location = New System.Drawing.Point(112, 45)
        Me.UpdateOnPollSB1.Name = "UpdateOnPollSB1"
        Me.UpdateOnPollSB1.Size = New System.Drawing.Size(100, 17)
        Me.UpdateOnPollSB1.TabIndex = 234
        Me.UpdateOnPollSB1.valrevexDisableBackColor = False
        Me.UpdateOnPollSB1.valrevexDpName = "UpdateOnPoll"
        Me.UpdateOnPollSB1.valrevexGrpIndex = 5
    End Sub

#End Region

End Class
