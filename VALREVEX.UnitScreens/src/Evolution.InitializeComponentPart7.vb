Partial Class Evolution
    Inherits UnitBaseControl


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'ValrevexComboBox81
        '
        Me.ValrevexComboBox81.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox81.TabIndex = 740
        Me.ValrevexComboBox81.ValuesToDiscard = Nothing
        Me.ValrevexComboBox81.ValuesToKeep = Nothing
        Me.ValrevexComboBox81.valrevexDisableText = False
        Me.ValrevexComboBox81.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox81.valrevexDpMax = 15
        Me.ValrevexComboBox81.valrevexDpMin = 1
        Me.ValrevexComboBox81.valrevexDpName = "VtCbwTestSetupR13"
        Me.ValrevexComboBox81.valrevexGrpIndex = 2
        '
        'lblVt42
        '
        Me.lblVt42.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt42.Location = New System.Drawing.Point(1, 277)
        Me.lblVt42.Name = "lblVt42"
        Me.lblVt42.Size = New System.Drawing.Size(32, 20)
        Me.lblVt42.TabIndex = 656
        Me.lblVt42.Tag = "42"
        Me.lblVt42.Text = "#42"
        Me.lblVt42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR13
        '
        Me.VtWanTestSetupR13.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR13.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR13.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR13.ItemHeight = 13
        Me.VtWanTestSetupR13.Location = New System.Drawing.Point(40, 257)
        Me.VtWanTestSetupR13.MaxDropDownItems = 15
        Me.VtWanTestSetupR13.Name = "VtWanTestSetupR13"
        Me.VtWanTestSetupR13.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR13.TabIndex = 740
        Me.VtWanTestSetupR13.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR13.ValuesToKeep = Nothing
        Me.VtWanTestSetupR13.valrevexDisableText = False
        Me.VtWanTestSetupR13.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR13.valrevexDpMax = 15
        Me.VtWanTestSetupR13.valrevexDpMin = 1
        Me.VtWanTestSetupR13.valrevexDpName = "VtWanTestSetupR13"
        Me.VtWanTestSetupR13.valrevexGrpIndex = 2
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(40, 1)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(41, 14)
        Me.Label103.TabIndex = 645
        Me.Label103.Text = "WAN"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexComboBox108
        '
        Me.ValrevexComboBox108.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox108.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox108.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox108.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox108.ItemHeight = 13
        Me.ValrevexComboBox108.Location = New System.Drawing.Point(232, 217)
        Me.ValrevexComboBox108.MaxDropDownItems = 15
        Me.ValrevexComboBox108.Name = "ValrevexComboBox108"
        Me.ValrevexComboBox108.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox108.TabIndex = 740
        Me.ValrevexComboBox108.ValuesToDiscard = Nothing
        Me.ValrevexComboBox108.ValuesToKeep = Nothing
        Me.ValrevexComboBox108.valrevexDisableText = False
        Me.ValrevexComboBox108.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox108.valrevexDpMax = 15
        Me.ValrevexComboBox108.valrevexDpMin = 1
        Me.ValrevexComboBox108.valrevexDpName = "VtCbwTestSetupR25"
        Me.ValrevexComboBox108.valrevexGrpIndex = 2
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(232, 1)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(41, 14)
        Me.Label101.TabIndex = 691
        Me.Label101.Text = "CBW"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtWanTestSetupR25
        '
        Me.VtWanTestSetupR25.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR25.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR25.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR25.ItemHeight = 13
        Me.VtWanTestSetupR25.Location = New System.Drawing.Point(192, 217)
        Me.VtWanTestSetupR25.MaxDropDownItems = 15
        Me.VtWanTestSetupR25.Name = "VtWanTestSetupR25"
        Me.VtWanTestSetupR25.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR25.TabIndex = 740
        Me.VtWanTestSetupR25.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR25.ValuesToKeep = Nothing
        Me.VtWanTestSetupR25.valrevexDisableText = False
        Me.VtWanTestSetupR25.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR25.valrevexDpMax = 15
        Me.VtWanTestSetupR25.valrevexDpMin = 1
        Me.VtWanTestSetupR25.valrevexDpName = "VtWanTestSetupR25"
        Me.VtWanTestSetupR25.valrevexGrpIndex = 2
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(192, 1)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(41, 14)
        Me.Label100.TabIndex = 690
        Me.Label100.Text = "WAN"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexComboBox80
        '
        Me.ValrevexComboBox80.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox80.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox80.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox80.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox80.ItemHeight = 13
        Me.ValrevexComboBox80.Location = New System.Drawing.Point(80, 217)
        Me.ValrevexComboBox80.MaxDropDownItems = 15
        Me.ValrevexComboBox80.Name = "ValrevexComboBox80"
        Me.ValrevexComboBox80.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox80.TabIndex = 740
        Me.ValrevexComboBox80.ValuesToDiscard = Nothing
        Me.ValrevexComboBox80.ValuesToKeep = Nothing
        Me.ValrevexComboBox80.valrevexDisableText = False
        Me.ValrevexComboBox80.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox80.valrevexDpMax = 15
        Me.ValrevexComboBox80.valrevexDpMin = 1
        Me.ValrevexComboBox80.valrevexDpName = "VtCbwTestSetupR11"
        Me.ValrevexComboBox80.valrevexGrpIndex = 2
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(163, 1)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(27, 14)
        Me.Label99.TabIndex = 696
        Me.Label99.Text = "VT"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtWanTestSetupR11
        '
        Me.VtWanTestSetupR11.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR11.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR11.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR11.ItemHeight = 13
        Me.VtWanTestSetupR11.Location = New System.Drawing.Point(40, 217)
        Me.VtWanTestSetupR11.MaxDropDownItems = 15
        Me.VtWanTestSetupR11.Name = "VtWanTestSetupR11"
        Me.VtWanTestSetupR11.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR11.TabIndex = 740
        Me.VtWanTestSetupR11.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR11.ValuesToKeep = Nothing
        Me.VtWanTestSetupR11.valrevexDisableText = False
        Me.VtWanTestSetupR11.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR11.valrevexDpMax = 15
        Me.VtWanTestSetupR11.valrevexDpMin = 1
        Me.VtWanTestSetupR11.valrevexDpName = "VtWanTestSetupR11"
        Me.VtWanTestSetupR11.valrevexGrpIndex = 2
        '
        'lblVt43
        '
        Me.lblVt43.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt43.Location = New System.Drawing.Point(154, 17)
        Me.lblVt43.Name = "lblVt43"
        Me.lblVt43.Size = New System.Drawing.Size(32, 20)
        Me.lblVt43.TabIndex = 721
        Me.lblVt43.Tag = "43"
        Me.lblVt43.Text = "#43"
        Me.lblVt43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox107
        '
        Me.ValrevexComboBox107.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox107.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox107.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox107.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox107.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox107.ItemHeight = 13
        Me.ValrevexComboBox107.Location = New System.Drawing.Point(232, 97)
        Me.ValrevexComboBox107.MaxDropDownItems = 15
        Me.ValrevexComboBox107.Name = "ValrevexComboBox107"
        Me.ValrevexComboBox107.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox107.TabIndex = 740
        Me.ValrevexComboBox107.ValuesToDiscard = Nothing
        Me.ValrevexComboBox107.ValuesToKeep = Nothing
        Me.ValrevexComboBox107.valrevexDisableText = False
        Me.ValrevexComboBox107.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox107.valrevexDpMax = 15
        Me.ValrevexComboBox107.valrevexDpMin = 1
        Me.ValrevexComboBox107.valrevexDpName = "VtCbwTestSetupR19"
        Me.ValrevexComboBox107.valrevexGrpIndex = 2
        '
        'lblVt44
        '
        Me.lblVt44.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt44.Location = New System.Drawing.Point(154, 37)
        Me.lblVt44.Name = "lblVt44"
        Me.lblVt44.Size = New System.Drawing.Size(32, 20)
        Me.lblVt44.TabIndex = 733
        Me.lblVt44.Tag = "44"
        Me.lblVt44.Text = "#44"
        Me.lblVt44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR19
        '
        Me.VtWanTestSetupR19.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR19.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR19.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR19.ItemHeight = 13
        Me.VtWanTestSetupR19.Location = New System.Drawing.Point(192, 97)
        Me.VtWanTestSetupR19.MaxDropDownItems = 15
        Me.VtWanTestSetupR19.Name = "VtWanTestSetupR19"
        Me.VtWanTestSetupR19.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR19.TabIndex = 740
        Me.VtWanTestSetupR19.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR19.ValuesToKeep = Nothing
        Me.VtWanTestSetupR19.valrevexDisableText = False
        Me.VtWanTestSetupR19.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR19.valrevexDpMax = 15
        Me.VtWanTestSetupR19.valrevexDpMin = 1
        Me.VtWanTestSetupR19.valrevexDpName = "VtWanTestSetupR19"
        Me.VtWanTestSetupR19.valrevexGrpIndex = 2
        '
        'lblVt47
        '
        Me.lblVt47.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt47.Location = New System.Drawing.Point(154, 97)
        Me.lblVt47.Name = "lblVt47"
        Me.lblVt47.Size = New System.Drawing.Size(32, 20)
        Me.lblVt47.TabIndex = 722
        Me.lblVt47.Tag = "47"
        Me.lblVt47.Text = "#47"
        Me.lblVt47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox79
        '
        Me.ValrevexComboBox79.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox79.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox79.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox79.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox79.ItemHeight = 13
        Me.ValrevexComboBox79.Location = New System.Drawing.Point(80, 97)
        Me.ValrevexComboBox79.MaxDropDownItems = 15
        Me.ValrevexComboBox79.Name = "ValrevexComboBox79"
        Me.ValrevexComboBox79.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox79.TabIndex = 740
        Me.ValrevexComboBox79.ValuesToDiscard = Nothing
        Me.ValrevexComboBox79.ValuesToKeep = Nothing
        Me.ValrevexComboBox79.valrevexDisableText = False
        Me.ValrevexComboBox79.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox79.valrevexDpMax = 15
        Me.ValrevexComboBox79.valrevexDpMin = 1
        Me.ValrevexComboBox79.valrevexDpName = "VtCbwTestSetupR5"
        Me.ValrevexComboBox79.valrevexGrpIndex = 2
        '
        'lblVt53
        '
        Me.lblVt53.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt53.Location = New System.Drawing.Point(154, 217)
        Me.lblVt53.Name = "lblVt53"
        Me.lblVt53.Size = New System.Drawing.Size(32, 20)
        Me.lblVt53.TabIndex = 723
        Me.lblVt53.Tag = "53"
        Me.lblVt53.Text = "#53"
        Me.lblVt53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR5
        '
        Me.VtWanTestSetupR5.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR5.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR5.ItemHeight = 13
        Me.VtWanTestSetupR5.Location = New System.Drawing.Point(40, 97)
        Me.VtWanTestSetupR5.MaxDropDownItems = 15
        Me.VtWanTestSetupR5.Name = "VtWanTestSetupR5"
        Me.VtWanTestSetupR5.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR5.TabIndex = 740
        Me.VtWanTestSetupR5.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR5.ValuesToKeep = Nothing
        Me.VtWanTestSetupR5.valrevexDisableText = False
        Me.VtWanTestSetupR5.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR5.valrevexDpMax = 15
        Me.VtWanTestSetupR5.valrevexDpMin = 1
        Me.VtWanTestSetupR5.valrevexDpName = "VtWanTestSetupR5"
        Me.VtWanTestSetupR5.valrevexGrpIndex = 2
        '
        'lblVt45
        '
        Me.lblVt45.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt45.Location = New System.Drawing.Point(154, 57)
        Me.lblVt45.Name = "lblVt45"
        Me.lblVt45.Size = New System.Drawing.Size(32, 20)
        Me.lblVt45.TabIndex = 724
        Me.lblVt45.Tag = "45"
        Me.lblVt45.Text = "#45"
        Me.lblVt45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox106
        '
        Me.ValrevexComboBox106.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox106.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox106.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox106.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox106.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox106.ItemHeight = 13
        Me.ValrevexComboBox106.Location = New System.Drawing.Point(232, 197)
        Me.ValrevexComboBox106.MaxDropDownItems = 15
        Me.ValrevexComboBox106.Name = "ValrevexComboBox106"
        Me.ValrevexComboBox106.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox106.TabIndex = 740
        Me.ValrevexComboBox106.ValuesToDiscard = Nothing
        Me.ValrevexComboBox106.ValuesToKeep = Nothing
        Me.ValrevexComboBox106.valrevexDisableText = False
        Me.ValrevexComboBox106.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox106.valrevexDpMax = 15
        Me.ValrevexComboBox106.valrevexDpMin = 1
        Me.ValrevexComboBox106.valrevexDpName = "VtCbwTestSetupR24"
        Me.ValrevexComboBox106.valrevexGrpIndex = 2
        '
        'lblVt51
        '
        Me.lblVt51.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt51.Location = New System.Drawing.Point(154, 177)
        Me.lblVt51.Name = "lblVt51"
        Me.lblVt51.Size = New System.Drawing.Size(32, 20)
        Me.lblVt51.TabIndex = 725
        Me.lblVt51.Tag = "51"
        Me.lblVt51.Text = "#51"
        Me.lblVt51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR24
        '
        Me.VtWanTestSetupR24.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR24.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR24.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR24.ItemHeight = 13
        Me.VtWanTestSetupR24.Location = New System.Drawing.Point(192, 197)
        Me.VtWanTestSetupR24.MaxDropDownItems = 15
        Me.VtWanTestSetupR24.Name = "VtWanTestSetupR24"
        Me.VtWanTestSetupR24.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR24.TabIndex = 740
        Me.VtWanTestSetupR24.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR24.ValuesToKeep = Nothing
        Me.VtWanTestSetupR24.valrevexDisableText = False
        Me.VtWanTestSetupR24.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR24.valrevexDpMax = 15
        Me.VtWanTestSetupR24.valrevexDpMin = 1
        Me.VtWanTestSetupR24.valrevexDpName = "VtWanTestSetupR24"
        Me.VtWanTestSetupR24.valrevexGrpIndex = 2
        '
        'lblVt48
        '
        Me.lblVt48.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt48.Location = New System.Drawing.Point(154, 117)
        Me.lblVt48.Name = "lblVt48"
        Me.lblVt48.Size = New System.Drawing.Size(32, 20)
        Me.lblVt48.TabIndex = 732
        Me.lblVt48.Tag = "48"
        Me.lblVt48.Text = "#48"
        Me.lblVt48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox78
        '
        Me.ValrevexComboBox78.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox78.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox78.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox78.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox78.ItemHeight = 13
        Me.ValrevexComboBox78.Location = New System.Drawing.Point(80, 197)
        Me.ValrevexComboBox78.MaxDropDownItems = 15
        Me.ValrevexComboBox78.Name = "ValrevexComboBox78"
        Me.ValrevexComboBox78.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox78.TabIndex = 740
        Me.ValrevexComboBox78.ValuesToDiscard = Nothing
        Me.ValrevexComboBox78.ValuesToKeep = Nothing
        Me.ValrevexComboBox78.valrevexDisableText = False
        Me.ValrevexComboBox78.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox78.valrevexDpMax = 15
        Me.ValrevexComboBox78.valrevexDpMin = 1
        Me.ValrevexComboBox78.valrevexDpName = "VtCbwTestSetupR10"
        Me.ValrevexComboBox78.valrevexGrpIndex = 2
        '
        'lblVt54
        '
        Me.lblVt54.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt54.Location = New System.Drawing.Point(154, 237)
        Me.lblVt54.Name = "lblVt54"
        Me.lblVt54.Size = New System.Drawing.Size(32, 20)
        Me.lblVt54.TabIndex = 731
        Me.lblVt54.Tag = "54"
        Me.lblVt54.Text = "#54"
        Me.lblVt54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR10
        '
        Me.VtWanTestSetupR10.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR10.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR10.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR10.ItemHeight = 13
        Me.VtWanTestSetupR10.Location = New System.Drawing.Point(40, 197)
        Me.VtWanTestSetupR10.MaxDropDownItems = 15
        Me.VtWanTestSetupR10.Name = "VtWanTestSetupR10"
        Me.VtWanTestSetupR10.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR10.TabIndex = 740
        Me.VtWanTestSetupR10.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR10.ValuesToKeep = Nothing
        Me.VtWanTestSetupR10.valrevexDisableText = False
        Me.VtWanTestSetupR10.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR10.valrevexDpMax = 15
        Me.VtWanTestSetupR10.valrevexDpMin = 1
        Me.VtWanTestSetupR10.valrevexDpName = "VtWanTestSetupR10"
        Me.VtWanTestSetupR10.valrevexGrpIndex = 2
        '
        'lblVt49
        '
        Me.lblVt49.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt49.Location = New System.Drawing.Point(154, 137)
        Me.lblVt49.Name = "lblVt49"
        Me.lblVt49.Size = New System.Drawing.Size(32, 20)
        Me.lblVt49.TabIndex = 726
        Me.lblVt49.Tag = "49"
        Me.lblVt49.Text = "#49"
        Me.lblVt49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox105
        '
        Me.ValrevexComboBox105.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox105.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox105.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox105.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox105.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox105.ItemHeight = 13
        Me.ValrevexComboBox105.Location = New System.Drawing.Point(232, 177)
        Me.ValrevexComboBox105.MaxDropDownItems = 15
        Me.ValrevexComboBox105.Name = "ValrevexComboBox105"
        Me.ValrevexComboBox105.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox105.TabIndex = 740
        Me.ValrevexComboBox105.ValuesToDiscard = Nothing
        Me.ValrevexComboBox105.ValuesToKeep = Nothing
        Me.ValrevexComboBox105.valrevexDisableText = False
        Me.ValrevexComboBox105.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox105.valrevexDpMax = 15
        Me.ValrevexComboBox105.valrevexDpMin = 1
        Me.ValrevexComboBox105.valrevexDpName = "VtCbwTestSetupR23"
        Me.ValrevexComboBox105.valrevexGrpIndex = 2
        '
        'lblVt55
        '
        Me.lblVt55.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt55.Location = New System.Drawing.Point(154, 257)
        Me.lblVt55.Name = "lblVt55"
        Me.lblVt55.Size = New System.Drawing.Size(32, 20)
        Me.lblVt55.TabIndex = 727
        Me.lblVt55.Tag = "55"
        Me.lblVt55.Text = "#55"
        Me.lblVt55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR23
        '
        Me.VtWanTestSetupR23.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR23.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR23.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR23.ItemHeight = 13
        Me.VtWanTestSetupR23.Location = New System.Drawing.Point(192, 177)
        Me.VtWanTestSetupR23.MaxDropDownItems = 15
        Me.VtWanTestSetupR23.Name = "VtWanTestSetupR23"
        Me.VtWanTestSetupR23.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR23.TabIndex = 740
        Me.VtWanTestSetupR23.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR23.ValuesToKeep = Nothing
        Me.VtWanTestSetupR23.valrevexDisableText = False
        Me.VtWanTestSetupR23.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR23.valrevexDpMax = 15
        Me.VtWanTestSetupR23.valrevexDpMin = 1
        Me.VtWanTestSetupR23.valrevexDpName = "VtWanTestSetupR23"
        Me.VtWanTestSetupR23.valrevexGrpIndex = 2
        '
        'lblVt46
        '
        Me.lblVt46.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt46.Location = New System.Drawing.Point(154, 77)
        Me.lblVt46.Name = "lblVt46"
        Me.lblVt46.Size = New System.Drawing.Size(32, 20)
        Me.lblVt46.TabIndex = 730
        Me.lblVt46.Tag = "46"
        Me.lblVt46.Text = "#46"
        Me.lblVt46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox77
        '
        Me.ValrevexComboBox77.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox77.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox77.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox77.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox77.ItemHeight = 13
        Me.ValrevexComboBox77.Location = New System.Drawing.Point(80, 177)
        Me.ValrevexComboBox77.MaxDropDownItems = 15
        Me.ValrevexComboBox77.Name = "ValrevexComboBox77"
        Me.ValrevexComboBox77.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox77.TabIndex = 740
        Me.ValrevexComboBox77.ValuesToDiscard = Nothing
        Me.ValrevexComboBox77.ValuesToKeep = Nothing
        Me.ValrevexComboBox77.valrevexDisableText = False
        Me.ValrevexComboBox77.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox77.valrevexDpMax = 15
        Me.ValrevexComboBox77.valrevexDpMin = 1
        Me.ValrevexComboBox77.valrevexDpName = "VtCbwTestSetupR9"
        Me.ValrevexComboBox77.valrevexGrpIndex = 2
        '
        'lblVt52
        '
        Me.lblVt52.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt52.Location = New System.Drawing.Point(154, 197)
        Me.lblVt52.Name = "lblVt52"
        Me.lblVt52.Size = New System.Drawing.Size(32, 20)
        Me.lblVt52.TabIndex = 734
        Me.lblVt52.Tag = "52"
        Me.lblVt52.Text = "#52"
        Me.lblVt52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR9
        '
        Me.VtWanTestSetupR9.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR9.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR9.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR9.ItemHeight = 13
        Me.VtWanTestSetupR9.Location = New System.Drawing.Point(40, 177)
        Me.VtWanTestSetupR9.MaxDropDownItems = 15
        Me.VtWanTestSetupR9.Name = "VtWanTestSetupR9"
        Me.VtWanTestSetupR9.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR9.TabIndex = 740
        Me.VtWanTestSetupR9.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR9.ValuesToKeep = Nothing
        Me.VtWanTestSetupR9.valrevexDisableText = False
        Me.VtWanTestSetupR9.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR9.valrevexDpMax = 15
        Me.VtWanTestSetupR9.valrevexDpMin = 1
        Me.VtWanTestSetupR9.valrevexDpName = "VtWanTestSetupR9"
        Me.VtWanTestSetupR9.valrevexGrpIndex = 2
        '
        'lblVt50
        '
        Me.lblVt50.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt50.Location = New System.Drawing.Point(154, 157)
        Me.lblVt50.Name = "lblVt50"
        Me.lblVt50.Size = New System.Drawing.Size(32, 20)
        Me.lblVt50.TabIndex = 729
        Me.lblVt50.Tag = "50"
        Me.lblVt50.Text = "#50"
        Me.lblVt50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox104
        '
        Me.ValrevexComboBox104.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox104.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox104.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox104.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox104.ItemHeight = 13
        Me.ValrevexComboBox104.Location = New System.Drawing.Point(232, 77)
        Me.ValrevexComboBox104.MaxDropDownItems = 15
        Me.ValrevexComboBox104.Name = "ValrevexComboBox104"
        Me.ValrevexComboBox104.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox104.TabIndex = 740
        Me.ValrevexComboBox104.ValuesToDiscard = Nothing
        Me.ValrevexComboBox104.ValuesToKeep = Nothing
        Me.ValrevexComboBox104.valrevexDisableText = False
        Me.ValrevexComboBox104.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox104.valrevexDpMax = 15
        Me.ValrevexComboBox104.valrevexDpMin = 1
        Me.ValrevexComboBox104.valrevexDpName = "VtCbwTestSetupR18"
        Me.ValrevexComboBox104.valrevexGrpIndex = 2
        '
        'lblVt56
        '
        Me.lblVt56.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt56.Location = New System.Drawing.Point(154, 277)
        Me.lblVt56.Name = "lblVt56"
        Me.lblVt56.Size = New System.Drawing.Size(32, 20)
        Me.lblVt56.TabIndex = 728
        Me.lblVt56.Tag = "56"
        Me.lblVt56.Text = "#56"
        Me.lblVt56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR18
        '
        Me.VtWanTestSetupR18.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR18.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR18.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR18.ItemHeight = 13
        Me.VtWanTestSetupR18.Location = New System.Drawing.Point(192, 77)
        Me.VtWanTestSetupR18.MaxDropDownItems = 15
        Me.VtWanTestSetupR18.Name = "VtWanTestSetupR18"
        Me.VtWanTestSetupR18.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR18.TabIndex = 740
        Me.VtWanTestSetupR18.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR18.ValuesToKeep = Nothing
        Me.VtWanTestSetupR18.valrevexDisableText = False
        Me.VtWanTestSetupR18.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR18.valrevexDpMax = 15
        Me.VtWanTestSetupR18.valrevexDpMin = 1
        Me.VtWanTestSetupR18.valrevexDpName = "VtWanTestSetupR18"
        Me.VtWanTestSetupR18.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR1
        '
        Me.VtWanTestSetupR1.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR1.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR1.ItemHeight = 13
        Me.VtWanTestSetupR1.Location = New System.Drawing.Point(40, 17)
        Me.VtWanTestSetupR1.MaxDropDownItems = 15
        Me.VtWanTestSetupR1.Name = "VtWanTestSetupR1"
        Me.VtWanTestSetupR1.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR1.TabIndex = 740
        Me.VtWanTestSetupR1.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR1.ValuesToKeep = Nothing
        Me.VtWanTestSetupR1.valrevexDisableText = False
        Me.VtWanTestSetupR1.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR1.valrevexDpMax = 15
        Me.VtWanTestSetupR1.valrevexDpMin = 1
        Me.VtWanTestSetupR1.valrevexDpName = "VtWanTestSetupR1"
        Me.VtWanTestSetupR1.valrevexGrpIndex = 2
        '
        'ValrevexComboBox76
        '
        Me.ValrevexComboBox76.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox76.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox76.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox76.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox76.ItemHeight = 13
        Me.ValrevexComboBox76.Location = New System.Drawing.Point(80, 77)
        Me.ValrevexComboBox76.MaxDropDownItems = 15
        Me.ValrevexComboBox76.Name = "ValrevexComboBox76"
        Me.ValrevexComboBox76.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox76.TabIndex = 740
        Me.ValrevexComboBox76.ValuesToDiscard = Nothing
        Me.ValrevexComboBox76.ValuesToKeep = Nothing
        Me.ValrevexComboBox76.valrevexDisableText = False
        Me.ValrevexComboBox76.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox76.valrevexDpMax = 15
        Me.ValrevexComboBox76.valrevexDpMin = 1
        Me.ValrevexComboBox76.valrevexDpName = "VtCbwTestSetupR4"
        Me.ValrevexComboBox76.valrevexGrpIndex = 2
        '
        'ValrevexComboBox71
        '
        Me.ValrevexComboBox71.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox71.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox71.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox71.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox71.ItemHeight = 13
        Me.ValrevexComboBox71.Location = New System.Drawing.Point(80, 17)
        Me.ValrevexComboBox71.MaxDropDownItems = 15
        Me.ValrevexComboBox71.Name = "ValrevexComboBox71"
        Me.ValrevexComboBox71.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox71.TabIndex = 740
        Me.ValrevexComboBox71.ValuesToDiscard = Nothing
        Me.ValrevexComboBox71.ValuesToKeep = Nothing
        Me.ValrevexComboBox71.valrevexDisableText = False
        Me.ValrevexComboBox71.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox71.valrevexDpMax = 15
        Me.ValrevexComboBox71.valrevexDpMin = 1
        Me.ValrevexComboBox71.valrevexDpName = "VtCbwTestSetupR1"
        Me.ValrevexComboBox71.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR4
        '
        Me.VtWanTestSetupR4.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR4.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR4.ItemHeight = 13
        Me.VtWanTestSetupR4.Location = New System.Drawing.Point(40, 77)
        Me.VtWanTestSetupR4.MaxDropDownItems = 15
        Me.VtWanTestSetupR4.Name = "VtWanTestSetupR4"
        Me.VtWanTestSetupR4.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR4.TabIndex = 740
        Me.VtWanTestSetupR4.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR4.ValuesToKeep = Nothing
        Me.VtWanTestSetupR4.valrevexDisableText = False
        Me.VtWanTestSetupR4.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR4.valrevexDpMax = 15
        Me.VtWanTestSetupR4.valrevexDpMin = 1
        Me.VtWanTestSetupR4.valrevexDpName = "VtWanTestSetupR4"
        Me.VtWanTestSetupR4.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR15
        '
        Me.VtWanTestSetupR15.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR15.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR15.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR15.ItemHeight = 13
        Me.VtWanTestSetupR15.Location = New System.Drawing.Point(192, 17)
        Me.VtWanTestSetupR15.MaxDropDownItems = 15
        Me.VtWanTestSetupR15.Name = "VtWanTestSetupR15"
        Me.VtWanTestSetupR15.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR15.TabIndex = 740
        Me.VtWanTestSetupR15.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR15.ValuesToKeep = Nothing
        Me.VtWanTestSetupR15.valrevexDisableText = False
        Me.VtWanTestSetupR15.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR15.valrevexDpMax = 15
        Me.VtWanTestSetupR15.valrevexDpMin = 1
        Me.VtWanTestSetupR15.valrevexDpName = "VtWanTestSetupR15"
        Me.VtWanTestSetupR15.valrevexGrpIndex = 2
        '
        'ValrevexComboBox103
        '
        Me.ValrevexComboBox103.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox103.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox103.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox103.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox103.ItemHeight = 13
        Me.ValrevexComboBox103.Location = New System.Drawing.Point(232, 157)
        Me.ValrevexComboBox103.MaxDropDownItems = 15
        Me.ValrevexComboBox103.Name = "ValrevexComboBox103"
        Me.ValrevexComboBox103.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox103.TabIndex = 740
        Me.ValrevexComboBox103.ValuesToDiscard = Nothing
        Me.ValrevexComboBox103.ValuesToKeep = Nothing
        Me.ValrevexComboBox103.valrevexDisableText = False
        Me.ValrevexComboBox103.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox103.valrevexDpMax = 15
        Me.ValrevexComboBox103.valrevexDpMin = 1
        Me.ValrevexComboBox103.valrevexDpName = "VtCbwTestSetupR22"
        Me.ValrevexComboBox103.valrevexGrpIndex = 2
        '
        'ValrevexComboBox99
        '
        Me.ValrevexComboBox99.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox99.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox99.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox99.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox99.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox99.ItemHeight = 13
        Me.ValrevexComboBox99.Location = New System.Drawing.Point(232, 17)
        Me.ValrevexComboBox99.MaxDropDownItems = 15
        Me.ValrevexComboBox99.Name = "ValrevexComboBox99"
        Me.ValrevexComboBox99.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox99.TabIndex = 740
        Me.ValrevexComboBox99.ValuesToDiscard = Nothing
        Me.ValrevexComboBox99.ValuesToKeep = Nothing
        Me.ValrevexComboBox99.valrevexDisableText = False
        Me.ValrevexComboBox99.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox99.valrevexDpMax = 15
        Me.ValrevexComboBox99.valrevexDpMin = 1
        Me.ValrevexComboBox99.valrevexDpName = "VtCbwTestSetupR15"
        Me.ValrevexComboBox99.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR22
        '
        Me.VtWanTestSetupR22.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR22.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR22.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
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
        Me.VtWanTestSetupR2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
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
        'ValrevexComboBox75
        '
        Me.ValrevexComboBox75.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox75.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox75.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox75.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox75.ItemHeight = 13
        Me.ValrevexComboBox75.Location = New System.Drawing.Point(80, 157)
        Me.ValrevexComboBox75.MaxDropDownItems = 15
        Me.ValrevexComboBox75.Name = "ValrevexComboBox75"
        Me.ValrevexComboBox75.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox75.TabIndex = 740
        Me.ValrevexComboBox75.ValuesToDiscard = Nothing
        Me.ValrevexComboBox75.ValuesToKeep = Nothing
        Me.ValrevexComboBox75.valrevexDisableText = False
        Me.ValrevexComboBox75.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox75.valrevexDpMax = 15
        Me.ValrevexComboBox75.valrevexDpMin = 1

    End Sub


End Class
