Partial Public Class Evolution2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        VtWanTestSetupR15.Name = "VtWanTestSetupR15"
        VtWanTestSetupR15.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupR15.TabIndex = 740
        VtWanTestSetupR15.ValuesToDiscard = Nothing
        VtWanTestSetupR15.ValuesToKeep = Nothing
        VtWanTestSetupR15.valrevexDisableText = False
        VtWanTestSetupR15.valrevexDpAdditionalValue = "-"
        VtWanTestSetupR15.valrevexDpMax = 15
        VtWanTestSetupR15.valrevexDpMin = 1
        VtWanTestSetupR15.valrevexDpName = "VtWanTestSetupR15"
        VtWanTestSetupR15.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR22
        '
        Me.VtCbwTestSetupR22.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR22.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR22.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR22.ItemHeight = 13
        Me.VtCbwTestSetupR22.Location = New System.Drawing.Point(232, 157)
        Me.VtCbwTestSetupR22.MaxDropDownItems = 15
        Me.VtCbwTestSetupR22.Name = "VtCbwTestSetupR22"
        Me.VtCbwTestSetupR22.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR22.TabIndex = 740
        Me.VtCbwTestSetupR22.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR22.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR22.valrevexDisableText = False
        Me.VtCbwTestSetupR22.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR22.valrevexDpMax = 15
        Me.VtCbwTestSetupR22.valrevexDpMin = 1
        Me.VtCbwTestSetupR22.valrevexDpName = "VtCbwTestSetupR22"
        Me.VtCbwTestSetupR22.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR15
        '
        Me.VtCbwTestSetupR15.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR15.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR15.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR15.ItemHeight = 13
        Me.VtCbwTestSetupR15.Location = New System.Drawing.Point(232, 17)
        Me.VtCbwTestSetupR15.MaxDropDownItems = 15
        Me.VtCbwTestSetupR15.Name = "VtCbwTestSetupR15"
        Me.VtCbwTestSetupR15.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR15.TabIndex = 740
        Me.VtCbwTestSetupR15.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR15.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR15.valrevexDisableText = False
        Me.VtCbwTestSetupR15.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR15.valrevexDpMax = 15
        Me.VtCbwTestSetupR15.valrevexDpMin = 1
        Me.VtCbwTestSetupR15.valrevexDpName = "VtCbwTestSetupR15"
        Me.VtCbwTestSetupR15.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR22
        '
        Me.VtWanTestSetupR22.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR22.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR22.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR22.ItemHeight = 13
        Me.VtWanTestSetupR22.Location = New System.Drawing.Point(192, 157)
        Me.VtWanTestSetupR22.MaxDropDownItems = 15
        Me.VtWanTestSetupR22.Name = "VtWanTestSetupR22"
        Me.VtWanTestSetupR22.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR22.TabIndex = 740
        Me.VtWanTestSetupR22.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR22.ValuesToKeep = Nothing
        Me.VtWanTestSetupR22.valrevexDisableText = False
        Me.VtWanTestSetupR22.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR22.valrevexDpMax = 15
        Me.VtWanTestSetupR22.valrevexDpMin = 1
        Me.VtWanTestSetupR22.valrevexDpName = "VtWanTestSetupR22"
        Me.VtWanTestSetupR22.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR2
        '
        Me.VtWanTestSetupR2.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR2.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR2.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR2.ItemHeight = 13
        Me.VtWanTestSetupR2.Location = New System.Drawing.Point(40, 37)
        Me.VtWanTestSetupR2.MaxDropDownItems = 15
        Me.VtWanTestSetupR2.Name = "VtWanTestSetupR2"
        Me.VtWanTestSetupR2.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR2.TabIndex = 740
        Me.VtWanTestSetupR2.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR2.ValuesToKeep = Nothing
        Me.VtWanTestSetupR2.valrevexDisableText = False
        Me.VtWanTestSetupR2.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR2.valrevexDpMax = 15
        Me.VtWanTestSetupR2.valrevexDpMin = 1
        Me.VtWanTestSetupR2.valrevexDpName = "VtWanTestSetupR2"
        Me.VtWanTestSetupR2.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR8
        '
        Me.VtCbwTestSetupR8.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR8.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR8.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR8.ItemHeight = 13
        Me.VtCbwTestSetupR8.Location = New System.Drawing.Point(80, 157)
        Me.VtCbwTestSetupR8.MaxDropDownItems = 15
        Me.VtCbwTestSetupR8.Name = "VtCbwTestSetupR8"
        Me.VtCbwTestSetupR8.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR8.TabIndex = 740
        Me.VtCbwTestSetupR8.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR8.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR8.valrevexDisableText = False
        Me.VtCbwTestSetupR8.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR8.valrevexDpMax = 15
        Me.VtCbwTestSetupR8.valrevexDpMin = 1
        Me.VtCbwTestSetupR8.valrevexDpName = "VtCbwTestSetupR8"
        Me.VtCbwTestSetupR8.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR2
        '
        Me.VtCbwTestSetupR2.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR2.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR2.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR2.ItemHeight = 13
        Me.VtCbwTestSetupR2.Location = New System.Drawing.Point(80, 37)
        Me.VtCbwTestSetupR2.MaxDropDownItems = 15
        Me.VtCbwTestSetupR2.Name = "VtCbwTestSetupR2"
        Me.VtCbwTestSetupR2.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR2.TabIndex = 740
        Me.VtCbwTestSetupR2.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR2.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR2.valrevexDisableText = False
        Me.VtCbwTestSetupR2.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR2.valrevexDpMax = 15
        Me.VtCbwTestSetupR2.valrevexDpMin = 1
        Me.VtCbwTestSetupR2.valrevexDpName = "VtCbwTestSetupR2"
        Me.VtCbwTestSetupR2.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR8
        '
        Me.VtWanTestSetupR8.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR8.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR8.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR8.ItemHeight = 13
        Me.VtWanTestSetupR8.Location = New System.Drawing.Point(40, 157)
        Me.VtWanTestSetupR8.MaxDropDownItems = 15
        Me.VtWanTestSetupR8.Name = "VtWanTestSetupR8"
        Me.VtWanTestSetupR8.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR8.TabIndex = 740
        Me.VtWanTestSetupR8.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR8.ValuesToKeep = Nothing
        Me.VtWanTestSetupR8.valrevexDisableText = False
        Me.VtWanTestSetupR8.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR8.valrevexDpMax = 15
        Me.VtWanTestSetupR8.valrevexDpMin = 1
        Me.VtWanTestSetupR8.valrevexDpName = "VtWanTestSetupR8"
        Me.VtWanTestSetupR8.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR16
        '
        Me.VtWanTestSetupR16.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR16.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR16.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR16.ItemHeight = 13
        Me.VtWanTestSetupR16.Location = New System.Drawing.Point(192, 37)
        Me.VtWanTestSetupR16.MaxDropDownItems = 15
        Me.VtWanTestSetupR16.Name = "VtWanTestSetupR16"
        Me.VtWanTestSetupR16.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR16.TabIndex = 740
        Me.VtWanTestSetupR16.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR16.ValuesToKeep = Nothing
        Me.VtWanTestSetupR16.valrevexDisableText = False
        Me.VtWanTestSetupR16.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR16.valrevexDpMax = 15
        Me.VtWanTestSetupR16.valrevexDpMin = 1
        Me.VtWanTestSetupR16.valrevexDpName = "VtWanTestSetupR16"
        Me.VtWanTestSetupR16.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR17
        '
        Me.VtCbwTestSetupR17.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR17.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR17.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR17.ItemHeight = 13
        Me.VtCbwTestSetupR17.Location = New System.Drawing.Point(232, 57)
        Me.VtCbwTestSetupR17.MaxDropDownItems = 15
        Me.VtCbwTestSetupR17.Name = "VtCbwTestSetupR17"
        Me.VtCbwTestSetupR17.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR17.TabIndex = 740
        Me.VtCbwTestSetupR17.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR17.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR17.valrevexDisableText = False
        Me.VtCbwTestSetupR17.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR17.valrevexDpMax = 15
        Me.VtCbwTestSetupR17.valrevexDpMin = 1
        Me.VtCbwTestSetupR17.valrevexDpName = "VtCbwTestSetupR17"
        Me.VtCbwTestSetupR17.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR16
        '
        Me.VtCbwTestSetupR16.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR16.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR16.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR16.ItemHeight = 13
        Me.VtCbwTestSetupR16.Location = New System.Drawing.Point(232, 37)
        Me.VtCbwTestSetupR16.MaxDropDownItems = 15
        Me.VtCbwTestSetupR16.Name = "VtCbwTestSetupR16"
        Me.VtCbwTestSetupR16.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR16.TabIndex = 740
        Me.VtCbwTestSetupR16.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR16.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR16.valrevexDisableText = False
        Me.VtCbwTestSetupR16.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR16.valrevexDpMax = 15
        Me.VtCbwTestSetupR16.valrevexDpMin = 1
        Me.VtCbwTestSetupR16.valrevexDpName = "VtCbwTestSetupR16"
        Me.VtCbwTestSetupR16.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR17
        '
        Me.VtWanTestSetupR17.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR17.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR17.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR17.ItemHeight = 13
        Me.VtWanTestSetupR17.Location = New System.Drawing.Point(192, 57)
        Me.VtWanTestSetupR17.MaxDropDownItems = 15
        Me.VtWanTestSetupR17.Name = "VtWanTestSetupR17"
        Me.VtWanTestSetupR17.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR17.TabIndex = 740
        Me.VtWanTestSetupR17.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR17.ValuesToKeep = Nothing
        Me.VtWanTestSetupR17.valrevexDisableText = False
        Me.VtWanTestSetupR17.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR17.valrevexDpMax = 15
        Me.VtWanTestSetupR17.valrevexDpMin = 1
        Me.VtWanTestSetupR17.valrevexDpName = "VtWanTestSetupR17"
        Me.VtWanTestSetupR17.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR7
        '
        Me.VtWanTestSetupR7.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR7.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR7.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR7.ItemHeight = 13
        Me.VtWanTestSetupR7.Location = New System.Drawing.Point(40, 137)
        Me.VtWanTestSetupR7.MaxDropDownItems = 15
        Me.VtWanTestSetupR7.Name = "VtWanTestSetupR7"
        Me.VtWanTestSetupR7.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR7.TabIndex = 740
        Me.VtWanTestSetupR7.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR7.ValuesToKeep = Nothing
        Me.VtWanTestSetupR7.valrevexDisableText = False
        Me.VtWanTestSetupR7.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR7.valrevexDpMax = 15
        Me.VtWanTestSetupR7.valrevexDpMin = 1
        Me.VtWanTestSetupR7.valrevexDpName = "VtWanTestSetupR7"
        Me.VtWanTestSetupR7.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR3
        '
        Me.VtCbwTestSetupR3.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR3.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR3.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR3.ItemHeight = 13
        Me.VtCbwTestSetupR3.Location = New System.Drawing.Point(80, 57)
        Me.VtCbwTestSetupR3.MaxDropDownItems = 15
        Me.VtCbwTestSetupR3.Name = "VtCbwTestSetupR3"
        Me.VtCbwTestSetupR3.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR3.TabIndex = 740
        Me.VtCbwTestSetupR3.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR3.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR3.valrevexDisableText = False
        Me.VtCbwTestSetupR3.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR3.valrevexDpMax = 15
        Me.VtCbwTestSetupR3.valrevexDpMin = 1
        Me.VtCbwTestSetupR3.valrevexDpName = "VtCbwTestSetupR3"
        Me.VtCbwTestSetupR3.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR7
        '
        Me.VtCbwTestSetupR7.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR7.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR7.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR7.ItemHeight = 13
        Me.VtCbwTestSetupR7.Location = New System.Drawing.Point(80, 137)
        Me.VtCbwTestSetupR7.MaxDropDownItems = 15
        Me.VtCbwTestSetupR7.Name = "VtCbwTestSetupR7"
        Me.VtCbwTestSetupR7.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR7.TabIndex = 740
        Me.VtCbwTestSetupR7.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR7.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR7.valrevexDisableText = False
        Me.VtCbwTestSetupR7.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR7.valrevexDpMax = 15
        Me.VtCbwTestSetupR7.valrevexDpMin = 1
        Me.VtCbwTestSetupR7.valrevexDpName = "VtCbwTestSetupR7"
        Me.VtCbwTestSetupR7.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR3
        '
        Me.VtWanTestSetupR3.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR3.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR3.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR3.ItemHeight = 13
        Me.VtWanTestSetupR3.Location = New System.Drawing.Point(40, 57)
        Me.VtWanTestSetupR3.MaxDropDownItems = 15
        Me.VtWanTestSetupR3.Name = "VtWanTestSetupR3"
        Me.VtWanTestSetupR3.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR3.TabIndex = 740
        Me.VtWanTestSetupR3.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR3.ValuesToKeep = Nothing
        Me.VtWanTestSetupR3.valrevexDisableText = False
        Me.VtWanTestSetupR3.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR3.valrevexDpMax = 15
        Me.VtWanTestSetupR3.valrevexDpMin = 1
        Me.VtWanTestSetupR3.valrevexDpName = "VtWanTestSetupR3"
        Me.VtWanTestSetupR3.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR21
        '
        Me.VtWanTestSetupR21.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR21.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR21.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR21.ItemHeight = 13
        Me.VtWanTestSetupR21.Location = New System.Drawing.Point(192, 137)
        Me.VtWanTestSetupR21.MaxDropDownItems = 15
        Me.VtWanTestSetupR21.Name = "VtWanTestSetupR21"
        Me.VtWanTestSetupR21.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR21.TabIndex = 740
        Me.VtWanTestSetupR21.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR21.ValuesToKeep = Nothing
        Me.VtWanTestSetupR21.valrevexDisableText = False
        Me.VtWanTestSetupR21.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR21.valrevexDpMax = 15
        Me.VtWanTestSetupR21.valrevexDpMin = 1
        Me.VtWanTestSetupR21.valrevexDpName = "VtWanTestSetupR21"
        Me.VtWanTestSetupR21.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR21
        '
        Me.VtCbwTestSetupR21.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR21.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR21.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupR21.ItemHeight = 13
        Me.VtCbwTestSetupR21.Location = New System.Drawing.Point(232, 137)
        Me.VtCbwTestSetupR21.MaxDropDownItems = 15
        Me.VtCbwTestSetupR21.Name = "VtCbwTestSetupR21"
        Me.VtCbwTestSetupR21.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR21.TabIndex = 740
        Me.VtCbwTestSetupR21.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR21.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR21.valrevexDisableText = False
        Me.VtCbwTestSetupR21.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR21.valrevexDpMax = 15
        Me.VtCbwTestSetupR21.valrevexDpMin = 1
        Me.VtCbwTestSetupR21.valrevexDpName = "VtCbwTestSetupR21"
        Me.VtCbwTestSetupR21.valrevexGrpIndex = 2
        '
        'pnlTestLeft
        '
        Me.pnlTestLeft.Controls.Add(Me.lblWanTestCol1)
        Me.pnlTestLeft.Controls.Add(Me.lblCbwTestCol1)
        Me.pnlTestLeft.Controls.Add(Me.lblVt1)
        Me.pnlTestLeft.Controls.Add(Me.lblVt2)
        Me.pnlTestLeft.Controls.Add(Me.lblVt5)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL28)
        Me.pnlTestLeft.Controls.Add(Me.lblVt11)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL28)
        Me.pnlTestLeft.Controls.Add(Me.lblVt3)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL14)
        Me.pnlTestLeft.Controls.Add(Me.lblVt9)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL14)
        Me.pnlTestLeft.Controls.Add(Me.lblVt6)
        Me.pnlTestLeft.Controls.Add(Me.lblVt12)
        Me.pnlTestLeft.Controls.Add(Me.lblVt7)
        Me.pnlTestLeft.Controls.Add(Me.lblVt13)
        Me.pnlTestLeft.Controls.Add(Me.lblVt4)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL26)
        Me.pnlTestLeft.Controls.Add(Me.lblVt10)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL26)
        Me.pnlTestLeft.Controls.Add(Me.lblVt8)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL12)
        Me.pnlTestLeft.Controls.Add(Me.lblVt14)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL12)
        Me.pnlTestLeft.Controls.Add(Me.lblVtTestCol1)
        Me.pnlTestLeft.Controls.Add(Me.lblCbwTestCol2)
        Me.pnlTestLeft.Controls.Add(Me.lblVt15)
        Me.pnlTestLeft.Controls.Add(Me.lblVt16)
        Me.pnlTestLeft.Controls.Add(Me.lblVt19)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL20)
        Me.pnlTestLeft.Controls.Add(Me.lblVt25)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL20)
        Me.pnlTestLeft.Controls.Add(Me.lblVt17)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL6)
        Me.pnlTestLeft.Controls.Add(Me.lblVt23)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL6)
        Me.pnlTestLeft.Controls.Add(Me.lblVt20)
        Me.pnlTestLeft.Controls.Add(Me.lblVt26)
        Me.pnlTestLeft.Controls.Add(Me.lblVt21)
        Me.pnlTestLeft.Controls.Add(Me.lblVt27)
        Me.pnlTestLeft.Controls.Add(Me.lblVt18)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL27)
        Me.pnlTestLeft.Controls.Add(Me.lblVt24)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL27)
        Me.pnlTestLeft.Controls.Add(Me.lblVt22)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL13)
        Me.pnlTestLeft.Controls.Add(Me.lblVt28)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL13)
        Me.pnlTestLeft.Controls.Add(Me.lblWanTestCol2)
        Me.pnlTestLeft.Controls.Add(Me.lblVtTestCol2)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL1)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL2)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL1)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL25)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL15)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL25)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL15)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL11)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL7)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL11)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL2)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL16)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL16)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL7)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL21)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL19)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL21)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL19)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL3)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL5)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL3)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL5)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL17)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL17)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL8)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL8)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL22)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL24)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL22)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL24)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL4)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL10)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL4)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL10)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL18)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL18)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL9)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL9)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL23)
        Me.pnlTestLeft.Controls.Add(Me.VtCbwTestSetupL23)
        Me.pnlTestLeft.Location = New System.Drawing.Point(2, 7)
        Me.pnlTestLeft.Name = "pnlTestLeft"
        Me.pnlTestLeft.Size = New System.Drawing.Size(284, 308)
        Me.pnlTestLeft.TabIndex = 741
        Me.pnlTestLeft.Visible = False
        '
        'lblWanTestCol1
        '
        Me.lblWanTestCol1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanTestCol1.Location = New System.Drawing.Point(40, 1)
        Me.lblWanTestCol1.Name = "lblWanTestCol1"
        Me.lblWanTestCol1.Size = New System.Drawing.Size(41, 14)
        Me.lblWanTestCol1.TabIndex = 551
        Me.lblWanTestCol1.Text = "WAN"
        Me.lblWanTestCol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwTestCol1
        '
        Me.lblCbwTestCol1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwTestCol1.Location = New System.Drawing.Point(80, 1)
        Me.lblCbwTestCol1.Name = "lblCbwTestCol1"
        Me.lblCbwTestCol1.Size = New System.Drawing.Size(41, 14)
        Me.lblCbwTestCol1.TabIndex = 552
        Me.lblCbwTestCol1.Text = "CBW"
        Me.lblCbwTestCol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVt1
        '
        Me.lblVt1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt1.Location = New System.Drawing.Point(1, 17)
        Me.lblVt1.Name = "lblVt1"
        Me.lblVt1.Size = New System.Drawing.Size(32, 20)
        Me.lblVt1.TabIndex = 553
        Me.lblVt1.Tag = "1"
        Me.lblVt1.Text = "#1"
        Me.lblVt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt2
        '
        Me.lblVt2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt2.Location = New System.Drawing.Point(1, 37)
        Me.lblVt2.Name = "lblVt2"
        Me.lblVt2.Size = New System.Drawing.Size(32, 20)
        Me.lblVt2.TabIndex = 567
        Me.lblVt2.Tag = "2"
        Me.lblVt2.Text = "#2"
        Me.lblVt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt5
        '
        Me.lblVt5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt5.Location = New System.Drawing.Point(1, 97)
        Me.lblVt5.Name = "lblVt5"
        Me.lblVt5.Size = New System.Drawing.Size(32, 20)
        Me.lblVt5.TabIndex = 554
        Me.lblVt5.Tag = "5"
        Me.lblVt5.Text = "#5"
        Me.lblVt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL28
        '
        Me.VtCbwTestSetupL28.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL28.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL28.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL28.ItemHeight = 13
        Me.VtCbwTestSetupL28.Location = New System.Drawing.Point(233, 277)
        Me.VtCbwTestSetupL28.MaxDropDownItems = 15
        Me.VtCbwTestSetupL28.Name = "VtCbwTestSetupL28"
        Me.VtCbwTestSetupL28.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL28.TabIndex = 740
        Me.VtCbwTestSetupL28.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL28.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL28.valrevexDisableText = False
        Me.VtCbwTestSetupL28.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL28.valrevexDpMax = 15
        Me.VtCbwTestSetupL28.valrevexDpMin = 1
        Me.VtCbwTestSetupL28.valrevexDpName = "VtCbwTestSetupL28"
        Me.VtCbwTestSetupL28.valrevexGrpIndex = 2
        '
        'lblVt11
        '
        Me.lblVt11.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt11.Location = New System.Drawing.Point(1, 217)
        Me.lblVt11.Name = "lblVt11"
        Me.lblVt11.Size = New System.Drawing.Size(32, 20)
        Me.lblVt11.TabIndex = 555
        Me.lblVt11.Tag = "11"
        Me.lblVt11.Text = "#11"
        Me.lblVt11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL28
        '
        Me.VtWanTestSetupL28.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL28.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL28.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL28.ItemHeight = 13
        Me.VtWanTestSetupL28.Location = New System.Drawing.Point(193, 277)
        Me.VtWanTestSetupL28.MaxDropDownItems = 15
        Me.VtWanTestSetupL28.Name = "VtWanTestSetupL28"
        Me.VtWanTestSetupL28.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL28.TabIndex = 740
        Me.VtWanTestSetupL28.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL28.ValuesToKeep = Nothing
        Me.VtWanTestSetupL28.valrevexDisableText = False
        Me.VtWanTestSetupL28.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL28.valrevexDpMax = 15
        Me.VtWanTestSetupL28.valrevexDpMin = 1
        Me.VtWanTestSetupL28.valrevexDpName = "VtWanTestSetupL28"
        Me.VtWanTestSetupL28.valrevexGrpIndex = 2
        '
        'lblVt3
        '
        Me.lblVt3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt3.Location = New System.Drawing.Point(1, 57)
        Me.lblVt3.Name = "lblVt3"
        Me.lblVt3.Size = New System.Drawing.Size(32, 20)
        Me.lblVt3.TabIndex = 556
        Me.lblVt3.Tag = "3"
        Me.lblVt3.Text = "#3"
        Me.lblVt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL14
        '
        Me.VtCbwTestSetupL14.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL14.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL14.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL14.ItemHeight = 13
        Me.VtCbwTestSetupL14.Location = New System.Drawing.Point(80, 277)
        Me.VtCbwTestSetupL14.MaxDropDownItems = 15
        Me.VtCbwTestSetupL14.Name = "VtCbwTestSetupL14"
        Me.VtCbwTestSetupL14.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL14.TabIndex = 740
        Me.VtCbwTestSetupL14.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL14.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL14.valrevexDisableText = False
        Me.VtCbwTestSetupL14.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL14.valrevexDpMax = 15
        Me.VtCbwTestSetupL14.valrevexDpMin = 1
        Me.VtCbwTestSetupL14.valrevexDpName = "VtCbwTestSetupL14"
        Me.VtCbwTestSetupL14.valrevexGrpIndex = 2
        '
        'lblVt9
        '
        Me.lblVt9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt9.Location = New System.Drawing.Point(1, 177)
        Me.lblVt9.Name = "lblVt9"
        Me.lblVt9.Size = New System.Drawing.Size(32, 20)
        Me.lblVt9.TabIndex = 557
        Me.lblVt9.Tag = "9"
        Me.lblVt9.Text = "#9"
        Me.lblVt9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL14
        '
        Me.VtWanTestSetupL14.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL14.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL14.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL14.ItemHeight = 13
        Me.VtWanTestSetupL14.Location = New System.Drawing.Point(40, 277)
        Me.VtWanTestSetupL14.MaxDropDownItems = 15
        Me.VtWanTestSetupL14.Name = "VtWanTestSetupL14"
        Me.VtWanTestSetupL14.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL14.TabIndex = 740
        Me.VtWanTestSetupL14.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL14.ValuesToKeep = Nothing
        Me.VtWanTestSetupL14.valrevexDisableText = False
        Me.VtWanTestSetupL14.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL14.valrevexDpMax = 15
        Me.VtWanTestSetupL14.valrevexDpMin = 1
        Me.VtWanTestSetupL14.valrevexDpName = "VtWanTestSetupL14"
        Me.VtWanTestSetupL14.valrevexGrpIndex = 2
        '
        'lblVt6
        '
        Me.lblVt6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt6.Location = New System.Drawing.Point(1, 117)
        Me.lblVt6.Name = "lblVt6"
        Me.lblVt6.Size = New System.Drawing.Size(32, 20)
        Me.lblVt6.TabIndex = 566
        Me.lblVt6.Tag = "6"
        Me.lblVt6.Text = "#6"
        Me.lblVt6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt12
        '
        Me.lblVt12.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt12.Location = New System.Drawing.Point(1, 236)
        Me.lblVt12.Name = "lblVt12"
        Me.lblVt12.Size = New System.Drawing.Size(32, 20)
        Me.lblVt12.TabIndex = 565
        Me.lblVt12.Tag = "12"
        Me.lblVt12.Text = "#12"
        Me.lblVt12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt7
        '
        Me.lblVt7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt7.Location = New System.Drawing.Point(1, 137)
        Me.lblVt7.Name = "lblVt7"
        Me.lblVt7.Size = New System.Drawing.Size(32, 20)
        Me.lblVt7.TabIndex = 558
        Me.lblVt7.Tag = "7"
        Me.lblVt7.Text = "#7"
        Me.lblVt7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt13
        '
        Me.lblVt13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt13.Location = New System.Drawing.Point(1, 257)
        Me.lblVt13.Name = "lblVt13"
        Me.lblVt13.Size = New System.Drawing.Size(32, 20)
        Me.lblVt13.TabIndex = 559
        Me.lblVt13.Tag = "13"
        Me.lblVt13.Text = "#13"
        Me.lblVt13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt4
        '
        Me.lblVt4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt4.Location = New System.Drawing.Point(1, 77)
        Me.lblVt4.Name = "lblVt4"
        Me.lblVt4.Size = New System.Drawing.Size(32, 20)
        Me.lblVt4.TabIndex = 564
        Me.lblVt4.Tag = "4"
        Me.lblVt4.Text = "#4"
        Me.lblVt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL26
        '
        Me.VtCbwTestSetupL26.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL26.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL26.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL26.ItemHeight = 13
        Me.VtCbwTestSetupL26.Location = New System.Drawing.Point(233, 237)
        Me.VtCbwTestSetupL26.MaxDropDownItems = 15
        Me.VtCbwTestSetupL26.Name = "VtCbwTestSetupL26"
        Me.VtCbwTestSetupL26.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL26.TabIndex = 740
        Me.VtCbwTestSetupL26.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL26.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL26.valrevexDisableText = False
        Me.VtCbwTestSetupL26.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL26.valrevexDpMax = 15
        Me.VtCbwTestSetupL26.valrevexDpMin = 1
        Me.VtCbwTestSetupL26.valrevexDpName = "VtCbwTestSetupL26"
        Me.VtCbwTestSetupL26.valrevexGrpIndex = 2
        '
        'lblVt10
        '
        Me.lblVt10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt10.Location = New System.Drawing.Point(1, 197)
        Me.lblVt10.Name = "lblVt10"
        Me.lblVt10.Size = New System.Drawing.Size(32, 20)
        Me.lblVt10.TabIndex = 568
        Me.lblVt10.Tag = "10"
        Me.lblVt10.Text = "#10"
        Me.lblVt10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL26
        '
        Me.VtWanTestSetupL26.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL26.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL26.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL26.ItemHeight = 13
        Me.VtWanTestSetupL26.Location = New System.Drawing.Point(193, 237)
        Me.VtWanTestSetupL26.MaxDropDownItems = 15
        Me.VtWanTestSetupL26.Name = "VtWanTestSetupL26"
        Me.VtWanTestSetupL26.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL26.TabIndex = 740
        Me.VtWanTestSetupL26.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL26.ValuesToKeep = Nothing
        Me.VtWanTestSetupL26.valrevexDisableText = False
        Me.VtWanTestSetupL26.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL26.valrevexDpMax = 15
        Me.VtWanTestSetupL26.valrevexDpMin = 1
        Me.VtWanTestSetupL26.valrevexDpName = "VtWanTestSetupL26"
        Me.VtWanTestSetupL26.valrevexGrpIndex = 2
        '
        'lblVt8
        '
        Me.lblVt8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt8.Location = New System.Drawing.Point(1, 157)
        Me.lblVt8.Name = "lblVt8"
        Me.lblVt8.Size = New System.Drawing.Size(32, 20)
        Me.lblVt8.TabIndex = 562
        Me.lblVt8.Tag = "8"
        Me.lblVt8.Text = "#8"
        Me.lblVt8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL12
        '
        Me.VtCbwTestSetupL12.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL12.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL12.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL12.ItemHeight = 13
        Me.VtCbwTestSetupL12.Location = New System.Drawing.Point(80, 237)
        Me.VtCbwTestSetupL12.MaxDropDownItems = 15
        Me.VtCbwTestSetupL12.Name = "VtCbwTestSetupL12"
        Me.VtCbwTestSetupL12.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL12.TabIndex = 740
        Me.VtCbwTestSetupL12.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL12.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL12.valrevexDisableText = False
        Me.VtCbwTestSetupL12.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL12.valrevexDpMax = 15
        Me.VtCbwTestSetupL12.valrevexDpMin = 1
        Me.VtCbwTestSetupL12.valrevexDpName = "VtCbwTestSetupL12"
        Me.VtCbwTestSetupL12.valrevexGrpIndex = 2
        '
        'lblVt14
        '
        Me.lblVt14.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt14.Location = New System.Drawing.Point(1, 277)
        Me.lblVt14.Name = "lblVt14"
        Me.lblVt14.Size = New System.Drawing.Size(32, 20)
        Me.lblVt14.TabIndex = 563
        Me.lblVt14.Tag = "14"
        Me.lblVt14.Text = "#14"
        Me.lblVt14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL12
        '
        Me.VtWanTestSetupL12.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    End Sub

End Class
