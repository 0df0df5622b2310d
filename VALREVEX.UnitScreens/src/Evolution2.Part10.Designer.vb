Partial Public Class Evolution2
    Inherits UnitBaseControl

    ''' <summary>
    ''' The piece of the designer's chain that InitializeComponent calls and no file held: the rest of
    ''' VtCbwTestSetupL5 (InitializeComponentPart9 ends inside it) and the left CBW test-setup column's
    ''' other combos, each set up as its right-hand twin in pnlTestRight is (datapoint VtCbw/VtWanTestSetupLn
    ''' of group 2); the tabTestSetup labels; the WIS diagnostics group of tabWis; and the Ethernet tab,
    ''' which takes the groups and the LAN tabs that InitializeComponentPart11 lays out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'VtCbwTestSetupL5 (continued)
        '
        Me.VtCbwTestSetupL5.Name = "VtCbwTestSetupL5"
        Me.VtCbwTestSetupL5.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL5.TabIndex = 740
        Me.VtCbwTestSetupL5.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL5.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL5.valrevexDisableText = False
        Me.VtCbwTestSetupL5.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL5.valrevexDpMax = 15
        Me.VtCbwTestSetupL5.valrevexDpMin = 1
        Me.VtCbwTestSetupL5.valrevexDpName = "VtCbwTestSetupL5"
        Me.VtCbwTestSetupL5.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL3
        '
        Me.VtCbwTestSetupL3.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL3.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL3.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL3.ItemHeight = 13
        Me.VtCbwTestSetupL3.Location = New System.Drawing.Point(80, 57)
        Me.VtCbwTestSetupL3.MaxDropDownItems = 15
        Me.VtCbwTestSetupL3.Name = "VtCbwTestSetupL3"
        Me.VtCbwTestSetupL3.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL3.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL3.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL3.valrevexDisableText = False
        Me.VtCbwTestSetupL3.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL3.valrevexDpMax = 15
        Me.VtCbwTestSetupL3.valrevexDpMin = 1
        Me.VtCbwTestSetupL3.valrevexDpName = "VtCbwTestSetupL3"
        Me.VtCbwTestSetupL3.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL5
        '
        Me.VtWanTestSetupL5.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL5.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL5.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupL5.ItemHeight = 13
        Me.VtWanTestSetupL5.Location = New System.Drawing.Point(40, 97)
        Me.VtWanTestSetupL5.MaxDropDownItems = 15
        Me.VtWanTestSetupL5.Name = "VtWanTestSetupL5"
        Me.VtWanTestSetupL5.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL5.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL5.ValuesToKeep = Nothing
        Me.VtWanTestSetupL5.valrevexDisableText = False
        Me.VtWanTestSetupL5.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL5.valrevexDpMax = 15
        Me.VtWanTestSetupL5.valrevexDpMin = 1
        Me.VtWanTestSetupL5.valrevexDpName = "VtWanTestSetupL5"
        Me.VtWanTestSetupL5.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL17
        '
        Me.VtWanTestSetupL17.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL17.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL17.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL17.ItemHeight = 13
        Me.VtWanTestSetupL17.Location = New System.Drawing.Point(192, 57)
        Me.VtWanTestSetupL17.MaxDropDownItems = 15
        Me.VtWanTestSetupL17.Name = "VtWanTestSetupL17"
        Me.VtWanTestSetupL17.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL17.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL17.ValuesToKeep = Nothing
        Me.VtWanTestSetupL17.valrevexDisableText = False
        Me.VtWanTestSetupL17.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL17.valrevexDpMax = 15
        Me.VtWanTestSetupL17.valrevexDpMin = 1
        Me.VtWanTestSetupL17.valrevexDpName = "VtWanTestSetupL17"
        Me.VtWanTestSetupL17.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL17
        '
        Me.VtCbwTestSetupL17.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL17.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL17.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL17.ItemHeight = 13
        Me.VtCbwTestSetupL17.Location = New System.Drawing.Point(232, 57)
        Me.VtCbwTestSetupL17.MaxDropDownItems = 15
        Me.VtCbwTestSetupL17.Name = "VtCbwTestSetupL17"
        Me.VtCbwTestSetupL17.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL17.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL17.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL17.valrevexDisableText = False
        Me.VtCbwTestSetupL17.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL17.valrevexDpMax = 15
        Me.VtCbwTestSetupL17.valrevexDpMin = 1
        Me.VtCbwTestSetupL17.valrevexDpName = "VtCbwTestSetupL17"
        Me.VtCbwTestSetupL17.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL8
        '
        Me.VtWanTestSetupL8.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL8.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL8.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL8.ItemHeight = 13
        Me.VtWanTestSetupL8.Location = New System.Drawing.Point(40, 157)
        Me.VtWanTestSetupL8.MaxDropDownItems = 15
        Me.VtWanTestSetupL8.Name = "VtWanTestSetupL8"
        Me.VtWanTestSetupL8.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL8.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL8.ValuesToKeep = Nothing
        Me.VtWanTestSetupL8.valrevexDisableText = False
        Me.VtWanTestSetupL8.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL8.valrevexDpMax = 15
        Me.VtWanTestSetupL8.valrevexDpMin = 1
        Me.VtWanTestSetupL8.valrevexDpName = "VtWanTestSetupL8"
        Me.VtWanTestSetupL8.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL8
        '
        Me.VtCbwTestSetupL8.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL8.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL8.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL8.ItemHeight = 13
        Me.VtCbwTestSetupL8.Location = New System.Drawing.Point(80, 157)
        Me.VtCbwTestSetupL8.MaxDropDownItems = 15
        Me.VtCbwTestSetupL8.Name = "VtCbwTestSetupL8"
        Me.VtCbwTestSetupL8.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL8.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL8.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL8.valrevexDisableText = False
        Me.VtCbwTestSetupL8.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL8.valrevexDpMax = 15
        Me.VtCbwTestSetupL8.valrevexDpMin = 1
        Me.VtCbwTestSetupL8.valrevexDpName = "VtCbwTestSetupL8"
        Me.VtCbwTestSetupL8.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL22
        '
        Me.VtWanTestSetupL22.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL22.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL22.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL22.ItemHeight = 13
        Me.VtWanTestSetupL22.Location = New System.Drawing.Point(192, 157)
        Me.VtWanTestSetupL22.MaxDropDownItems = 15
        Me.VtWanTestSetupL22.Name = "VtWanTestSetupL22"
        Me.VtWanTestSetupL22.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL22.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL22.ValuesToKeep = Nothing
        Me.VtWanTestSetupL22.valrevexDisableText = False
        Me.VtWanTestSetupL22.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL22.valrevexDpMax = 15
        Me.VtWanTestSetupL22.valrevexDpMin = 1
        Me.VtWanTestSetupL22.valrevexDpName = "VtWanTestSetupL22"
        Me.VtWanTestSetupL22.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL24
        '
        Me.VtCbwTestSetupL24.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL24.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL24.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupL24.ItemHeight = 13
        Me.VtCbwTestSetupL24.Location = New System.Drawing.Point(232, 197)
        Me.VtCbwTestSetupL24.MaxDropDownItems = 15
        Me.VtCbwTestSetupL24.Name = "VtCbwTestSetupL24"
        Me.VtCbwTestSetupL24.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL24.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL24.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL24.valrevexDisableText = False
        Me.VtCbwTestSetupL24.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL24.valrevexDpMax = 15
        Me.VtCbwTestSetupL24.valrevexDpMin = 1
        Me.VtCbwTestSetupL24.valrevexDpName = "VtCbwTestSetupL24"
        Me.VtCbwTestSetupL24.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL22
        '
        Me.VtCbwTestSetupL22.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL22.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL22.FormatToType = valrevexComboBox.FormatType.None
        Me.VtCbwTestSetupL22.ItemHeight = 13
        Me.VtCbwTestSetupL22.Location = New System.Drawing.Point(232, 157)
        Me.VtCbwTestSetupL22.MaxDropDownItems = 15
        Me.VtCbwTestSetupL22.Name = "VtCbwTestSetupL22"
        Me.VtCbwTestSetupL22.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL22.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL22.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL22.valrevexDisableText = False
        Me.VtCbwTestSetupL22.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL22.valrevexDpMax = 15
        Me.VtCbwTestSetupL22.valrevexDpMin = 1
        Me.VtCbwTestSetupL22.valrevexDpName = "VtCbwTestSetupL22"
        Me.VtCbwTestSetupL22.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL24
        '
        Me.VtWanTestSetupL24.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL24.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL24.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupL24.ItemHeight = 13
        Me.VtWanTestSetupL24.Location = New System.Drawing.Point(192, 197)
        Me.VtWanTestSetupL24.MaxDropDownItems = 15
        Me.VtWanTestSetupL24.Name = "VtWanTestSetupL24"
        Me.VtWanTestSetupL24.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL24.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL24.ValuesToKeep = Nothing
        Me.VtWanTestSetupL24.valrevexDisableText = False
        Me.VtWanTestSetupL24.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL24.valrevexDpMax = 15
        Me.VtWanTestSetupL24.valrevexDpMin = 1
        Me.VtWanTestSetupL24.valrevexDpName = "VtWanTestSetupL24"
        Me.VtWanTestSetupL24.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL4
        '
        Me.VtWanTestSetupL4.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL4.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL4.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupL4.ItemHeight = 13
        Me.VtWanTestSetupL4.Location = New System.Drawing.Point(40, 77)
        Me.VtWanTestSetupL4.MaxDropDownItems = 15
        Me.VtWanTestSetupL4.Name = "VtWanTestSetupL4"
        Me.VtWanTestSetupL4.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL4.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL4.ValuesToKeep = Nothing
        Me.VtWanTestSetupL4.valrevexDisableText = False
        Me.VtWanTestSetupL4.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL4.valrevexDpMax = 15
        Me.VtWanTestSetupL4.valrevexDpMin = 1
        Me.VtWanTestSetupL4.valrevexDpName = "VtWanTestSetupL4"
        Me.VtWanTestSetupL4.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL10
        '
        Me.VtCbwTestSetupL10.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL10.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL10.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupL10.ItemHeight = 13
        Me.VtCbwTestSetupL10.Location = New System.Drawing.Point(80, 197)
        Me.VtCbwTestSetupL10.MaxDropDownItems = 15
        Me.VtCbwTestSetupL10.Name = "VtCbwTestSetupL10"
        Me.VtCbwTestSetupL10.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL10.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL10.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL10.valrevexDisableText = False
        Me.VtCbwTestSetupL10.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL10.valrevexDpMax = 15
        Me.VtCbwTestSetupL10.valrevexDpMin = 1
        Me.VtCbwTestSetupL10.valrevexDpName = "VtCbwTestSetupL10"
        Me.VtCbwTestSetupL10.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL4
        '
        Me.VtCbwTestSetupL4.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL4.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL4.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupL4.ItemHeight = 13
        Me.VtCbwTestSetupL4.Location = New System.Drawing.Point(80, 77)
        Me.VtCbwTestSetupL4.MaxDropDownItems = 15
        Me.VtCbwTestSetupL4.Name = "VtCbwTestSetupL4"
        Me.VtCbwTestSetupL4.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL4.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL4.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL4.valrevexDisableText = False
        Me.VtCbwTestSetupL4.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL4.valrevexDpMax = 15
        Me.VtCbwTestSetupL4.valrevexDpMin = 1
        Me.VtCbwTestSetupL4.valrevexDpName = "VtCbwTestSetupL4"
        Me.VtCbwTestSetupL4.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL10
        '
        Me.VtWanTestSetupL10.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL10.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL10.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupL10.ItemHeight = 13
        Me.VtWanTestSetupL10.Location = New System.Drawing.Point(40, 197)
        Me.VtWanTestSetupL10.MaxDropDownItems = 15
        Me.VtWanTestSetupL10.Name = "VtWanTestSetupL10"
        Me.VtWanTestSetupL10.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL10.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL10.ValuesToKeep = Nothing
        Me.VtWanTestSetupL10.valrevexDisableText = False
        Me.VtWanTestSetupL10.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL10.valrevexDpMax = 15
        Me.VtWanTestSetupL10.valrevexDpMin = 1
        Me.VtWanTestSetupL10.valrevexDpName = "VtWanTestSetupL10"
        Me.VtWanTestSetupL10.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL18
        '
        Me.VtWanTestSetupL18.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL18.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL18.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupL18.ItemHeight = 13
        Me.VtWanTestSetupL18.Location = New System.Drawing.Point(192, 77)
        Me.VtWanTestSetupL18.MaxDropDownItems = 15
        Me.VtWanTestSetupL18.Name = "VtWanTestSetupL18"
        Me.VtWanTestSetupL18.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL18.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL18.ValuesToKeep = Nothing
        Me.VtWanTestSetupL18.valrevexDisableText = False
        Me.VtWanTestSetupL18.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL18.valrevexDpMax = 15
        Me.VtWanTestSetupL18.valrevexDpMin = 1
        Me.VtWanTestSetupL18.valrevexDpName = "VtWanTestSetupL18"
        Me.VtWanTestSetupL18.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL18
        '
        Me.VtCbwTestSetupL18.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL18.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL18.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupL18.ItemHeight = 13
        Me.VtCbwTestSetupL18.Location = New System.Drawing.Point(232, 77)
        Me.VtCbwTestSetupL18.MaxDropDownItems = 15
        Me.VtCbwTestSetupL18.Name = "VtCbwTestSetupL18"
        Me.VtCbwTestSetupL18.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL18.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL18.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL18.valrevexDisableText = False
        Me.VtCbwTestSetupL18.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL18.valrevexDpMax = 15
        Me.VtCbwTestSetupL18.valrevexDpMin = 1
        Me.VtCbwTestSetupL18.valrevexDpName = "VtCbwTestSetupL18"
        Me.VtCbwTestSetupL18.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL9
        '
        Me.VtWanTestSetupL9.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL9.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL9.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupL9.ItemHeight = 13
        Me.VtWanTestSetupL9.Location = New System.Drawing.Point(40, 177)
        Me.VtWanTestSetupL9.MaxDropDownItems = 15
        Me.VtWanTestSetupL9.Name = "VtWanTestSetupL9"
        Me.VtWanTestSetupL9.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL9.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL9.ValuesToKeep = Nothing
        Me.VtWanTestSetupL9.valrevexDisableText = False
        Me.VtWanTestSetupL9.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL9.valrevexDpMax = 15
        Me.VtWanTestSetupL9.valrevexDpMin = 1
        Me.VtWanTestSetupL9.valrevexDpName = "VtWanTestSetupL9"
        Me.VtWanTestSetupL9.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL9
        '
        Me.VtCbwTestSetupL9.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL9.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL9.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupL9.ItemHeight = 13
        Me.VtCbwTestSetupL9.Location = New System.Drawing.Point(80, 177)
        Me.VtCbwTestSetupL9.MaxDropDownItems = 15
        Me.VtCbwTestSetupL9.Name = "VtCbwTestSetupL9"
        Me.VtCbwTestSetupL9.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL9.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL9.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL9.valrevexDisableText = False
        Me.VtCbwTestSetupL9.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL9.valrevexDpMax = 15
        Me.VtCbwTestSetupL9.valrevexDpMin = 1
        Me.VtCbwTestSetupL9.valrevexDpName = "VtCbwTestSetupL9"
        Me.VtCbwTestSetupL9.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL23
        '
        Me.VtWanTestSetupL23.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL23.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL23.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupL23.ItemHeight = 13
        Me.VtWanTestSetupL23.Location = New System.Drawing.Point(192, 177)
        Me.VtWanTestSetupL23.MaxDropDownItems = 15
        Me.VtWanTestSetupL23.Name = "VtWanTestSetupL23"
        Me.VtWanTestSetupL23.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL23.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL23.ValuesToKeep = Nothing
        Me.VtWanTestSetupL23.valrevexDisableText = False
        Me.VtWanTestSetupL23.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL23.valrevexDpMax = 15
        Me.VtWanTestSetupL23.valrevexDpMin = 1
        Me.VtWanTestSetupL23.valrevexDpName = "VtWanTestSetupL23"
        Me.VtWanTestSetupL23.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL23
        '
        Me.VtCbwTestSetupL23.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupL23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupL23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupL23.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupL23.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupL23.ItemHeight = 13
        Me.VtCbwTestSetupL23.Location = New System.Drawing.Point(232, 177)
        Me.VtCbwTestSetupL23.MaxDropDownItems = 15
        Me.VtCbwTestSetupL23.Name = "VtCbwTestSetupL23"
        Me.VtCbwTestSetupL23.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupL23.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupL23.ValuesToKeep = Nothing
        Me.VtCbwTestSetupL23.valrevexDisableText = False
        Me.VtCbwTestSetupL23.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupL23.valrevexDpMax = 15
        Me.VtCbwTestSetupL23.valrevexDpMin = 1
        Me.VtCbwTestSetupL23.valrevexDpName = "VtCbwTestSetupL23"
        Me.VtCbwTestSetupL23.valrevexGrpIndex = 2
        '
        'Label81..Label84, Label138..Label141 (tabTestSetup)
        '
        Me.Label81.Name = "Label81"
        Me.Label81.AutoSize = True
        Me.Label82.Name = "Label82"
        Me.Label82.AutoSize = True
        Me.Label83.Name = "Label83"
        Me.Label83.AutoSize = True
        Me.Label84.Name = "Label84"
        Me.Label84.AutoSize = True
        Me.Label138.Name = "Label138"
        Me.Label138.AutoSize = True
        Me.Label139.Name = "Label139"
        Me.Label139.AutoSize = True
        Me.Label140.Name = "Label140"
        Me.Label140.AutoSize = True
        Me.Label141.Name = "Label141"
        Me.Label141.AutoSize = True
        '
        'lblCbwRangeTestLeft
        '
        Me.lblCbwRangeTestLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwRangeTestLeft.Location = New System.Drawing.Point(2, 318)
        Me.lblCbwRangeTestLeft.Name = "lblCbwRangeTestLeft"
        Me.lblCbwRangeTestLeft.Size = New System.Drawing.Size(284, 16)
        Me.lblCbwRangeTestLeft.Text = "CBW-L (1-28)"
        Me.lblCbwRangeTestLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwRangeTestRight
        '
        Me.lblCbwRangeTestRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwRangeTestRight.Location = New System.Drawing.Point(325, 318)
        Me.lblCbwRangeTestRight.Name = "lblCbwRangeTestRight"
        Me.lblCbwRangeTestRight.Size = New System.Drawing.Size(284, 16)
        Me.lblCbwRangeTestRight.Text = "CBW-R (1-28)"
        Me.lblCbwRangeTestRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbWisDiagnostics (line and section rows: status, BER, CV; the B3 BER threshold; clear CV counters)
        '
        Me.grbWisDiagnostics.Controls.Add(Me.Label22)
        Me.grbWisDiagnostics.Controls.Add(Me.Label14)
        Me.grbWisDiagnostics.Controls.Add(Me.Label15)
        Me.grbWisDiagnostics.Controls.Add(Me.Label107)
        Me.grbWisDiagnostics.Controls.Add(Me.Label108)
        Me.grbWisDiagnostics.Controls.Add(Me.StsLine)
        Me.grbWisDiagnostics.Controls.Add(Me.BerL)
        Me.grbWisDiagnostics.Controls.Add(Me.CvL)
        Me.grbWisDiagnostics.Controls.Add(Me.StsSection)
        Me.grbWisDiagnostics.Controls.Add(Me.BerS)
        Me.grbWisDiagnostics.Controls.Add(Me.CvS)
        Me.grbWisDiagnostics.Controls.Add(Me.lblB3BerThreshold)
        Me.grbWisDiagnostics.Controls.Add(Me.ValrevexComboBox1)
        Me.grbWisDiagnostics.Controls.Add(Me.ClearCvCounters)
        Me.grbWisDiagnostics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbWisDiagnostics.Location = New System.Drawing.Point(8, 3)
        Me.grbWisDiagnostics.Name = "grbWisDiagnostics"
        Me.grbWisDiagnostics.Size = New System.Drawing.Size(633, 103)
        Me.grbWisDiagnostics.TabStop = False
        Me.grbWisDiagnostics.Text = "WIS Diagnostics"
        Me.Label22.Location = New System.Drawing.Point(90, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.Text = "Status"
        Me.Label14.Location = New System.Drawing.Point(196, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 16)
        Me.Label14.Text = "BER"
        Me.Label15.Location = New System.Drawing.Point(302, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 16)
        Me.Label15.Text = "CV"
        Me.Label107.Location = New System.Drawing.Point(8, 36)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(80, 20)
        Me.Label107.Text = "Line"
        Me.Label108.Location = New System.Drawing.Point(8, 60)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(80, 20)
        Me.Label108.Text = "Section"
        Me.StsLine.Location = New System.Drawing.Point(90, 36)
        Me.StsLine.Name = "StsLine"
        Me.StsLine.Size = New System.Drawing.Size(100, 20)
        Me.StsLine.Text = "-"
        Me.StsLine.valrevexDpName = "StsLine"
        Me.StsLine.valrevexGrpIndex = 1
        Me.BerL.Location = New System.Drawing.Point(196, 36)
        Me.BerL.Name = "BerL"
        Me.BerL.Size = New System.Drawing.Size(100, 20)
        Me.BerL.Text = "-"
        Me.BerL.valrevexDpName = "BerL"
        Me.BerL.valrevexGrpIndex = 1
        Me.CvL.Location = New System.Drawing.Point(302, 36)
        Me.CvL.Name = "CvL"
        Me.CvL.Size = New System.Drawing.Size(100, 20)
        Me.CvL.Text = "-"
        Me.CvL.valrevexDpName = "CvL"
        Me.CvL.valrevexGrpIndex = 1
        Me.StsSection.Location = New System.Drawing.Point(90, 60)
        Me.StsSection.Name = "StsSection"
        Me.StsSection.Size = New System.Drawing.Size(100, 20)
        Me.StsSection.Text = "-"
        Me.StsSection.valrevexDpName = "StsSection"
        Me.StsSection.valrevexGrpIndex = 1
        Me.BerS.Location = New System.Drawing.Point(196, 60)
        Me.BerS.Name = "BerS"
        Me.BerS.Size = New System.Drawing.Size(100, 20)
        Me.BerS.Text = "-"
        Me.BerS.valrevexDpName = "BerS"
        Me.BerS.valrevexGrpIndex = 1
        Me.CvS.Location = New System.Drawing.Point(302, 60)
        Me.CvS.Name = "CvS"
        Me.CvS.Size = New System.Drawing.Size(100, 20)
        Me.CvS.Text = "-"
        Me.CvS.valrevexDpName = "CvS"
        Me.CvS.valrevexGrpIndex = 1
        Me.lblB3BerThreshold.Location = New System.Drawing.Point(420, 36)
        Me.lblB3BerThreshold.Name = "lblB3BerThreshold"
        Me.lblB3BerThreshold.Size = New System.Drawing.Size(120, 20)
        Me.lblB3BerThreshold.Text = "B3 BER Threshold"
        Me.lblB3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.lblB3BerThreshold.valrevexGrpIndex = 1
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(546, 36)
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(80, 20)
        Me.ValrevexComboBox1.valrevexDpName = "B3BerThreshold"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        Me.ClearCvCounters.Location = New System.Drawing.Point(420, 60)
        Me.ClearCvCounters.Name = "ClearCvCounters"
        Me.ClearCvCounters.Size = New System.Drawing.Size(206, 20)
        Me.ClearCvCounters.Text = "Clear CV Counters"
        Me.ClearCvCounters.valrevexDpName = "ClearCvCounters"
        Me.ClearCvCounters.valrevexGrpIndex = 1
        '
        'tabEthernet
        '
        Me.tabEthernet.BackColor = System.Drawing.SystemColors.Control
        Me.tabEthernet.Controls.Add(Me.EthernetEnable)
        Me.tabEthernet.Controls.Add(Me.grbMPLS)
        Me.tabEthernet.Controls.Add(Me.grbPseudoStp)
        Me.tabEthernet.Controls.Add(Me.TabLans)
        Me.tabEthernet.Location = New System.Drawing.Point(4, 23)
        Me.tabEthernet.Name = "tabEthernet"
        Me.tabEthernet.Size = New System.Drawing.Size(654, 509)
        Me.tabEthernet.TabIndex = 3
        Me.tabEthernet.Text = "Ethernet"
        '
        'grbPseudoStp (the rest of its controls are added by InitializeComponentPart11)
        '
        Me.grbPseudoStp.Controls.Add(Me.PseudoStpWanStatus)
        Me.grbPseudoStp.Controls.Add(Me.LocalEuMacAddress)
        Me.grbPseudoStp.Controls.Add(Me.EtherType)
    End Sub

End Class
