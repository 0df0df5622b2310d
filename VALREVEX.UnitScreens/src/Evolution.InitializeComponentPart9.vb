Imports valrevexLib

Partial Public Class Evolution
	Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        '
        'VtWanTestSetupL6
        '
        Me.VtWanTestSetupL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL6.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL6.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL6.ItemHeight = 13
        Me.VtWanTestSetupL6.Location = New System.Drawing.Point(40, 117)
        Me.VtWanTestSetupL6.MaxDropDownItems = 15
        Me.VtWanTestSetupL6.Name = "VtWanTestSetupL6"
        Me.VtWanTestSetupL6.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL6.TabIndex = 740
        Me.VtWanTestSetupL6.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL6.ValuesToKeep = Nothing
        Me.VtWanTestSetupL6.valrevexDisableText = False
        Me.VtWanTestSetupL6.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL6.valrevexDpMax = 15
        Me.VtWanTestSetupL6.valrevexDpMin = 1
        Me.VtWanTestSetupL6.valrevexDpName = "VtWanTestSetupL6"
        Me.VtWanTestSetupL6.valrevexGrpIndex = 2
        '
        'lblVt20
        '
        Me.lblVt20.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt20.Location = New System.Drawing.Point(154, 117)
        Me.lblVt20.Name = "lblVt20"
        Me.lblVt20.Size = New System.Drawing.Size(32, 20)
        Me.lblVt20.TabIndex = 615
        Me.lblVt20.Tag = "20"
        Me.lblVt20.Text = "#20"
        Me.lblVt20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt26
        '
        Me.lblVt26.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt26.Location = New System.Drawing.Point(154, 237)
        Me.lblVt26.Name = "lblVt26"
        Me.lblVt26.Size = New System.Drawing.Size(32, 20)
        Me.lblVt26.TabIndex = 614
        Me.lblVt26.Tag = "26"
        Me.lblVt26.Text = "#26"
        Me.lblVt26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt21
        '
        Me.lblVt21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt21.Location = New System.Drawing.Point(154, 137)
        Me.lblVt21.Name = "lblVt21"
        Me.lblVt21.Size = New System.Drawing.Size(32, 20)
        Me.lblVt21.TabIndex = 607
        Me.lblVt21.Tag = "21"
        Me.lblVt21.Text = "#21"
        Me.lblVt21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt27
        '
        Me.lblVt27.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt27.Location = New System.Drawing.Point(154, 257)
        Me.lblVt27.Name = "lblVt27"
        Me.lblVt27.Size = New System.Drawing.Size(32, 20)
        Me.lblVt27.TabIndex = 608
        Me.lblVt27.Tag = "27"
        Me.lblVt27.Text = "#27"
        Me.lblVt27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt18
        '
        Me.lblVt18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt18.Location = New System.Drawing.Point(154, 77)
        Me.lblVt18.Name = "lblVt18"
        Me.lblVt18.Size = New System.Drawing.Size(32, 20)
        Me.lblVt18.TabIndex = 613
        Me.lblVt18.Tag = "18"
        Me.lblVt18.Text = "#18"
        Me.lblVt18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox53
        '
        Me.ValrevexComboBox53.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox53.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox53.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox53.ItemHeight = 13
        Me.ValrevexComboBox53.Location = New System.Drawing.Point(233, 257)
        Me.ValrevexComboBox53.MaxDropDownItems = 15
        Me.ValrevexComboBox53.Name = "ValrevexComboBox53"
        Me.ValrevexComboBox53.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox53.TabIndex = 740
        Me.ValrevexComboBox53.ValuesToDiscard = Nothing
        Me.ValrevexComboBox53.ValuesToKeep = Nothing
        Me.ValrevexComboBox53.valrevexDisableText = False
        Me.ValrevexComboBox53.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox53.valrevexDpMax = 15
        Me.ValrevexComboBox53.valrevexDpMin = 1
        Me.ValrevexComboBox53.valrevexDpName = "VtCbwTestSetupL27"
        Me.ValrevexComboBox53.valrevexGrpIndex = 2
        '
        'lblVt24
        '
        Me.lblVt24.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt24.Location = New System.Drawing.Point(154, 197)
        Me.lblVt24.Name = "lblVt24"
        Me.lblVt24.Size = New System.Drawing.Size(32, 20)
        Me.lblVt24.TabIndex = 617
        Me.lblVt24.Tag = "24"
        Me.lblVt24.Text = "#24"
        Me.lblVt24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL27
        '
        Me.VtWanTestSetupL27.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL27.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL27.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL27.ItemHeight = 13
        Me.VtWanTestSetupL27.Location = New System.Drawing.Point(193, 257)
        Me.VtWanTestSetupL27.MaxDropDownItems = 15
        Me.VtWanTestSetupL27.Name = "VtWanTestSetupL27"
        Me.VtWanTestSetupL27.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL27.TabIndex = 740
        Me.VtWanTestSetupL27.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL27.ValuesToKeep = Nothing
        Me.VtWanTestSetupL27.valrevexDisableText = False
        Me.VtWanTestSetupL27.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL27.valrevexDpMax = 15
        Me.VtWanTestSetupL27.valrevexDpMin = 1
        Me.VtWanTestSetupL27.valrevexDpName = "VtWanTestSetupL27"
        Me.VtWanTestSetupL27.valrevexGrpIndex = 2
        '
        'lblVt22
        '
        Me.lblVt22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt22.Location = New System.Drawing.Point(154, 157)
        Me.lblVt22.Name = "lblVt22"
        Me.lblVt22.Size = New System.Drawing.Size(32, 20)
        Me.lblVt22.TabIndex = 612
        Me.lblVt22.Tag = "22"
        Me.lblVt22.Text = "#22"
        Me.lblVt22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox25
        '
        Me.ValrevexComboBox25.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox25.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox25.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox25.ItemHeight = 13
        Me.ValrevexComboBox25.Location = New System.Drawing.Point(80, 257)
        Me.ValrevexComboBox25.MaxDropDownItems = 15
        Me.ValrevexComboBox25.Name = "ValrevexComboBox25"
        Me.ValrevexComboBox25.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox25.TabIndex = 740
        Me.ValrevexComboBox25.ValuesToDiscard = Nothing
        Me.ValrevexComboBox25.ValuesToKeep = Nothing
        Me.ValrevexComboBox25.valrevexDisableText = False
        Me.ValrevexComboBox25.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox25.valrevexDpMax = 15
        Me.ValrevexComboBox25.valrevexDpMin = 1
        Me.ValrevexComboBox25.valrevexDpName = "VtCbwTestSetupL13"
        Me.ValrevexComboBox25.valrevexGrpIndex = 2
        '
        'lblVt28
        '
        Me.lblVt28.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt28.Location = New System.Drawing.Point(154, 277)
        Me.lblVt28.Name = "lblVt28"
        Me.lblVt28.Size = New System.Drawing.Size(32, 20)
        Me.lblVt28.TabIndex = 611
        Me.lblVt28.Tag = "28"
        Me.lblVt28.Text = "#28"
        Me.lblVt28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL13
        '
        Me.VtWanTestSetupL13.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL13.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL13.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL13.ItemHeight = 13
        Me.VtWanTestSetupL13.Location = New System.Drawing.Point(40, 257)
        Me.VtWanTestSetupL13.MaxDropDownItems = 15
        Me.VtWanTestSetupL13.Name = "VtWanTestSetupL13"
        Me.VtWanTestSetupL13.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL13.TabIndex = 740
        Me.VtWanTestSetupL13.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL13.ValuesToKeep = Nothing
        Me.VtWanTestSetupL13.valrevexDisableText = False
        Me.VtWanTestSetupL13.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL13.valrevexDpMax = 15
        Me.VtWanTestSetupL13.valrevexDpMin = 1
        Me.VtWanTestSetupL13.valrevexDpName = "VtWanTestSetupL13"
        Me.VtWanTestSetupL13.valrevexGrpIndex = 2
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(193, 1)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(41, 14)
        Me.Label122.TabIndex = 600
        Me.Label122.Text = "WAN"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(164, 1)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(27, 14)
        Me.Label121.TabIndex = 620
        Me.Label121.Text = "VT"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtWanTestSetupL1
        '
        Me.VtWanTestSetupL1.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL1.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL1.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL1.ItemHeight = 13
        Me.VtWanTestSetupL1.Location = New System.Drawing.Point(40, 17)
        Me.VtWanTestSetupL1.MaxDropDownItems = 15
        Me.VtWanTestSetupL1.Name = "VtWanTestSetupL1"
        Me.VtWanTestSetupL1.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL1.TabIndex = 740
        Me.VtWanTestSetupL1.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL1.ValuesToKeep = Nothing
        Me.VtWanTestSetupL1.valrevexDisableText = False
        Me.VtWanTestSetupL1.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL1.valrevexDpMax = 15
        Me.VtWanTestSetupL1.valrevexDpMin = 1
        Me.VtWanTestSetupL1.valrevexDpName = "VtWanTestSetupL1"
        Me.VtWanTestSetupL1.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL2
        '
        Me.VtWanTestSetupL2.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL2.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL2.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL2.ItemHeight = 13
        Me.VtWanTestSetupL2.Location = New System.Drawing.Point(40, 37)
        Me.VtWanTestSetupL2.MaxDropDownItems = 15
        Me.VtWanTestSetupL2.Name = "VtWanTestSetupL2"
        Me.VtWanTestSetupL2.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL2.TabIndex = 740
        Me.VtWanTestSetupL2.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL2.ValuesToKeep = Nothing
        Me.VtWanTestSetupL2.valrevexDisableText = False
        Me.VtWanTestSetupL2.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL2.valrevexDpMax = 15
        Me.VtWanTestSetupL2.valrevexDpMin = 1
        Me.VtWanTestSetupL2.valrevexDpName = "VtWanTestSetupL2"
        Me.VtWanTestSetupL2.valrevexGrpIndex = 2
        '
        'ValrevexComboBox15
        '
        Me.ValrevexComboBox15.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox15.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox15.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox15.ItemHeight = 13
        Me.ValrevexComboBox15.Location = New System.Drawing.Point(80, 17)
        Me.ValrevexComboBox15.MaxDropDownItems = 15
        Me.ValrevexComboBox15.Name = "ValrevexComboBox15"
        Me.ValrevexComboBox15.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox15.TabIndex = 740
        Me.ValrevexComboBox15.ValuesToDiscard = Nothing
        Me.ValrevexComboBox15.ValuesToKeep = Nothing
        Me.ValrevexComboBox15.valrevexDisableText = False
        Me.ValrevexComboBox15.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox15.valrevexDpMax = 15
        Me.ValrevexComboBox15.valrevexDpMin = 1
        Me.ValrevexComboBox15.valrevexDpName = "VtCbwTestSetupL1"
        Me.ValrevexComboBox15.valrevexGrpIndex = 2
        '
        'ValrevexComboBox52
        '
        Me.ValrevexComboBox52.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox52.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox52.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox52.ItemHeight = 13
        Me.ValrevexComboBox52.Location = New System.Drawing.Point(233, 217)
        Me.ValrevexComboBox52.MaxDropDownItems = 15
        Me.ValrevexComboBox52.Name = "ValrevexComboBox52"
        Me.ValrevexComboBox52.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox52.TabIndex = 740
        Me.ValrevexComboBox52.ValuesToDiscard = Nothing
        Me.ValrevexComboBox52.ValuesToKeep = Nothing
        Me.ValrevexComboBox52.valrevexDisableText = False
        Me.ValrevexComboBox52.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox52.valrevexDpMax = 15
        Me.ValrevexComboBox52.valrevexDpMin = 1
        Me.ValrevexComboBox52.valrevexDpName = "VtCbwTestSetupL25"
        Me.ValrevexComboBox52.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL15
        '
        Me.VtWanTestSetupL15.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL15.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL15.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL15.ItemHeight = 13
        Me.VtWanTestSetupL15.Location = New System.Drawing.Point(193, 17)
        Me.VtWanTestSetupL15.MaxDropDownItems = 15
        Me.VtWanTestSetupL15.Name = "VtWanTestSetupL15"
        Me.VtWanTestSetupL15.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL15.TabIndex = 740
        Me.VtWanTestSetupL15.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL15.ValuesToKeep = Nothing
        Me.VtWanTestSetupL15.valrevexDisableText = False
        Me.VtWanTestSetupL15.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL15.valrevexDpMax = 15
        Me.VtWanTestSetupL15.valrevexDpMin = 1
        Me.VtWanTestSetupL15.valrevexDpName = "VtWanTestSetupL15"
        Me.VtWanTestSetupL15.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL25
        '
        Me.VtWanTestSetupL25.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL25.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL25.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL25.ItemHeight = 13
        Me.VtWanTestSetupL25.Location = New System.Drawing.Point(193, 217)
        Me.VtWanTestSetupL25.MaxDropDownItems = 15
        Me.VtWanTestSetupL25.Name = "VtWanTestSetupL25"
        Me.VtWanTestSetupL25.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL25.TabIndex = 740
        Me.VtWanTestSetupL25.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL25.ValuesToKeep = Nothing
        Me.VtWanTestSetupL25.valrevexDisableText = False
        Me.VtWanTestSetupL25.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL25.valrevexDpMax = 15
        Me.VtWanTestSetupL25.valrevexDpMin = 1
        Me.VtWanTestSetupL25.valrevexDpName = "VtWanTestSetupL25"
        Me.VtWanTestSetupL25.valrevexGrpIndex = 2
        '
        'ValrevexComboBox43
        '
        Me.ValrevexComboBox43.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox43.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox43.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox43.ItemHeight = 13
        Me.ValrevexComboBox43.Location = New System.Drawing.Point(233, 17)
        Me.ValrevexComboBox43.MaxDropDownItems = 15
        Me.ValrevexComboBox43.Name = "ValrevexComboBox43"
        Me.ValrevexComboBox43.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox43.TabIndex = 740
        Me.ValrevexComboBox43.ValuesToDiscard = Nothing
        Me.ValrevexComboBox43.ValuesToKeep = Nothing
        Me.ValrevexComboBox43.valrevexDisableText = False
        Me.ValrevexComboBox43.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox43.valrevexDpMax = 15
        Me.ValrevexComboBox43.valrevexDpMin = 1
        Me.ValrevexComboBox43.valrevexDpName = "VtCbwTestSetupL15"
        Me.ValrevexComboBox43.valrevexGrpIndex = 2
        '
        'ValrevexComboBox24
        '
        Me.ValrevexComboBox24.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox24.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox24.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox24.ItemHeight = 13
        Me.ValrevexComboBox24.Location = New System.Drawing.Point(80, 217)
        Me.ValrevexComboBox24.MaxDropDownItems = 15
        Me.ValrevexComboBox24.Name = "ValrevexComboBox24"
        Me.ValrevexComboBox24.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox24.TabIndex = 740
        Me.ValrevexComboBox24.ValuesToDiscard = Nothing
        Me.ValrevexComboBox24.ValuesToKeep = Nothing
        Me.ValrevexComboBox24.valrevexDisableText = False
        Me.ValrevexComboBox24.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox24.valrevexDpMax = 15
        Me.ValrevexComboBox24.valrevexDpMin = 1
        Me.ValrevexComboBox24.valrevexDpName = "VtCbwTestSetupL11"
        Me.ValrevexComboBox24.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL7
        '
        Me.VtWanTestSetupL7.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL7.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL7.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL7.ItemHeight = 13
        Me.VtWanTestSetupL7.Location = New System.Drawing.Point(40, 137)
        Me.VtWanTestSetupL7.MaxDropDownItems = 15
        Me.VtWanTestSetupL7.Name = "VtWanTestSetupL7"
        Me.VtWanTestSetupL7.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL7.TabIndex = 740
        Me.VtWanTestSetupL7.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL7.ValuesToKeep = Nothing
        Me.VtWanTestSetupL7.valrevexDisableText = False
        Me.VtWanTestSetupL7.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL7.valrevexDpMax = 15
        Me.VtWanTestSetupL7.valrevexDpMin = 1
        Me.VtWanTestSetupL7.valrevexDpName = "VtWanTestSetupL7"
        Me.VtWanTestSetupL7.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL11
        '
        Me.VtWanTestSetupL11.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL11.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL11.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL11.ItemHeight = 13
        Me.VtWanTestSetupL11.Location = New System.Drawing.Point(40, 217)
        Me.VtWanTestSetupL11.MaxDropDownItems = 15
        Me.VtWanTestSetupL11.Name = "VtWanTestSetupL11"
        Me.VtWanTestSetupL11.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL11.TabIndex = 740
        Me.VtWanTestSetupL11.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL11.ValuesToKeep = Nothing
        Me.VtWanTestSetupL11.valrevexDisableText = False
        Me.VtWanTestSetupL11.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL11.valrevexDpMax = 15
        Me.VtWanTestSetupL11.valrevexDpMin = 1
        Me.VtWanTestSetupL11.valrevexDpName = "VtWanTestSetupL11"
        Me.VtWanTestSetupL11.valrevexGrpIndex = 2
        '
        'ValrevexComboBox16
        '
        Me.ValrevexComboBox16.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox16.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox16.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox16.ItemHeight = 13
        Me.ValrevexComboBox16.Location = New System.Drawing.Point(80, 37)
        Me.ValrevexComboBox16.MaxDropDownItems = 15
        Me.ValrevexComboBox16.Name = "ValrevexComboBox16"
        Me.ValrevexComboBox16.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox16.TabIndex = 740
        Me.ValrevexComboBox16.ValuesToDiscard = Nothing
        Me.ValrevexComboBox16.ValuesToKeep = Nothing
        Me.ValrevexComboBox16.valrevexDisableText = False
        Me.ValrevexComboBox16.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox16.valrevexDpMax = 15
        Me.ValrevexComboBox16.valrevexDpMin = 1
        Me.ValrevexComboBox16.valrevexDpName = "VtCbwTestSetupL2"
        Me.ValrevexComboBox16.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL16
        '
        Me.VtWanTestSetupL16.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL16.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL16.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL16.ItemHeight = 13
        Me.VtWanTestSetupL16.Location = New System.Drawing.Point(193, 37)
        Me.VtWanTestSetupL16.MaxDropDownItems = 15
        Me.VtWanTestSetupL16.Name = "VtWanTestSetupL16"
        Me.VtWanTestSetupL16.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL16.TabIndex = 740
        Me.VtWanTestSetupL16.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL16.ValuesToKeep = Nothing
        Me.VtWanTestSetupL16.valrevexDisableText = False
        Me.VtWanTestSetupL16.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL16.valrevexDpMax = 15
        Me.VtWanTestSetupL16.valrevexDpMin = 1
        Me.VtWanTestSetupL16.valrevexDpName = "VtWanTestSetupL16"
        Me.VtWanTestSetupL16.valrevexGrpIndex = 2
        '
        'ValrevexComboBox44
        '
        Me.ValrevexComboBox44.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox44.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox44.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox44.ItemHeight = 13
        Me.ValrevexComboBox44.Location = New System.Drawing.Point(233, 37)
        Me.ValrevexComboBox44.MaxDropDownItems = 15
        Me.ValrevexComboBox44.Name = "ValrevexComboBox44"
        Me.ValrevexComboBox44.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox44.TabIndex = 740
        Me.ValrevexComboBox44.ValuesToDiscard = Nothing
        Me.ValrevexComboBox44.ValuesToKeep = Nothing
        Me.ValrevexComboBox44.valrevexDisableText = False
        Me.ValrevexComboBox44.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox44.valrevexDpMax = 15
        Me.ValrevexComboBox44.valrevexDpMin = 1
        Me.ValrevexComboBox44.valrevexDpName = "VtCbwTestSetupL16"
        Me.ValrevexComboBox44.valrevexGrpIndex = 2
        '
        'ValrevexComboBox17
        '
        Me.ValrevexComboBox17.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox17.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox17.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox17.ItemHeight = 13
        Me.ValrevexComboBox17.Location = New System.Drawing.Point(80, 137)
        Me.ValrevexComboBox17.MaxDropDownItems = 15
        Me.ValrevexComboBox17.Name = "ValrevexComboBox17"
        Me.ValrevexComboBox17.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox17.TabIndex = 740
        Me.ValrevexComboBox17.ValuesToDiscard = Nothing
        Me.ValrevexComboBox17.ValuesToKeep = Nothing
        Me.ValrevexComboBox17.valrevexDisableText = False
        Me.ValrevexComboBox17.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox17.valrevexDpMax = 15
        Me.ValrevexComboBox17.valrevexDpMin = 1
        Me.ValrevexComboBox17.valrevexDpName = "VtCbwTestSetupL7"
        Me.ValrevexComboBox17.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL21
        '
        Me.VtWanTestSetupL21.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL21.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL21.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL21.ItemHeight = 13
        Me.VtWanTestSetupL21.Location = New System.Drawing.Point(193, 137)
        Me.VtWanTestSetupL21.MaxDropDownItems = 15
        Me.VtWanTestSetupL21.Name = "VtWanTestSetupL21"
        Me.VtWanTestSetupL21.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL21.TabIndex = 740
        Me.VtWanTestSetupL21.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL21.ValuesToKeep = Nothing
        Me.VtWanTestSetupL21.valrevexDisableText = False
        Me.VtWanTestSetupL21.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL21.valrevexDpMax = 15
        Me.VtWanTestSetupL21.valrevexDpMin = 1
        Me.VtWanTestSetupL21.valrevexDpName = "VtWanTestSetupL21"
        Me.VtWanTestSetupL21.valrevexGrpIndex = 2
        '
        'ValrevexComboBox51
        '
        Me.ValrevexComboBox51.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox51.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox51.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox51.ItemHeight = 13
        Me.ValrevexComboBox51.Location = New System.Drawing.Point(233, 97)
        Me.ValrevexComboBox51.MaxDropDownItems = 15
        Me.ValrevexComboBox51.Name = "ValrevexComboBox51"
        Me.ValrevexComboBox51.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox51.TabIndex = 740
        Me.ValrevexComboBox51.ValuesToDiscard = Nothing
        Me.ValrevexComboBox51.ValuesToKeep = Nothing
        Me.ValrevexComboBox51.valrevexDisableText = False
        Me.ValrevexComboBox51.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox51.valrevexDpMax = 15
        Me.ValrevexComboBox51.valrevexDpMin = 1
        Me.ValrevexComboBox51.valrevexDpName = "VtCbwTestSetupL19"
        Me.ValrevexComboBox51.valrevexGrpIndex = 2
        '
        'ValrevexComboBox45
        '
        Me.ValrevexComboBox45.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox45.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox45.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox45.ItemHeight = 13
        Me.ValrevexComboBox45.Location = New System.Drawing.Point(233, 137)
        Me.ValrevexComboBox45.MaxDropDownItems = 15
        Me.ValrevexComboBox45.Name = "ValrevexComboBox45"
        Me.ValrevexComboBox45.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox45.TabIndex = 740
        Me.ValrevexComboBox45.ValuesToDiscard = Nothing
        Me.ValrevexComboBox45.ValuesToKeep = Nothing
        Me.ValrevexComboBox45.valrevexDisableText = False
        Me.ValrevexComboBox45.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox45.valrevexDpMax = 15
        Me.ValrevexComboBox45.valrevexDpMin = 1
        Me.ValrevexComboBox45.valrevexDpName = "VtCbwTestSetupL21"
        Me.ValrevexComboBox45.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL19
        '
        Me.VtWanTestSetupL19.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL19.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL19.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL19.ItemHeight = 13
        Me.VtWanTestSetupL19.Location = New System.Drawing.Point(193, 97)
        Me.VtWanTestSetupL19.MaxDropDownItems = 15
        Me.VtWanTestSetupL19.Name = "VtWanTestSetupL19"
        Me.VtWanTestSetupL19.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL19.TabIndex = 740
        Me.VtWanTestSetupL19.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL19.ValuesToKeep = Nothing
        Me.VtWanTestSetupL19.valrevexDisableText = False
        Me.VtWanTestSetupL19.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL19.valrevexDpMax = 15
        Me.VtWanTestSetupL19.valrevexDpMin = 1
        Me.VtWanTestSetupL19.valrevexDpName = "VtWanTestSetupL19"
        Me.VtWanTestSetupL19.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL3
        '
        Me.VtWanTestSetupL3.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL3.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL3.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL3.ItemHeight = 13
        Me.VtWanTestSetupL3.Location = New System.Drawing.Point(40, 57)
        Me.VtWanTestSetupL3.MaxDropDownItems = 15
        Me.VtWanTestSetupL3.Name = "VtWanTestSetupL3"
        Me.VtWanTestSetupL3.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL3.TabIndex = 740
        Me.VtWanTestSetupL3.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL3.ValuesToKeep = Nothing
        Me.VtWanTestSetupL3.valrevexDisableText = False
        Me.VtWanTestSetupL3.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL3.valrevexDpMax = 15
        Me.VtWanTestSetupL3.valrevexDpMin = 1
        Me.VtWanTestSetupL3.valrevexDpName = "VtWanTestSetupL3"
        Me.VtWanTestSetupL3.valrevexGrpIndex = 2
        '
        'ValrevexComboBox23
        '
        Me.ValrevexComboBox23.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox23.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox23.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox23.ItemHeight = 13
        Me.ValrevexComboBox23.Location = New System.Drawing.Point(80, 97)
        Me.ValrevexComboBox23.MaxDropDownItems = 15
        Me.ValrevexComboBox23.Name = "ValrevexComboBox23"
        Me.ValrevexComboBox23.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox23.TabIndex = 740
        Me.ValrevexComboBox23.ValuesToDiscard = Nothing
        Me.ValrevexComboBox23.ValuesToKeep = Nothing
        Me.ValrevexComboBox23.valrevexDisableText = False
        Me.ValrevexComboBox23.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox23.valrevexDpMax = 15
        Me.ValrevexComboBox23.valrevexDpMin = 1
        Me.ValrevexComboBox23.valrevexDpName = "VtCbwTestSetupL5"
        Me.ValrevexComboBox23.valrevexGrpIndex = 2
        '
        'ValrevexComboBox18
        '
        Me.ValrevexComboBox18.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox18.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox18.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox18.ItemHeight = 13
        Me.ValrevexComboBox18.Location = New System.Drawing.Point(80, 57)
        Me.ValrevexComboBox18.MaxDropDownItems = 15
        Me.ValrevexComboBox18.Name = "ValrevexComboBox18"
        Me.ValrevexComboBox18.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox18.TabIndex = 740
        Me.ValrevexComboBox18.ValuesToDiscard = Nothing
        Me.ValrevexComboBox18.ValuesToKeep = Nothing
        Me.ValrevexComboBox18.valrevexDisableText = False
        Me.ValrevexComboBox18.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox18.valrevexDpMax = 15
        Me.ValrevexComboBox18.valrevexDpMin = 1
        Me.ValrevexComboBox18.valrevexDpName = "VtCbwTestSetupL3"
        Me.ValrevexComboBox18.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL5
        '
        Me.VtWanTestSetupL5.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL5.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL5.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL5.ItemHeight = 13
        Me.VtWanTestSetupL5.Location = New System.Drawing.Point(40, 97)
        Me.VtWanTestSetupL5.MaxDropDownItems = 15
        Me.VtWanTestSetupL5.Name = "VtWanTestSetupL5"
        Me.VtWanTestSetupL5.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL5.TabIndex = 740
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
        Me.VtWanTestSetupL17.Location = New System.Drawing.Point(193, 57)
        Me.VtWanTestSetupL17.MaxDropDownItems = 15
        Me.VtWanTestSetupL17.Name = "VtWanTestSetupL17"
        Me.VtWanTestSetupL17.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL17.TabIndex = 740
        Me.VtWanTestSetupL17.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL17.ValuesToKeep = Nothing
        Me.VtWanTestSetupL17.valrevexDisableText = False
        Me.VtWanTestSetupL17.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL17.valrevexDpMax = 15
        Me.VtWanTestSetupL17.valrevexDpMin = 1
        Me.VtWanTestSetupL17.valrevexDpName = "VtWanTestSetupL17"
        Me.VtWanTestSetupL17.valrevexGrpIndex = 2
        '
        'ValrevexComboBox46
        '
        Me.ValrevexComboBox46.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox46.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox46.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox46.ItemHeight = 13
        Me.ValrevexComboBox46.Location = New System.Drawing.Point(233, 57)
        Me.ValrevexComboBox46.MaxDropDownItems = 15
        Me.ValrevexComboBox46.Name = "ValrevexComboBox46"
        Me.ValrevexComboBox46.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox46.TabIndex = 740
        Me.ValrevexComboBox46.ValuesToDiscard = Nothing
        Me.ValrevexComboBox46.ValuesToKeep = Nothing
        Me.ValrevexComboBox46.valrevexDisableText = False
        Me.ValrevexComboBox46.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox46.valrevexDpMax = 15
        Me.ValrevexComboBox46.valrevexDpMin = 1
        Me.ValrevexComboBox46.valrevexDpName = "VtCbwTestSetupL17"
        Me.ValrevexComboBox46.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupL8.TabIndex = 740
        Me.VtWanTestSetupL8.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL8.ValuesToKeep = Nothing
        Me.VtWanTestSetupL8.valrevexDisableText = False
        Me.VtWanTestSetupL8.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL8.valrevexDpMax = 15
        Me.VtWanTestSetupL8.valrevexDpMin = 1
        Me.VtWanTestSetupL8.valrevexDpName = "VtWanTestSetupL8"
        Me.VtWanTestSetupL8.valrevexGrpIndex = 2
        '
        'ValrevexComboBox19
        '
        Me.ValrevexComboBox19.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox19.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox19.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox19.ItemHeight = 13
        Me.ValrevexComboBox19.Location = New System.Drawing.Point(80, 157)
        Me.ValrevexComboBox19.MaxDropDownItems = 15
        Me.ValrevexComboBox19.Name = "ValrevexComboBox19"
        Me.ValrevexComboBox19.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox19.TabIndex = 740
        Me.ValrevexComboBox19.ValuesToDiscard = Nothing
        Me.ValrevexComboBox19.ValuesToKeep = Nothing
        Me.ValrevexComboBox19.valrevexDisableText = False
        Me.ValrevexComboBox19.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox19.valrevexDpMax = 15
        Me.ValrevexComboBox19.valrevexDpMin = 1
        Me.ValrevexComboBox19.valrevexDpName = "VtCbwTestSetupL8"
        Me.ValrevexComboBox19.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL22
        '
        Me.VtWanTestSetupL22.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL22.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL22.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL22.ItemHeight = 13
        Me.VtWanTestSetupL22.Location = New System.Drawing.Point(193, 157)
        Me.VtWanTestSetupL22.MaxDropDownItems = 15
        Me.VtWanTestSetupL22.Name = "VtWanTestSetupL22"
        Me.VtWanTestSetupL22.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL22.TabIndex = 740
        Me.VtWanTestSetupL22.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL22.ValuesToKeep = Nothing
        Me.VtWanTestSetupL22.valrevexDisableText = False
        Me.VtWanTestSetupL22.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL22.valrevexDpMax = 15
        Me.VtWanTestSetupL22.valrevexDpMin = 1
        Me.VtWanTestSetupL22.valrevexDpName = "VtWanTestSetupL22"
        Me.VtWanTestSetupL22.valrevexGrpIndex = 2
        '
        'ValrevexComboBox50
        '
        Me.ValrevexComboBox50.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox50.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox50.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox50.ItemHeight = 13
        Me.ValrevexComboBox50.Location = New System.Drawing.Point(233, 197)
        Me.ValrevexComboBox50.MaxDropDownItems = 15
        Me.ValrevexComboBox50.Name = "ValrevexComboBox50"
        Me.ValrevexComboBox50.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox50.TabIndex = 740
    End Sub

#End Region

End Class
