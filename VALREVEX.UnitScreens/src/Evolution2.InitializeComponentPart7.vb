Imports Evolution.VALREVEX.Controls

Partial Public Class Evolution2
    Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.VtWanTestSetupR6.ItemHeight = 13
        Me.VtWanTestSetupR6.Location = New System.Drawing.Point(40, 117)
        Me.VtWanTestSetupR6.MaxDropDownItems = 15
        Me.VtWanTestSetupR6.Name = "VtWanTestSetupR6"
        Me.VtWanTestSetupR6.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR6.TabIndex = 740
        Me.VtWanTestSetupR6.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR6.ValuesToKeep = Nothing
        Me.VtWanTestSetupR6.valrevexDisableText = False
        Me.VtWanTestSetupR6.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR6.valrevexDpMax = 15
        Me.VtWanTestSetupR6.valrevexDpMin = 1
        Me.VtWanTestSetupR6.valrevexDpName = "VtWanTestSetupR6"
        Me.VtWanTestSetupR6.valrevexGrpIndex = 2
        '
        'lblVt32
        '
        Me.lblVt32.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt32.Location = New System.Drawing.Point(1, 77)
        Me.lblVt32.Name = "lblVt32"
        Me.lblVt32.Size = New System.Drawing.Size(32, 20)
        Me.lblVt32.TabIndex = 658
        Me.lblVt32.Tag = "32"
        Me.lblVt32.Text = "#32"
        Me.lblVt32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupR27
        '
        Me.VtCbwTestSetupR27.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR27.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR27.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR27.ItemHeight = 13
        Me.VtCbwTestSetupR27.Location = New System.Drawing.Point(232, 257)
        Me.VtCbwTestSetupR27.MaxDropDownItems = 15
        Me.VtCbwTestSetupR27.Name = "VtCbwTestSetupR27"
        Me.VtCbwTestSetupR27.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR27.TabIndex = 740
        Me.VtCbwTestSetupR27.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR27.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR27.valrevexDisableText = False
        Me.VtCbwTestSetupR27.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR27.valrevexDpMax = 15
        Me.VtCbwTestSetupR27.valrevexDpMin = 1
        Me.VtCbwTestSetupR27.valrevexDpName = "VtCbwTestSetupR27"
        Me.VtCbwTestSetupR27.valrevexGrpIndex = 2
        '
        'lblVt38
        '
        Me.lblVt38.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt38.Location = New System.Drawing.Point(1, 197)
        Me.lblVt38.Name = "lblVt38"
        Me.lblVt38.Size = New System.Drawing.Size(32, 20)
        Me.lblVt38.TabIndex = 662
        Me.lblVt38.Tag = "38"
        Me.lblVt38.Text = "#38"
        Me.lblVt38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR27
        '
        Me.VtWanTestSetupR27.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR27.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR27.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupR27.ItemHeight = 13
        Me.VtWanTestSetupR27.Location = New System.Drawing.Point(192, 257)
        Me.VtWanTestSetupR27.MaxDropDownItems = 15
        Me.VtWanTestSetupR27.Name = "VtWanTestSetupR27"
        Me.VtWanTestSetupR27.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR27.TabIndex = 740
        Me.VtWanTestSetupR27.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR27.ValuesToKeep = Nothing
        Me.VtWanTestSetupR27.valrevexDisableText = False
        Me.VtWanTestSetupR27.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR27.valrevexDpMax = 15
        Me.VtWanTestSetupR27.valrevexDpMin = 1
        Me.VtWanTestSetupR27.valrevexDpName = "VtWanTestSetupR27"
        Me.VtWanTestSetupR27.valrevexGrpIndex = 2
        '
        'lblVt36
        '
        Me.lblVt36.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt36.Location = New System.Drawing.Point(1, 157)
        Me.lblVt36.Name = "lblVt36"
        Me.lblVt36.Size = New System.Drawing.Size(32, 20)
        Me.lblVt36.TabIndex = 657
        Me.lblVt36.Tag = "36"
        Me.lblVt36.Text = "#36"
        Me.lblVt36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtCbwTestSetupR13
        '
        Me.VtCbwTestSetupR13.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR13.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR13.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR13.ItemHeight = 13
        Me.VtCbwTestSetupR13.Location = New System.Drawing.Point(80, 257)
        Me.VtCbwTestSetupR13.MaxDropDownItems = 15
        Me.VtCbwTestSetupR13.Name = "VtCbwTestSetupR13"
        Me.VtCbwTestSetupR13.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR13.TabIndex = 740
        Me.VtCbwTestSetupR13.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR13.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR13.valrevexDisableText = False
        Me.VtCbwTestSetupR13.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR13.valrevexDpMax = 15
        Me.VtCbwTestSetupR13.valrevexDpMin = 1
        Me.VtCbwTestSetupR13.valrevexDpName = "VtCbwTestSetupR13"
        Me.VtCbwTestSetupR13.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR13.FormatToType = valrevexComboBox.FormatType.NONE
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
        'lblWanTestCol3
        '
        Me.lblWanTestCol3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanTestCol3.Location = New System.Drawing.Point(40, 1)
        Me.lblWanTestCol3.Name = "lblWanTestCol3"
        Me.lblWanTestCol3.Size = New System.Drawing.Size(41, 14)
        Me.lblWanTestCol3.TabIndex = 645
        Me.lblWanTestCol3.Text = "WAN"
        Me.lblWanTestCol3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtCbwTestSetupR25
        '
        Me.VtCbwTestSetupR25.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR25.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR25.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR25.ItemHeight = 13
        Me.VtCbwTestSetupR25.Location = New System.Drawing.Point(232, 217)
        Me.VtCbwTestSetupR25.MaxDropDownItems = 15
        Me.VtCbwTestSetupR25.Name = "VtCbwTestSetupR25"
        Me.VtCbwTestSetupR25.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR25.TabIndex = 740
        Me.VtCbwTestSetupR25.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR25.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR25.valrevexDisableText = False
        Me.VtCbwTestSetupR25.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR25.valrevexDpMax = 15
        Me.VtCbwTestSetupR25.valrevexDpMin = 1
        Me.VtCbwTestSetupR25.valrevexDpName = "VtCbwTestSetupR25"
        Me.VtCbwTestSetupR25.valrevexGrpIndex = 2
        '
        'lblCbwTestCol4
        '
        Me.lblCbwTestCol4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwTestCol4.Location = New System.Drawing.Point(232, 1)
        Me.lblCbwTestCol4.Name = "lblCbwTestCol4"
        Me.lblCbwTestCol4.Size = New System.Drawing.Size(41, 14)
        Me.lblCbwTestCol4.TabIndex = 691
        Me.lblCbwTestCol4.Text = "CBW"
        Me.lblCbwTestCol4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtWanTestSetupR25
        '
        Me.VtWanTestSetupR25.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR25.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR25.FormatToType = valrevexComboBox.FormatType.NONE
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
        'lblWanTestCol4
        '
        Me.lblWanTestCol4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanTestCol4.Location = New System.Drawing.Point(192, 1)
        Me.lblWanTestCol4.Name = "lblWanTestCol4"
        Me.lblWanTestCol4.Size = New System.Drawing.Size(41, 14)
        Me.lblWanTestCol4.TabIndex = 690
        Me.lblWanTestCol4.Text = "WAN"
        Me.lblWanTestCol4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtCbwTestSetupR11
        '
        Me.VtCbwTestSetupR11.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR11.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR11.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR11.ItemHeight = 13
        Me.VtCbwTestSetupR11.Location = New System.Drawing.Point(80, 217)
        Me.VtCbwTestSetupR11.MaxDropDownItems = 15
        Me.VtCbwTestSetupR11.Name = "VtCbwTestSetupR11"
        Me.VtCbwTestSetupR11.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR11.TabIndex = 740
        Me.VtCbwTestSetupR11.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR11.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR11.valrevexDisableText = False
        Me.VtCbwTestSetupR11.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR11.valrevexDpMax = 15
        Me.VtCbwTestSetupR11.valrevexDpMin = 1
        Me.VtCbwTestSetupR11.valrevexDpName = "VtCbwTestSetupR11"
        Me.VtCbwTestSetupR11.valrevexGrpIndex = 2
        '
        'lblVtTestCol4
        '
        Me.lblVtTestCol4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtTestCol4.Location = New System.Drawing.Point(159, 1)
        Me.lblVtTestCol4.Name = "lblVtTestCol4"
        Me.lblVtTestCol4.Size = New System.Drawing.Size(32, 14)
        Me.lblVtTestCol4.TabIndex = 696
        Me.lblVtTestCol4.Text = "VTU"
        Me.lblVtTestCol4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtWanTestSetupR11
        '
        Me.VtWanTestSetupR11.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR11.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR11.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR19
        '
        Me.VtCbwTestSetupR19.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR19.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR19.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR19.ItemHeight = 13
        Me.VtCbwTestSetupR19.Location = New System.Drawing.Point(232, 97)
        Me.VtCbwTestSetupR19.MaxDropDownItems = 15
        Me.VtCbwTestSetupR19.Name = "VtCbwTestSetupR19"
        Me.VtCbwTestSetupR19.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR19.TabIndex = 740
        Me.VtCbwTestSetupR19.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR19.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR19.valrevexDisableText = False
        Me.VtCbwTestSetupR19.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR19.valrevexDpMax = 15
        Me.VtCbwTestSetupR19.valrevexDpMin = 1
        Me.VtCbwTestSetupR19.valrevexDpName = "VtCbwTestSetupR19"
        Me.VtCbwTestSetupR19.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR19.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR5
        '
        Me.VtCbwTestSetupR5.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR5.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR5.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR5.ItemHeight = 13
        Me.VtCbwTestSetupR5.Location = New System.Drawing.Point(80, 97)
        Me.VtCbwTestSetupR5.MaxDropDownItems = 15
        Me.VtCbwTestSetupR5.Name = "VtCbwTestSetupR5"
        Me.VtCbwTestSetupR5.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR5.TabIndex = 740
        Me.VtCbwTestSetupR5.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR5.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR5.valrevexDisableText = False
        Me.VtCbwTestSetupR5.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR5.valrevexDpMax = 15
        Me.VtCbwTestSetupR5.valrevexDpMin = 1
        Me.VtCbwTestSetupR5.valrevexDpName = "VtCbwTestSetupR5"
        Me.VtCbwTestSetupR5.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR5.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR24
        '
        Me.VtCbwTestSetupR24.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR24.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR24.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR24.ItemHeight = 13
        Me.VtCbwTestSetupR24.Location = New System.Drawing.Point(232, 197)
        Me.VtCbwTestSetupR24.MaxDropDownItems = 15
        Me.VtCbwTestSetupR24.Name = "VtCbwTestSetupR24"
        Me.VtCbwTestSetupR24.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR24.TabIndex = 740
        Me.VtCbwTestSetupR24.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR24.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR24.valrevexDisableText = False
        Me.VtCbwTestSetupR24.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR24.valrevexDpMax = 15
        Me.VtCbwTestSetupR24.valrevexDpMin = 1
        Me.VtCbwTestSetupR24.valrevexDpName = "VtCbwTestSetupR24"
        Me.VtCbwTestSetupR24.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR24.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR10
        '
        Me.VtCbwTestSetupR10.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR10.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR10.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR10.ItemHeight = 13
        Me.VtCbwTestSetupR10.Location = New System.Drawing.Point(80, 197)
        Me.VtCbwTestSetupR10.MaxDropDownItems = 15
        Me.VtCbwTestSetupR10.Name = "VtCbwTestSetupR10"
        Me.VtCbwTestSetupR10.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR10.TabIndex = 740
        Me.VtCbwTestSetupR10.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR10.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR10.valrevexDisableText = False
        Me.VtCbwTestSetupR10.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR10.valrevexDpMax = 15
        Me.VtCbwTestSetupR10.valrevexDpMin = 1
        Me.VtCbwTestSetupR10.valrevexDpName = "VtCbwTestSetupR10"
        Me.VtCbwTestSetupR10.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR10.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR23
        '
        Me.VtCbwTestSetupR23.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR23.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR23.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR23.ItemHeight = 13
        Me.VtCbwTestSetupR23.Location = New System.Drawing.Point(232, 177)
        Me.VtCbwTestSetupR23.MaxDropDownItems = 15
        Me.VtCbwTestSetupR23.Name = "VtCbwTestSetupR23"
        Me.VtCbwTestSetupR23.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR23.TabIndex = 740
        Me.VtCbwTestSetupR23.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR23.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR23.valrevexDisableText = False
        Me.VtCbwTestSetupR23.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR23.valrevexDpMax = 15
        Me.VtCbwTestSetupR23.valrevexDpMin = 1
        Me.VtCbwTestSetupR23.valrevexDpName = "VtCbwTestSetupR23"
        Me.VtCbwTestSetupR23.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR23.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR9
        '
        Me.VtCbwTestSetupR9.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR9.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR9.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR9.ItemHeight = 13
        Me.VtCbwTestSetupR9.Location = New System.Drawing.Point(80, 177)
        Me.VtCbwTestSetupR9.MaxDropDownItems = 15
        Me.VtCbwTestSetupR9.Name = "VtCbwTestSetupR9"
        Me.VtCbwTestSetupR9.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR9.TabIndex = 740
        Me.VtCbwTestSetupR9.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR9.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR9.valrevexDisableText = False
        Me.VtCbwTestSetupR9.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR9.valrevexDpMax = 15
        Me.VtCbwTestSetupR9.valrevexDpMin = 1
        Me.VtCbwTestSetupR9.valrevexDpName = "VtCbwTestSetupR9"
        Me.VtCbwTestSetupR9.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR9.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR18
        '
        Me.VtCbwTestSetupR18.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR18.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR18.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR18.ItemHeight = 13
        Me.VtCbwTestSetupR18.Location = New System.Drawing.Point(232, 77)
        Me.VtCbwTestSetupR18.MaxDropDownItems = 15
        Me.VtCbwTestSetupR18.Name = "VtCbwTestSetupR18"
        Me.VtCbwTestSetupR18.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR18.TabIndex = 740
        Me.VtCbwTestSetupR18.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR18.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR18.valrevexDisableText = False
        Me.VtCbwTestSetupR18.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR18.valrevexDpMax = 15
        Me.VtCbwTestSetupR18.valrevexDpMin = 1
        Me.VtCbwTestSetupR18.valrevexDpName = "VtCbwTestSetupR18"
        Me.VtCbwTestSetupR18.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR18.FormatToType = valrevexComboBox.FormatType.NONE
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
        Me.VtWanTestSetupR1.FormatToType = valrevexComboBox.FormatType.NONE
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
        'VtCbwTestSetupR4
        '
        Me.VtCbwTestSetupR4.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR4.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR4.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR4.ItemHeight = 13
        Me.VtCbwTestSetupR4.Location = New System.Drawing.Point(80, 77)
        Me.VtCbwTestSetupR4.MaxDropDownItems = 15
        Me.VtCbwTestSetupR4.Name = "VtCbwTestSetupR4"
        Me.VtCbwTestSetupR4.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR4.TabIndex = 740
        Me.VtCbwTestSetupR4.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR4.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR4.valrevexDisableText = False
        Me.VtCbwTestSetupR4.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR4.valrevexDpMax = 15
        Me.VtCbwTestSetupR4.valrevexDpMin = 1
        Me.VtCbwTestSetupR4.valrevexDpName = "VtCbwTestSetupR4"
        Me.VtCbwTestSetupR4.valrevexGrpIndex = 2
        '
        'VtCbwTestSetupR1
        '
        Me.VtCbwTestSetupR1.BackColor = System.Drawing.SystemColors.Window
        Me.VtCbwTestSetupR1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtCbwTestSetupR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtCbwTestSetupR1.ForeColor = System.Drawing.Color.Black
        Me.VtCbwTestSetupR1.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtCbwTestSetupR1.ItemHeight = 13
        Me.VtCbwTestSetupR1.Location = New System.Drawing.Point(80, 17)
        Me.VtCbwTestSetupR1.MaxDropDownItems = 15
        Me.VtCbwTestSetupR1.Name = "VtCbwTestSetupR1"
        Me.VtCbwTestSetupR1.Size = New System.Drawing.Size(41, 20)
        Me.VtCbwTestSetupR1.TabIndex = 740
        Me.VtCbwTestSetupR1.ValuesToDiscard = Nothing
        Me.VtCbwTestSetupR1.ValuesToKeep = Nothing
        Me.VtCbwTestSetupR1.valrevexDisableText = False
        Me.VtCbwTestSetupR1.valrevexDpAdditionalValue = "-"
        Me.VtCbwTestSetupR1.valrevexDpMax = 15
        Me.VtCbwTestSetupR1.valrevexDpMin = 1
        Me.VtCbwTestSetupR1.valrevexDpName = "VtCbwTestSetupR1"
        Me.VtCbwTestSetupR1.valrevexGrpIndex = 2
        '
        'VtWanTestSetupR4
        '
        Me.VtWanTestSetupR4.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR4.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR4.FormatToType = valrevexComboBox.FormatType.NONE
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
        Me.VtWanTestSetupR15.FormatToType = valrevexComboBox.FormatType.NONE
        Me.VtWanTestSetupR15.ItemHeight = 13
        Me.VtWanTestSetupR15.Location = New System.Drawing.Point(192, 17)
        Me.VtWanTestSetupR15.MaxDropDownItems = 15
    End Sub

#End Region

End Class
