Partial Public Class Evolution2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'VtWanTestSetupL12
        '
        VtWanTestSetupL12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL12.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL12.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL12.ItemHeight = 13
        VtWanTestSetupL12.Location = New System.Drawing.Point(40, 237)
        VtWanTestSetupL12.MaxDropDownItems = 15
        VtWanTestSetupL12.Name = "VtWanTestSetupL12"
        VtWanTestSetupL12.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL12.TabIndex = 740
        VtWanTestSetupL12.ValuesToDiscard = Nothing
        VtWanTestSetupL12.ValuesToKeep = Nothing
        VtWanTestSetupL12.valrevexDisableText = False
        VtWanTestSetupL12.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL12.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL12.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL12.valrevexDpName = "VtWanTestSetupL12"
        VtWanTestSetupL12.valrevexGrpIndex = 2
        '
        'lblVtTestCol1
        '
        lblVtTestCol1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblVtTestCol1.Location = New System.Drawing.Point(7, 1)
        lblVtTestCol1.Name = "lblVtTestCol1"
        lblVtTestCol1.Size = New System.Drawing.Size(32, 14)
        lblVtTestCol1.TabIndex = 574
        lblVtTestCol1.Text = "VTU"
        lblVtTestCol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwTestCol2
        '
        lblCbwTestCol2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblCbwTestCol2.Location = New System.Drawing.Point(233, 1)
        lblCbwTestCol2.Name = "lblCbwTestCol2"
        lblCbwTestCol2.Size = New System.Drawing.Size(41, 14)
        lblCbwTestCol2.TabIndex = 601
        lblCbwTestCol2.Text = "CBW"
        lblCbwTestCol2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVt15
        '
        lblVt15.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt15.Location = New System.Drawing.Point(154, 17)
        lblVt15.Name = "lblVt15"
        lblVt15.Size = New System.Drawing.Size(32, 20)
        lblVt15.TabIndex = 602
        lblVt15.Tag = "15"
        lblVt15.Text = "#15"
        lblVt15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt16
        '
        lblVt16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt16.Location = New System.Drawing.Point(154, 37)
        lblVt16.Name = "lblVt16"
        lblVt16.Size = New System.Drawing.Size(32, 20)
        lblVt16.TabIndex = 616
        lblVt16.Tag = "16"
        lblVt16.Text = "#16"
        lblVt16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt19
        '
        lblVt19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt19.Location = New System.Drawing.Point(154, 97)
        lblVt19.Name = "lblVt19"
        lblVt19.Size = New System.Drawing.Size(32, 20)
        lblVt19.TabIndex = 603
        lblVt19.Tag = "19"
        lblVt19.Text = "#19"
        lblVt19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL20
        '
        VtCbwTestSetupL20.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL20.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL20.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL20.ItemHeight = 13
        VtCbwTestSetupL20.Location = New System.Drawing.Point(233, 117)
        VtCbwTestSetupL20.MaxDropDownItems = 15
        VtCbwTestSetupL20.Name = "VtCbwTestSetupL20"
        VtCbwTestSetupL20.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL20.TabIndex = 740
        VtCbwTestSetupL20.ValuesToDiscard = Nothing
        VtCbwTestSetupL20.ValuesToKeep = Nothing
        VtCbwTestSetupL20.valrevexDisableText = False
        VtCbwTestSetupL20.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL20.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL20.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL20.valrevexDpName = "VtCbwTestSetupL20"
        VtCbwTestSetupL20.valrevexGrpIndex = 2
        '
        'lblVt25
        '
        lblVt25.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt25.Location = New System.Drawing.Point(154, 217)
        lblVt25.Name = "lblVt25"
        lblVt25.Size = New System.Drawing.Size(32, 20)
        lblVt25.TabIndex = 604
        lblVt25.Tag = "25"
        lblVt25.Text = "#25"
        lblVt25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL20
        '
        VtWanTestSetupL20.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL20.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL20.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL20.ItemHeight = 13
        VtWanTestSetupL20.Location = New System.Drawing.Point(193, 117)
        VtWanTestSetupL20.MaxDropDownItems = 15
        VtWanTestSetupL20.Name = "VtWanTestSetupL20"
        VtWanTestSetupL20.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL20.TabIndex = 740
        VtWanTestSetupL20.ValuesToDiscard = Nothing
        VtWanTestSetupL20.ValuesToKeep = Nothing
        VtWanTestSetupL20.valrevexDisableText = False
        VtWanTestSetupL20.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL20.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL20.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL20.valrevexDpName = "VtWanTestSetupL20"
        VtWanTestSetupL20.valrevexGrpIndex = 2
        '
        'lblVt17
        '
        lblVt17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt17.Location = New System.Drawing.Point(154, 57)
        lblVt17.Name = "lblVt17"
        lblVt17.Size = New System.Drawing.Size(32, 20)
        lblVt17.TabIndex = 605
        lblVt17.Tag = "17"
        lblVt17.Text = "#17"
        lblVt17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL6
        '
        VtCbwTestSetupL6.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL6.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL6.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL6.ItemHeight = 13
        VtCbwTestSetupL6.Location = New System.Drawing.Point(80, 117)
        VtCbwTestSetupL6.MaxDropDownItems = 15
        VtCbwTestSetupL6.Name = "VtCbwTestSetupL6"
        VtCbwTestSetupL6.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL6.TabIndex = 740
        VtCbwTestSetupL6.ValuesToDiscard = Nothing
        VtCbwTestSetupL6.ValuesToKeep = Nothing
        VtCbwTestSetupL6.valrevexDisableText = False
        VtCbwTestSetupL6.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL6.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL6.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL6.valrevexDpName = "VtCbwTestSetupL6"
        VtCbwTestSetupL6.valrevexGrpIndex = 2
        '
        'lblVt23
        '
        lblVt23.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt23.Location = New System.Drawing.Point(154, 177)
        lblVt23.Name = "lblVt23"
        lblVt23.Size = New System.Drawing.Size(32, 20)
        lblVt23.TabIndex = 606
        lblVt23.Tag = "23"
        lblVt23.Text = "#23"
        lblVt23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL6
        '
        VtWanTestSetupL6.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL6.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL6.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL6.ItemHeight = 13
        VtWanTestSetupL6.Location = New System.Drawing.Point(40, 117)
        VtWanTestSetupL6.MaxDropDownItems = 15
        VtWanTestSetupL6.Name = "VtWanTestSetupL6"
        VtWanTestSetupL6.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL6.TabIndex = 740
        VtWanTestSetupL6.ValuesToDiscard = Nothing
        VtWanTestSetupL6.ValuesToKeep = Nothing
        VtWanTestSetupL6.valrevexDisableText = False
        VtWanTestSetupL6.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL6.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL6.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL6.valrevexDpName = "VtWanTestSetupL6"
        VtWanTestSetupL6.valrevexGrpIndex = 2
        '
        'lblVt20
        '
        lblVt20.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt20.Location = New System.Drawing.Point(154, 117)
        lblVt20.Name = "lblVt20"
        lblVt20.Size = New System.Drawing.Size(32, 20)
        lblVt20.TabIndex = 615
        lblVt20.Tag = "20"
        lblVt20.Text = "#20"
        lblVt20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt26
        '
        lblVt26.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt26.Location = New System.Drawing.Point(154, 237)
        lblVt26.Name = "lblVt26"
        lblVt26.Size = New System.Drawing.Size(32, 20)
        lblVt26.TabIndex = 614
        lblVt26.Tag = "26"
        lblVt26.Text = "#26"
        lblVt26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt21
        '
        lblVt21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt21.Location = New System.Drawing.Point(154, 137)
        lblVt21.Name = "lblVt21"
        lblVt21.Size = New System.Drawing.Size(32, 20)
        lblVt21.TabIndex = 607
        lblVt21.Tag = "21"
        lblVt21.Text = "#21"
        lblVt21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt27
        '
        lblVt27.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt27.Location = New System.Drawing.Point(154, 257)
        lblVt27.Name = "lblVt27"
        lblVt27.Size = New System.Drawing.Size(32, 20)
        lblVt27.TabIndex = 608
        lblVt27.Tag = "27"
        lblVt27.Text = "#27"
        lblVt27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt18
        '
        lblVt18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt18.Location = New System.Drawing.Point(154, 77)
        lblVt18.Name = "lblVt18"
        lblVt18.Size = New System.Drawing.Size(32, 20)
        lblVt18.TabIndex = 613
        lblVt18.Tag = "18"
        lblVt18.Text = "#18"
        lblVt18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL27
        '
        VtCbwTestSetupL27.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL27.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL27.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL27.ItemHeight = 13
        VtCbwTestSetupL27.Location = New System.Drawing.Point(233, 257)
        VtCbwTestSetupL27.MaxDropDownItems = 15
        VtCbwTestSetupL27.Name = "VtCbwTestSetupL27"
        VtCbwTestSetupL27.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL27.TabIndex = 740
        VtCbwTestSetupL27.ValuesToDiscard = Nothing
        VtCbwTestSetupL27.ValuesToKeep = Nothing
        VtCbwTestSetupL27.valrevexDisableText = False
        VtCbwTestSetupL27.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL27.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL27.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL27.valrevexDpName = "VtCbwTestSetupL27"
        VtCbwTestSetupL27.valrevexGrpIndex = 2
        '
        'lblVt24
        '
        lblVt24.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt24.Location = New System.Drawing.Point(154, 197)
        lblVt24.Name = "lblVt24"
        lblVt24.Size = New System.Drawing.Size(32, 20)
        lblVt24.TabIndex = 617
        lblVt24.Tag = "24"
        lblVt24.Text = "#24"
        lblVt24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL27
        '
        VtWanTestSetupL27.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL27.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL27.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL27.ItemHeight = 13
        VtWanTestSetupL27.Location = New System.Drawing.Point(193, 257)
        VtWanTestSetupL27.MaxDropDownItems = 15
        VtWanTestSetupL27.Name = "VtWanTestSetupL27"
        VtWanTestSetupL27.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL27.TabIndex = 740
        VtWanTestSetupL27.ValuesToDiscard = Nothing
        VtWanTestSetupL27.ValuesToKeep = Nothing
        VtWanTestSetupL27.valrevexDisableText = False
        VtWanTestSetupL27.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL27.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL27.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL27.valrevexDpName = "VtWanTestSetupL27"
        VtWanTestSetupL27.valrevexGrpIndex = 2
        '
        'lblVt22
        '
        lblVt22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt22.Location = New System.Drawing.Point(154, 157)
        lblVt22.Name = "lblVt22"
        lblVt22.Size = New System.Drawing.Size(32, 20)
        lblVt22.TabIndex = 612
        lblVt22.Tag = "22"
        lblVt22.Text = "#22"
        lblVt22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupL13
        '
        VtCbwTestSetupL13.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL13.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL13.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL13.ItemHeight = 13
        VtCbwTestSetupL13.Location = New System.Drawing.Point(80, 257)
        VtCbwTestSetupL13.MaxDropDownItems = 15
        VtCbwTestSetupL13.Name = "VtCbwTestSetupL13"
        VtCbwTestSetupL13.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL13.TabIndex = 740
        VtCbwTestSetupL13.ValuesToDiscard = Nothing
        VtCbwTestSetupL13.ValuesToKeep = Nothing
        VtCbwTestSetupL13.valrevexDisableText = False
        VtCbwTestSetupL13.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL13.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL13.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL13.valrevexDpName = "VtCbwTestSetupL13"
        VtCbwTestSetupL13.valrevexGrpIndex = 2
        '
        'lblVt28
        '
        lblVt28.Font = New System.Drawing.Font("Tahoma", 8.25!)
        lblVt28.Location = New System.Drawing.Point(154, 277)
        lblVt28.Name = "lblVt28"
        lblVt28.Size = New System.Drawing.Size(32, 20)
        lblVt28.TabIndex = 611
        lblVt28.Tag = "28"
        lblVt28.Text = "#28"
        lblVt28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupL13
        '
        VtWanTestSetupL13.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL13.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL13.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL13.ItemHeight = 13
        VtWanTestSetupL13.Location = New System.Drawing.Point(40, 257)
        VtWanTestSetupL13.MaxDropDownItems = 15
        VtWanTestSetupL13.Name = "VtWanTestSetupL13"
        VtWanTestSetupL13.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL13.TabIndex = 740
        VtWanTestSetupL13.ValuesToDiscard = Nothing
        VtWanTestSetupL13.ValuesToKeep = Nothing
        VtWanTestSetupL13.valrevexDisableText = False
        VtWanTestSetupL13.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL13.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL13.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL13.valrevexDpName = "VtWanTestSetupL13"
        VtWanTestSetupL13.valrevexGrpIndex = 2
        '
        'lblWanTestCol2
        '
        lblWanTestCol2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblWanTestCol2.Location = New System.Drawing.Point(193, 1)
        lblWanTestCol2.Name = "lblWanTestCol2"
        lblWanTestCol2.Size = New System.Drawing.Size(41, 14)
        lblWanTestCol2.TabIndex = 600
        lblWanTestCol2.Text = "WAN"
        lblWanTestCol2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVtTestCol2
        '
        lblVtTestCol2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblVtTestCol2.Location = New System.Drawing.Point(160, 1)
        lblVtTestCol2.Name = "lblVtTestCol2"
        lblVtTestCol2.Size = New System.Drawing.Size(32, 14)
        lblVtTestCol2.TabIndex = 620
        lblVtTestCol2.Text = "VTU"
        lblVtTestCol2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtWanTestSetupL1
        '
        VtWanTestSetupL1.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL1.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL1.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL1.ItemHeight = 13
        VtWanTestSetupL1.Location = New System.Drawing.Point(40, 17)
        VtWanTestSetupL1.MaxDropDownItems = 15
        VtWanTestSetupL1.Name = "VtWanTestSetupL1"
        VtWanTestSetupL1.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL1.TabIndex = 740
        VtWanTestSetupL1.ValuesToDiscard = Nothing
        VtWanTestSetupL1.ValuesToKeep = Nothing
        VtWanTestSetupL1.valrevexDisableText = False
        VtWanTestSetupL1.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL1.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL1.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL1.valrevexDpName = "VtWanTestSetupL1"
        VtWanTestSetupL1.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL2
        '
        VtWanTestSetupL2.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL2.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL2.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL2.ItemHeight = 13
        VtWanTestSetupL2.Location = New System.Drawing.Point(40, 37)
        VtWanTestSetupL2.MaxDropDownItems = 15
        VtWanTestSetupL2.Name = "VtWanTestSetupL2"
        VtWanTestSetupL2.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL2.TabIndex = 740
        VtWanTestSetupL2.ValuesToDiscard = Nothing
        VtWanTestSetupL2.ValuesToKeep = Nothing
        VtWanTestSetupL2.valrevexDisableText = False
        VtWanTestSetupL2.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL2.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL2.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL2.valrevexDpName = "VtWanTestSetupL2"
        VtWanTestSetupL2.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL1
        '
        VtCbwTestSetupL1.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL1.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL1.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL1.ItemHeight = 13
        VtCbwTestSetupL1.Location = New System.Drawing.Point(80, 17)
        VtCbwTestSetupL1.MaxDropDownItems = 15
        VtCbwTestSetupL1.Name = "VtCbwTestSetupL1"
        VtCbwTestSetupL1.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL1.TabIndex = 740
        VtCbwTestSetupL1.ValuesToDiscard = Nothing
        VtCbwTestSetupL1.ValuesToKeep = Nothing
        VtCbwTestSetupL1.valrevexDisableText = False
        VtCbwTestSetupL1.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL1.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL1.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL1.valrevexDpName = "VtCbwTestSetupL1"
        VtCbwTestSetupL1.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL25
        '
        VtCbwTestSetupL25.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL25.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL25.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL25.ItemHeight = 13
        VtCbwTestSetupL25.Location = New System.Drawing.Point(233, 217)
        VtCbwTestSetupL25.MaxDropDownItems = 15
        VtCbwTestSetupL25.Name = "VtCbwTestSetupL25"
        VtCbwTestSetupL25.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL25.TabIndex = 740
        VtCbwTestSetupL25.ValuesToDiscard = Nothing
        VtCbwTestSetupL25.ValuesToKeep = Nothing
        VtCbwTestSetupL25.valrevexDisableText = False
        VtCbwTestSetupL25.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL25.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL25.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL25.valrevexDpName = "VtCbwTestSetupL25"
        VtCbwTestSetupL25.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL15
        '
        VtWanTestSetupL15.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL15.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL15.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL15.ItemHeight = 13
        VtWanTestSetupL15.Location = New System.Drawing.Point(193, 17)
        VtWanTestSetupL15.MaxDropDownItems = 15
        VtWanTestSetupL15.Name = "VtWanTestSetupL15"
        VtWanTestSetupL15.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL15.TabIndex = 740
        VtWanTestSetupL15.ValuesToDiscard = Nothing
        VtWanTestSetupL15.ValuesToKeep = Nothing
        VtWanTestSetupL15.valrevexDisableText = False
        VtWanTestSetupL15.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL15.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL15.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL15.valrevexDpName = "VtWanTestSetupL15"
        VtWanTestSetupL15.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL25
        '
        VtWanTestSetupL25.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL25.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL25.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL25.ItemHeight = 13
        VtWanTestSetupL25.Location = New System.Drawing.Point(193, 217)
        VtWanTestSetupL25.MaxDropDownItems = 15
        VtWanTestSetupL25.Name = "VtWanTestSetupL25"
        VtWanTestSetupL25.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL25.TabIndex = 740
        VtWanTestSetupL25.ValuesToDiscard = Nothing
        VtWanTestSetupL25.ValuesToKeep = Nothing
        VtWanTestSetupL25.valrevexDisableText = False
        VtWanTestSetupL25.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL25.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL25.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL25.valrevexDpName = "VtWanTestSetupL25"
        VtWanTestSetupL25.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL15
        '
        VtCbwTestSetupL15.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL15.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL15.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL15.ItemHeight = 13
        VtCbwTestSetupL15.Location = New System.Drawing.Point(233, 17)
        VtCbwTestSetupL15.MaxDropDownItems = 15
        VtCbwTestSetupL15.Name = "VtCbwTestSetupL15"
        VtCbwTestSetupL15.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL15.TabIndex = 740
        VtCbwTestSetupL15.ValuesToDiscard = Nothing
        VtCbwTestSetupL15.ValuesToKeep = Nothing
        VtCbwTestSetupL15.valrevexDisableText = False
        VtCbwTestSetupL15.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL15.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL15.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL15.valrevexDpName = "VtCbwTestSetupL15"
        VtCbwTestSetupL15.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL11
        '
        VtCbwTestSetupL11.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL11.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL11.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL11.ItemHeight = 13
        VtCbwTestSetupL11.Location = New System.Drawing.Point(80, 217)
        VtCbwTestSetupL11.MaxDropDownItems = 15
        VtCbwTestSetupL11.Name = "VtCbwTestSetupL11"
        VtCbwTestSetupL11.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL11.TabIndex = 740
        VtCbwTestSetupL11.ValuesToDiscard = Nothing
        VtCbwTestSetupL11.ValuesToKeep = Nothing
        VtCbwTestSetupL11.valrevexDisableText = False
        VtCbwTestSetupL11.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL11.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL11.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL11.valrevexDpName = "VtCbwTestSetupL11"
        VtCbwTestSetupL11.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL7
        '
        VtWanTestSetupL7.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL7.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL7.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL7.ItemHeight = 13
        VtWanTestSetupL7.Location = New System.Drawing.Point(40, 137)
        VtWanTestSetupL7.MaxDropDownItems = 15
        VtWanTestSetupL7.Name = "VtWanTestSetupL7"
        VtWanTestSetupL7.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL7.TabIndex = 740
        VtWanTestSetupL7.ValuesToDiscard = Nothing
        VtWanTestSetupL7.ValuesToKeep = Nothing
        VtWanTestSetupL7.valrevexDisableText = False
        VtWanTestSetupL7.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL7.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL7.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL7.valrevexDpName = "VtWanTestSetupL7"
        VtWanTestSetupL7.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL11
        '
        VtWanTestSetupL11.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL11.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL11.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL11.ItemHeight = 13
        VtWanTestSetupL11.Location = New System.Drawing.Point(40, 217)
        VtWanTestSetupL11.MaxDropDownItems = 15
        VtWanTestSetupL11.Name = "VtWanTestSetupL11"
        VtWanTestSetupL11.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL11.TabIndex = 740
        VtWanTestSetupL11.ValuesToDiscard = Nothing
        VtWanTestSetupL11.ValuesToKeep = Nothing
        VtWanTestSetupL11.valrevexDisableText = False
        VtWanTestSetupL11.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL11.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL11.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL11.valrevexDpName = "VtWanTestSetupL11"
        VtWanTestSetupL11.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL2
        '
        VtCbwTestSetupL2.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL2.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL2.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL2.ItemHeight = 13
        VtCbwTestSetupL2.Location = New System.Drawing.Point(80, 37)
        VtCbwTestSetupL2.MaxDropDownItems = 15
        VtCbwTestSetupL2.Name = "VtCbwTestSetupL2"
        VtCbwTestSetupL2.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL2.TabIndex = 740
        VtCbwTestSetupL2.ValuesToDiscard = Nothing
        VtCbwTestSetupL2.ValuesToKeep = Nothing
        VtCbwTestSetupL2.valrevexDisableText = False
        VtCbwTestSetupL2.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL2.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL2.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL2.valrevexDpName = "VtCbwTestSetupL2"
        VtCbwTestSetupL2.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL16
        '
        VtWanTestSetupL16.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL16.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL16.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL16.ItemHeight = 13
        VtWanTestSetupL16.Location = New System.Drawing.Point(193, 37)
        VtWanTestSetupL16.MaxDropDownItems = 15
        VtWanTestSetupL16.Name = "VtWanTestSetupL16"
        VtWanTestSetupL16.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL16.TabIndex = 740
        VtWanTestSetupL16.ValuesToDiscard = Nothing
        VtWanTestSetupL16.ValuesToKeep = Nothing
        VtWanTestSetupL16.valrevexDisableText = False
        VtWanTestSetupL16.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL16.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL16.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL16.valrevexDpName = "VtWanTestSetupL16"
        VtWanTestSetupL16.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL16
        '
        VtCbwTestSetupL16.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL16.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL16.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL16.ItemHeight = 13
        VtCbwTestSetupL16.Location = New System.Drawing.Point(233, 37)
        VtCbwTestSetupL16.MaxDropDownItems = 15
        VtCbwTestSetupL16.Name = "VtCbwTestSetupL16"
        VtCbwTestSetupL16.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL16.TabIndex = 740
        VtCbwTestSetupL16.ValuesToDiscard = Nothing
        VtCbwTestSetupL16.ValuesToKeep = Nothing
        VtCbwTestSetupL16.valrevexDisableText = False
        VtCbwTestSetupL16.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL16.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL16.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL16.valrevexDpName = "VtCbwTestSetupL16"
        VtCbwTestSetupL16.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL7
        '
        VtCbwTestSetupL7.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL7.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL7.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL7.ItemHeight = 13
        VtCbwTestSetupL7.Location = New System.Drawing.Point(80, 137)
        VtCbwTestSetupL7.MaxDropDownItems = 15
        VtCbwTestSetupL7.Name = "VtCbwTestSetupL7"
        VtCbwTestSetupL7.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL7.TabIndex = 740
        VtCbwTestSetupL7.ValuesToDiscard = Nothing
        VtCbwTestSetupL7.ValuesToKeep = Nothing
        VtCbwTestSetupL7.valrevexDisableText = False
        VtCbwTestSetupL7.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL7.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL7.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL7.valrevexDpName = "VtCbwTestSetupL7"
        VtCbwTestSetupL7.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL21
        '
        VtWanTestSetupL21.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL21.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL21.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL21.ItemHeight = 13
        VtWanTestSetupL21.Location = New System.Drawing.Point(193, 137)
        VtWanTestSetupL21.MaxDropDownItems = 15
        VtWanTestSetupL21.Name = "VtWanTestSetupL21"
        VtWanTestSetupL21.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL21.TabIndex = 740
        VtWanTestSetupL21.ValuesToDiscard = Nothing
        VtWanTestSetupL21.ValuesToKeep = Nothing
        VtWanTestSetupL21.valrevexDisableText = False
        VtWanTestSetupL21.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL21.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL21.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL21.valrevexDpName = "VtWanTestSetupL21"
        VtWanTestSetupL21.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL19
        '
        VtCbwTestSetupL19.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL19.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL19.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL19.ItemHeight = 13
        VtCbwTestSetupL19.Location = New System.Drawing.Point(233, 97)
        VtCbwTestSetupL19.MaxDropDownItems = 15
        VtCbwTestSetupL19.Name = "VtCbwTestSetupL19"
        VtCbwTestSetupL19.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL19.TabIndex = 740
        VtCbwTestSetupL19.ValuesToDiscard = Nothing
        VtCbwTestSetupL19.ValuesToKeep = Nothing
        VtCbwTestSetupL19.valrevexDisableText = False
        VtCbwTestSetupL19.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL19.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL19.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL19.valrevexDpName = "VtCbwTestSetupL19"
        VtCbwTestSetupL19.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL21
        '
        VtCbwTestSetupL21.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL21.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL21.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL21.ItemHeight = 13
        VtCbwTestSetupL21.Location = New System.Drawing.Point(233, 137)
        VtCbwTestSetupL21.MaxDropDownItems = 15
        VtCbwTestSetupL21.Name = "VtCbwTestSetupL21"
        VtCbwTestSetupL21.Size = New System.Drawing.Size(41, 20)
        VtCbwTestSetupL21.TabIndex = 740
        VtCbwTestSetupL21.ValuesToDiscard = Nothing
        VtCbwTestSetupL21.ValuesToKeep = Nothing
        VtCbwTestSetupL21.valrevexDisableText = False
        VtCbwTestSetupL21.valrevexDpAdditionalValue = "-"
        VtCbwTestSetupL21.valrevexDpMax = CType(15, Short)
        VtCbwTestSetupL21.valrevexDpMin = CType(1, Short)
        VtCbwTestSetupL21.valrevexDpName = "VtCbwTestSetupL21"
        VtCbwTestSetupL21.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL19
        '
        VtWanTestSetupL19.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL19.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL19.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL19.ItemHeight = 13
        VtWanTestSetupL19.Location = New System.Drawing.Point(193, 97)
        VtWanTestSetupL19.MaxDropDownItems = 15
        VtWanTestSetupL19.Name = "VtWanTestSetupL19"
        VtWanTestSetupL19.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL19.TabIndex = 740
        VtWanTestSetupL19.ValuesToDiscard = Nothing
        VtWanTestSetupL19.ValuesToKeep = Nothing
        VtWanTestSetupL19.valrevexDisableText = False
        VtWanTestSetupL19.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL19.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL19.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL19.valrevexDpName = "VtWanTestSetupL19"
        VtWanTestSetupL19.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL3
        '
        VtWanTestSetupL3.BackColor = System.Drawing.SystemColors.Window
        VtWanTestSetupL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtWanTestSetupL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtWanTestSetupL3.ForeColor = System.Drawing.Color.Black
        VtWanTestSetupL3.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtWanTestSetupL3.ItemHeight = 13
        VtWanTestSetupL3.Location = New System.Drawing.Point(40, 57)
        VtWanTestSetupL3.MaxDropDownItems = 15
        VtWanTestSetupL3.Name = "VtWanTestSetupL3"
        VtWanTestSetupL3.Size = New System.Drawing.Size(41, 20)
        VtWanTestSetupL3.TabIndex = 740
        VtWanTestSetupL3.ValuesToDiscard = Nothing
        VtWanTestSetupL3.ValuesToKeep = Nothing
        VtWanTestSetupL3.valrevexDisableText = False
        VtWanTestSetupL3.valrevexDpAdditionalValue = "-"
        VtWanTestSetupL3.valrevexDpMax = CType(15, Short)
        VtWanTestSetupL3.valrevexDpMin = CType(1, Short)
        VtWanTestSetupL3.valrevexDpName = "VtWanTestSetupL3"
        VtWanTestSetupL3.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupL5
        '
        VtCbwTestSetupL5.BackColor = System.Drawing.SystemColors.Window
        VtCbwTestSetupL5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        VtCbwTestSetupL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VtCbwTestSetupL5.ForeColor = System.Drawing.Color.Black
        VtCbwTestSetupL5.FormatToType = valrevexControls.valrevexComboBox.FormatType.None
        VtCbwTestSetupL5.ItemHeight = 13
        VtCbwTestSetupL5.Location = New System.Drawing.Point(80, 97)
        VtCbwTestSetupL5.MaxDropDownItems = 15
    End Sub

End Class
