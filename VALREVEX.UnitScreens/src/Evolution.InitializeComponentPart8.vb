Partial Class Evolution
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        ValrevexComboBox75.valrevexDpName = "VtCbwTestSetupR8"
        ValrevexComboBox75.valrevexGrpIndex = 2
        ' 
        ' ValrevexComboBox72
        ' 
        CType(Me.ValrevexComboBox72, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox72, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox72, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox72, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox72.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox72, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox72, System.Windows.Forms.Control).Location = New System.Drawing.Point(80, 37)
        CType(Me.ValrevexComboBox72, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox72, System.Windows.Forms.Control).Name = "ValrevexComboBox72"
        CType(Me.ValrevexComboBox72, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox72, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox72.ValuesToDiscard = Nothing
        Me.ValrevexComboBox72.ValuesToKeep = Nothing
        Me.ValrevexComboBox72.valrevexDisableText = False
        Me.ValrevexComboBox72.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox72.valrevexDpMax = 15
        Me.ValrevexComboBox72.valrevexDpMin = 1
        Me.ValrevexComboBox72.valrevexDpName = "VtCbwTestSetupR2"
        Me.ValrevexComboBox72.valrevexGrpIndex = 2
        ' 
        ' VtWanTestSetupR8
        ' 
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR8.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.Control).Location = New System.Drawing.Point(40, 157)
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.Control).Name = "VtWanTestSetupR8"
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupR8, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupR8.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR8.ValuesToKeep = Nothing
        Me.VtWanTestSetupR8.valrevexDisableText = False
        Me.VtWanTestSetupR8.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR8.valrevexDpMax = 15
        Me.VtWanTestSetupR8.valrevexDpMin = 1
        Me.VtWanTestSetupR8.valrevexDpName = "VtWanTestSetupR8"
        Me.VtWanTestSetupR8.valrevexGrpIndex = 2
        ' 
        ' VtWanTestSetupR16
        ' 
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR16.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.Control).Location = New System.Drawing.Point(192, 37)
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.Control).Name = "VtWanTestSetupR16"
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupR16, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupR16.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR16.ValuesToKeep = Nothing
        Me.VtWanTestSetupR16.valrevexDisableText = False
        Me.VtWanTestSetupR16.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR16.valrevexDpMax = 15
        Me.VtWanTestSetupR16.valrevexDpMin = 1
        Me.VtWanTestSetupR16.valrevexDpName = "VtWanTestSetupR16"
        Me.VtWanTestSetupR16.valrevexGrpIndex = 2
        ' 
        ' ValrevexComboBox102
        ' 
        CType(Me.ValrevexComboBox102, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox102, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox102, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox102, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox102.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox102, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox102, System.Windows.Forms.Control).Location = New System.Drawing.Point(232, 57)
        CType(Me.ValrevexComboBox102, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox102, System.Windows.Forms.Control).Name = "ValrevexComboBox102"
        CType(Me.ValrevexComboBox102, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox102, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox102.ValuesToDiscard = Nothing
        Me.ValrevexComboBox102.ValuesToKeep = Nothing
        Me.ValrevexComboBox102.valrevexDisableText = False
        Me.ValrevexComboBox102.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox102.valrevexDpMax = 15
        Me.ValrevexComboBox102.valrevexDpMin = 1
        Me.ValrevexComboBox102.valrevexDpName = "VtCbwTestSetupR17"
        Me.ValrevexComboBox102.valrevexGrpIndex = 2
        ' 
        ' ValrevexComboBox100
        ' 
        CType(Me.ValrevexComboBox100, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox100, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox100, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox100, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox100.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox100, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox100, System.Windows.Forms.Control).Location = New System.Drawing.Point(232, 37)
        CType(Me.ValrevexComboBox100, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox100, System.Windows.Forms.Control).Name = "ValrevexComboBox100"
        CType(Me.ValrevexComboBox100, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox100, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox100.ValuesToDiscard = Nothing
        Me.ValrevexComboBox100.ValuesToKeep = Nothing
        Me.ValrevexComboBox100.valrevexDisableText = False
        Me.ValrevexComboBox100.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox100.valrevexDpMax = 15
        Me.ValrevexComboBox100.valrevexDpMin = 1
        Me.ValrevexComboBox100.valrevexDpName = "VtCbwTestSetupR16"
        Me.ValrevexComboBox100.valrevexGrpIndex = 2
        ' 
        ' VtWanTestSetupR17
        ' 
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR17.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.Control).Location = New System.Drawing.Point(192, 57)
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.Control).Name = "VtWanTestSetupR17"
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupR17, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupR17.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR17.ValuesToKeep = Nothing
        Me.VtWanTestSetupR17.valrevexDisableText = False
        Me.VtWanTestSetupR17.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR17.valrevexDpMax = 15
        Me.VtWanTestSetupR17.valrevexDpMin = 1
        Me.VtWanTestSetupR17.valrevexDpName = "VtWanTestSetupR17"
        Me.VtWanTestSetupR17.valrevexGrpIndex = 2
        ' 
        ' VtWanTestSetupR7
        ' 
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR7.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.Control).Location = New System.Drawing.Point(40, 137)
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.Control).Name = "VtWanTestSetupR7"
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupR7, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupR7.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR7.ValuesToKeep = Nothing
        Me.VtWanTestSetupR7.valrevexDisableText = False
        Me.VtWanTestSetupR7.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR7.valrevexDpMax = 15
        Me.VtWanTestSetupR7.valrevexDpMin = 1
        Me.VtWanTestSetupR7.valrevexDpName = "VtWanTestSetupR7"
        Me.VtWanTestSetupR7.valrevexGrpIndex = 2
        ' 
        ' ValrevexComboBox74
        ' 
        CType(Me.ValrevexComboBox74, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox74, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox74, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox74, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox74.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox74, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox74, System.Windows.Forms.Control).Location = New System.Drawing.Point(80, 57)
        CType(Me.ValrevexComboBox74, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox74, System.Windows.Forms.Control).Name = "ValrevexComboBox74"
        CType(Me.ValrevexComboBox74, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox74, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox74.ValuesToDiscard = Nothing
        Me.ValrevexComboBox74.ValuesToKeep = Nothing
        Me.ValrevexComboBox74.valrevexDisableText = False
        Me.ValrevexComboBox74.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox74.valrevexDpMax = 15
        Me.ValrevexComboBox74.valrevexDpMin = 1
        Me.ValrevexComboBox74.valrevexDpName = "VtCbwTestSetupR3"
        Me.ValrevexComboBox74.valrevexGrpIndex = 2
        ' 
        ' ValrevexComboBox73
        ' 
        CType(Me.ValrevexComboBox73, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox73, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox73, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox73, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox73.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox73, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox73, System.Windows.Forms.Control).Location = New System.Drawing.Point(80, 137)
        CType(Me.ValrevexComboBox73, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox73, System.Windows.Forms.Control).Name = "ValrevexComboBox73"
        CType(Me.ValrevexComboBox73, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox73, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox73.ValuesToDiscard = Nothing
        Me.ValrevexComboBox73.ValuesToKeep = Nothing
        Me.ValrevexComboBox73.valrevexDisableText = False
        Me.ValrevexComboBox73.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox73.valrevexDpMax = 15
        Me.ValrevexComboBox73.valrevexDpMin = 1
        Me.ValrevexComboBox73.valrevexDpName = "VtCbwTestSetupR7"
        Me.ValrevexComboBox73.valrevexGrpIndex = 2
        ' 
        ' VtWanTestSetupR3
        ' 
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR3.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.Control).Location = New System.Drawing.Point(40, 57)
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.Control).Name = "VtWanTestSetupR3"
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupR3, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupR3.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR3.ValuesToKeep = Nothing
        Me.VtWanTestSetupR3.valrevexDisableText = False
        Me.VtWanTestSetupR3.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR3.valrevexDpMax = 15
        Me.VtWanTestSetupR3.valrevexDpMin = 1
        Me.VtWanTestSetupR3.valrevexDpName = "VtWanTestSetupR3"
        Me.VtWanTestSetupR3.valrevexGrpIndex = 2
        ' 
        ' VtWanTestSetupR21
        ' 
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR21.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.Control).Location = New System.Drawing.Point(192, 137)
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.Control).Name = "VtWanTestSetupR21"
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupR21, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupR21.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR21.ValuesToKeep = Nothing
        Me.VtWanTestSetupR21.valrevexDisableText = False
        Me.VtWanTestSetupR21.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR21.valrevexDpMax = 15
        Me.VtWanTestSetupR21.valrevexDpMin = 1
        Me.VtWanTestSetupR21.valrevexDpName = "VtWanTestSetupR21"
        Me.VtWanTestSetupR21.valrevexGrpIndex = 2
        ' 
        ' ValrevexComboBox101
        ' 
        CType(Me.ValrevexComboBox101, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox101, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox101, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox101, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox101.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox101, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox101, System.Windows.Forms.Control).Location = New System.Drawing.Point(232, 137)
        CType(Me.ValrevexComboBox101, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox101, System.Windows.Forms.Control).Name = "ValrevexComboBox101"
        CType(Me.ValrevexComboBox101, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox101, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox101.ValuesToDiscard = Nothing
        Me.ValrevexComboBox101.ValuesToKeep = Nothing
        Me.ValrevexComboBox101.valrevexDisableText = False
        Me.ValrevexComboBox101.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox101.valrevexDpMax = 15
        Me.ValrevexComboBox101.valrevexDpMin = 1
        Me.ValrevexComboBox101.valrevexDpName = "VtCbwTestSetupR21"
        Me.ValrevexComboBox101.valrevexGrpIndex = 2
        ' 
        ' pnlTestLeft
        ' 
        Me.pnlTestLeft.Controls.Add(Me.Label145)
        Me.pnlTestLeft.Controls.Add(Me.Label160)
        Me.pnlTestLeft.Controls.Add(Me.lblVt1)
        Me.pnlTestLeft.Controls.Add(Me.lblVt2)
        Me.pnlTestLeft.Controls.Add(Me.lblVt5)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox56)
        Me.pnlTestLeft.Controls.Add(Me.lblVt11)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL28)
        Me.pnlTestLeft.Controls.Add(Me.lblVt3)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox28)
        Me.pnlTestLeft.Controls.Add(Me.lblVt9)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL14)
        Me.pnlTestLeft.Controls.Add(Me.lblVt6)
        Me.pnlTestLeft.Controls.Add(Me.lblVt12)
        Me.pnlTestLeft.Controls.Add(Me.lblVt7)
        Me.pnlTestLeft.Controls.Add(Me.lblVt13)
        Me.pnlTestLeft.Controls.Add(Me.lblVt4)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox55)
        Me.pnlTestLeft.Controls.Add(Me.lblVt10)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL26)
        Me.pnlTestLeft.Controls.Add(Me.lblVt8)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox27)
        Me.pnlTestLeft.Controls.Add(Me.lblVt14)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL12)
        Me.pnlTestLeft.Controls.Add(Me.Label142)
        Me.pnlTestLeft.Controls.Add(Me.Label137)
        Me.pnlTestLeft.Controls.Add(Me.lblVt15)
        Me.pnlTestLeft.Controls.Add(Me.lblVt16)
        Me.pnlTestLeft.Controls.Add(Me.lblVt19)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox54)
        Me.pnlTestLeft.Controls.Add(Me.lblVt25)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL20)
        Me.pnlTestLeft.Controls.Add(Me.lblVt17)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox26)
        Me.pnlTestLeft.Controls.Add(Me.lblVt23)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL6)
        Me.pnlTestLeft.Controls.Add(Me.lblVt20)
        Me.pnlTestLeft.Controls.Add(Me.lblVt26)
        Me.pnlTestLeft.Controls.Add(Me.lblVt21)
        Me.pnlTestLeft.Controls.Add(Me.lblVt27)
        Me.pnlTestLeft.Controls.Add(Me.lblVt18)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox53)
        Me.pnlTestLeft.Controls.Add(Me.lblVt24)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL27)
        Me.pnlTestLeft.Controls.Add(Me.lblVt22)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox25)
        Me.pnlTestLeft.Controls.Add(Me.lblVt28)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL13)
        Me.pnlTestLeft.Controls.Add(Me.Label122)
        Me.pnlTestLeft.Controls.Add(Me.Label121)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL1)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL2)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox15)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox52)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL15)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL25)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox43)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox24)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL7)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL11)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox16)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL16)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox44)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox17)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL21)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox51)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox45)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL19)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL3)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox23)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox18)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL5)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL17)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox46)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL8)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox19)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL22)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox50)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox47)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL24)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL4)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox22)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox20)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL10)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL18)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox48)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL9)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox21)
        Me.pnlTestLeft.Controls.Add(Me.VtWanTestSetupL23)
        Me.pnlTestLeft.Controls.Add(Me.ValrevexComboBox49)
        CType(Me.pnlTestLeft, System.Windows.Forms.Control).Location = New System.Drawing.Point(18, 7)
        Me.pnlTestLeft.Name = "pnlTestLeft"
        CType(Me.pnlTestLeft, System.Windows.Forms.Control).Size = New System.Drawing.Size(284, 308)
        CType(Me.pnlTestLeft, System.Windows.Forms.Control).TabIndex = 741
        Me.pnlTestLeft.Visible = False
        ' 
        ' Label145
        ' 
        CType(Me.Label145, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Label145, System.Windows.Forms.Control).Location = New System.Drawing.Point(40, 1)
        Me.Label145.Name = "Label145"
        CType(Me.Label145, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 14)
        CType(Me.Label145, System.Windows.Forms.Control).TabIndex = 551
        Me.Label145.Text = "WAN"
        CType(Me.Label145, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Label160
        ' 
        CType(Me.Label160, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Label160, System.Windows.Forms.Control).Location = New System.Drawing.Point(80, 1)
        Me.Label160.Name = "Label160"
        CType(Me.Label160, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 14)
        CType(Me.Label160, System.Windows.Forms.Control).TabIndex = 552
        Me.Label160.Text = "CBW"
        CType(Me.Label160, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' lblVt1
        ' 
        CType(Me.lblVt1, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt1, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 17)
        Me.lblVt1.Name = "lblVt1"
        CType(Me.lblVt1, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt1, System.Windows.Forms.Control).TabIndex = 553
        CType(Me.lblVt1, System.Windows.Forms.Control).Tag = "1"
        Me.lblVt1.Text = "#1"
        CType(Me.lblVt1, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt2
        ' 
        CType(Me.lblVt2, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt2, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 37)
        Me.lblVt2.Name = "lblVt2"
        CType(Me.lblVt2, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt2, System.Windows.Forms.Control).TabIndex = 567
        CType(Me.lblVt2, System.Windows.Forms.Control).Tag = "2"
        Me.lblVt2.Text = "#2"
        CType(Me.lblVt2, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt5
        ' 
        CType(Me.lblVt5, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt5, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 97)
        Me.lblVt5.Name = "lblVt5"
        CType(Me.lblVt5, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt5, System.Windows.Forms.Control).TabIndex = 554
        CType(Me.lblVt5, System.Windows.Forms.Control).Tag = "5"
        Me.lblVt5.Text = "#5"
        CType(Me.lblVt5, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' ValrevexComboBox56
        ' 
        CType(Me.ValrevexComboBox56, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox56, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox56, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox56, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox56.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox56, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox56, System.Windows.Forms.Control).Location = New System.Drawing.Point(233, 277)
        CType(Me.ValrevexComboBox56, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox56, System.Windows.Forms.Control).Name = "ValrevexComboBox56"
        CType(Me.ValrevexComboBox56, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox56, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox56.ValuesToDiscard = Nothing
        Me.ValrevexComboBox56.ValuesToKeep = Nothing
        Me.ValrevexComboBox56.valrevexDisableText = False
        Me.ValrevexComboBox56.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox56.valrevexDpMax = 15
        Me.ValrevexComboBox56.valrevexDpMin = 1
        Me.ValrevexComboBox56.valrevexDpName = "VtCbwTestSetupL28"
        Me.ValrevexComboBox56.valrevexGrpIndex = 2
        ' 
        ' lblVt11
        ' 
        CType(Me.lblVt11, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt11, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 217)
        Me.lblVt11.Name = "lblVt11"
        CType(Me.lblVt11, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt11, System.Windows.Forms.Control).TabIndex = 555
        CType(Me.lblVt11, System.Windows.Forms.Control).Tag = "11"
        Me.lblVt11.Text = "#11"
        CType(Me.lblVt11, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' VtWanTestSetupL28
        ' 
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL28.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.Control).Location = New System.Drawing.Point(193, 277)
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.Control).Name = "VtWanTestSetupL28"
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupL28, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupL28.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL28.ValuesToKeep = Nothing
        Me.VtWanTestSetupL28.valrevexDisableText = False
        Me.VtWanTestSetupL28.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL28.valrevexDpMax = 15
        Me.VtWanTestSetupL28.valrevexDpMin = 1
        Me.VtWanTestSetupL28.valrevexDpName = "VtWanTestSetupL28"
        Me.VtWanTestSetupL28.valrevexGrpIndex = 2
        ' 
        ' lblVt3
        ' 
        CType(Me.lblVt3, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt3, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 57)
        Me.lblVt3.Name = "lblVt3"
        CType(Me.lblVt3, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt3, System.Windows.Forms.Control).TabIndex = 556
        CType(Me.lblVt3, System.Windows.Forms.Control).Tag = "3"
        Me.lblVt3.Text = "#3"
        CType(Me.lblVt3, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' ValrevexComboBox28
        ' 
        CType(Me.ValrevexComboBox28, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox28, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox28, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox28, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox28.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox28, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox28, System.Windows.Forms.Control).Location = New System.Drawing.Point(80, 277)
        CType(Me.ValrevexComboBox28, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox28, System.Windows.Forms.Control).Name = "ValrevexComboBox28"
        CType(Me.ValrevexComboBox28, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox28, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox28.ValuesToDiscard = Nothing
        Me.ValrevexComboBox28.ValuesToKeep = Nothing
        Me.ValrevexComboBox28.valrevexDisableText = False
        Me.ValrevexComboBox28.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox28.valrevexDpMax = 15
        Me.ValrevexComboBox28.valrevexDpMin = 1
        Me.ValrevexComboBox28.valrevexDpName = "VtCbwTestSetupL14"
        Me.ValrevexComboBox28.valrevexGrpIndex = 2
        ' 
        ' lblVt9
        ' 
        CType(Me.lblVt9, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt9, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 177)
        Me.lblVt9.Name = "lblVt9"
        CType(Me.lblVt9, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt9, System.Windows.Forms.Control).TabIndex = 557
        CType(Me.lblVt9, System.Windows.Forms.Control).Tag = "9"
        Me.lblVt9.Text = "#9"
        CType(Me.lblVt9, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' VtWanTestSetupL14
        ' 
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL14.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.Control).Location = New System.Drawing.Point(40, 277)
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.Control).Name = "VtWanTestSetupL14"
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupL14, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupL14.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL14.ValuesToKeep = Nothing
        Me.VtWanTestSetupL14.valrevexDisableText = False
        Me.VtWanTestSetupL14.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL14.valrevexDpMax = 15
        Me.VtWanTestSetupL14.valrevexDpMin = 1
        Me.VtWanTestSetupL14.valrevexDpName = "VtWanTestSetupL14"
        Me.VtWanTestSetupL14.valrevexGrpIndex = 2
        ' 
        ' lblVt6
        ' 
        CType(Me.lblVt6, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt6, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 117)
        Me.lblVt6.Name = "lblVt6"
        CType(Me.lblVt6, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt6, System.Windows.Forms.Control).TabIndex = 566
        CType(Me.lblVt6, System.Windows.Forms.Control).Tag = "6"
        Me.lblVt6.Text = "#6"
        CType(Me.lblVt6, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt12
        ' 
        CType(Me.lblVt12, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt12, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 236)
        Me.lblVt12.Name = "lblVt12"
        CType(Me.lblVt12, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt12, System.Windows.Forms.Control).TabIndex = 565
        CType(Me.lblVt12, System.Windows.Forms.Control).Tag = "12"
        Me.lblVt12.Text = "#12"
        CType(Me.lblVt12, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt7
        ' 
        CType(Me.lblVt7, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt7, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 137)
        Me.lblVt7.Name = "lblVt7"
        CType(Me.lblVt7, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt7, System.Windows.Forms.Control).TabIndex = 558
        CType(Me.lblVt7, System.Windows.Forms.Control).Tag = "7"
        Me.lblVt7.Text = "#7"
        CType(Me.lblVt7, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt13
        ' 
        CType(Me.lblVt13, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt13, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 257)
        Me.lblVt13.Name = "lblVt13"
        CType(Me.lblVt13, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt13, System.Windows.Forms.Control).TabIndex = 559
        CType(Me.lblVt13, System.Windows.Forms.Control).Tag = "13"
        Me.lblVt13.Text = "#13"
        CType(Me.lblVt13, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt4
        ' 
        CType(Me.lblVt4, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt4, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 77)
        Me.lblVt4.Name = "lblVt4"
        CType(Me.lblVt4, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt4, System.Windows.Forms.Control).TabIndex = 564
        CType(Me.lblVt4, System.Windows.Forms.Control).Tag = "4"
        Me.lblVt4.Text = "#4"
        CType(Me.lblVt4, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' ValrevexComboBox55
        ' 
        CType(Me.ValrevexComboBox55, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox55, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox55, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox55, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox55.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox55, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox55, System.Windows.Forms.Control).Location = New System.Drawing.Point(233, 237)
        CType(Me.ValrevexComboBox55, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox55, System.Windows.Forms.Control).Name = "ValrevexComboBox55"
        CType(Me.ValrevexComboBox55, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox55, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox55.ValuesToDiscard = Nothing
        Me.ValrevexComboBox55.ValuesToKeep = Nothing
        Me.ValrevexComboBox55.valrevexDisableText = False
        Me.ValrevexComboBox55.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox55.valrevexDpMax = 15
        Me.ValrevexComboBox55.valrevexDpMin = 1
        Me.ValrevexComboBox55.valrevexDpName = "VtCbwTestSetupL26"
        Me.ValrevexComboBox55.valrevexGrpIndex = 2
        ' 
        ' lblVt10
        ' 
        CType(Me.lblVt10, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt10, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 197)
        Me.lblVt10.Name = "lblVt10"
        CType(Me.lblVt10, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt10, System.Windows.Forms.Control).TabIndex = 568
        CType(Me.lblVt10, System.Windows.Forms.Control).Tag = "10"
        Me.lblVt10.Text = "#10"
        CType(Me.lblVt10, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' VtWanTestSetupL26
        ' 
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL26.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.Control).Location = New System.Drawing.Point(193, 237)
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.Control).Name = "VtWanTestSetupL26"
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupL26, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupL26.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL26.ValuesToKeep = Nothing
        Me.VtWanTestSetupL26.valrevexDisableText = False
        Me.VtWanTestSetupL26.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL26.valrevexDpMax = 15
        Me.VtWanTestSetupL26.valrevexDpMin = 1
        Me.VtWanTestSetupL26.valrevexDpName = "VtWanTestSetupL26"
        Me.VtWanTestSetupL26.valrevexGrpIndex = 2
        ' 
        ' lblVt8
        ' 
        CType(Me.lblVt8, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt8, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 157)
        Me.lblVt8.Name = "lblVt8"
        CType(Me.lblVt8, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt8, System.Windows.Forms.Control).TabIndex = 562
        CType(Me.lblVt8, System.Windows.Forms.Control).Tag = "8"
        Me.lblVt8.Text = "#8"
        CType(Me.lblVt8, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' ValrevexComboBox27
        ' 
        CType(Me.ValrevexComboBox27, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox27, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox27, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox27, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox27.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox27, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox27, System.Windows.Forms.Control).Location = New System.Drawing.Point(80, 237)
        CType(Me.ValrevexComboBox27, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox27, System.Windows.Forms.Control).Name = "ValrevexComboBox27"
        CType(Me.ValrevexComboBox27, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox27, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox27.ValuesToDiscard = Nothing
        Me.ValrevexComboBox27.ValuesToKeep = Nothing
        Me.ValrevexComboBox27.valrevexDisableText = False
        Me.ValrevexComboBox27.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox27.valrevexDpMax = 15
        Me.ValrevexComboBox27.valrevexDpMin = 1
        Me.ValrevexComboBox27.valrevexDpName = "VtCbwTestSetupL12"
        Me.ValrevexComboBox27.valrevexGrpIndex = 2
        ' 
        ' lblVt14
        ' 
        CType(Me.lblVt14, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt14, System.Windows.Forms.Control).Location = New System.Drawing.Point(1, 277)
        Me.lblVt14.Name = "lblVt14"
        CType(Me.lblVt14, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt14, System.Windows.Forms.Control).TabIndex = 563
        CType(Me.lblVt14, System.Windows.Forms.Control).Tag = "14"
        Me.lblVt14.Text = "#14"
        CType(Me.lblVt14, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' VtWanTestSetupL12
        ' 
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL12.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.Control).Location = New System.Drawing.Point(40, 237)
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.Control).Name = "VtWanTestSetupL12"
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupL12, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupL12.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL12.ValuesToKeep = Nothing
        Me.VtWanTestSetupL12.valrevexDisableText = False
        Me.VtWanTestSetupL12.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL12.valrevexDpMax = 15
        Me.VtWanTestSetupL12.valrevexDpMin = 1
        Me.VtWanTestSetupL12.valrevexDpName = "VtWanTestSetupL12"
        Me.VtWanTestSetupL12.valrevexGrpIndex = 2
        ' 
        ' Label142
        ' 
        CType(Me.Label142, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Label142, System.Windows.Forms.Control).Location = New System.Drawing.Point(11, 1)
        Me.Label142.Name = "Label142"
        CType(Me.Label142, System.Windows.Forms.Control).Size = New System.Drawing.Size(27, 14)
        CType(Me.Label142, System.Windows.Forms.Control).TabIndex = 574
        Me.Label142.Text = "VT"
        CType(Me.Label142, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Label137
        ' 
        CType(Me.Label137, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Label137, System.Windows.Forms.Control).Location = New System.Drawing.Point(233, 1)
        Me.Label137.Name = "Label137"
        CType(Me.Label137, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 14)
        CType(Me.Label137, System.Windows.Forms.Control).TabIndex = 601
        Me.Label137.Text = "CBW"
        CType(Me.Label137, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' lblVt15
        ' 
        CType(Me.lblVt15, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt15, System.Windows.Forms.Control).Location = New System.Drawing.Point(154, 17)
        Me.lblVt15.Name = "lblVt15"
        CType(Me.lblVt15, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt15, System.Windows.Forms.Control).TabIndex = 602
        CType(Me.lblVt15, System.Windows.Forms.Control).Tag = "15"
        Me.lblVt15.Text = "#15"
        CType(Me.lblVt15, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt16
        ' 
        CType(Me.lblVt16, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt16, System.Windows.Forms.Control).Location = New System.Drawing.Point(154, 37)
        Me.lblVt16.Name = "lblVt16"
        CType(Me.lblVt16, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt16, System.Windows.Forms.Control).TabIndex = 616
        CType(Me.lblVt16, System.Windows.Forms.Control).Tag = "16"
        Me.lblVt16.Text = "#16"
        CType(Me.lblVt16, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' lblVt19
        ' 
        CType(Me.lblVt19, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt19, System.Windows.Forms.Control).Location = New System.Drawing.Point(154, 97)
        Me.lblVt19.Name = "lblVt19"
        CType(Me.lblVt19, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt19, System.Windows.Forms.Control).TabIndex = 603
        CType(Me.lblVt19, System.Windows.Forms.Control).Tag = "19"
        Me.lblVt19.Text = "#19"
        CType(Me.lblVt19, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' ValrevexComboBox54
        ' 
        CType(Me.ValrevexComboBox54, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox54, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox54, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox54, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox54.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox54, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox54, System.Windows.Forms.Control).Location = New System.Drawing.Point(233, 117)
        CType(Me.ValrevexComboBox54, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox54, System.Windows.Forms.Control).Name = "ValrevexComboBox54"
        CType(Me.ValrevexComboBox54, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox54, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox54.ValuesToDiscard = Nothing
        Me.ValrevexComboBox54.ValuesToKeep = Nothing
        Me.ValrevexComboBox54.valrevexDisableText = False
        Me.ValrevexComboBox54.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox54.valrevexDpMax = 15
        Me.ValrevexComboBox54.valrevexDpMin = 1
        Me.ValrevexComboBox54.valrevexDpName = "VtCbwTestSetupL20"
        Me.ValrevexComboBox54.valrevexGrpIndex = 2
        ' 
        ' lblVt25
        ' 
        CType(Me.lblVt25, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt25, System.Windows.Forms.Control).Location = New System.Drawing.Point(154, 217)
        Me.lblVt25.Name = "lblVt25"
        CType(Me.lblVt25, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt25, System.Windows.Forms.Control).TabIndex = 604
        CType(Me.lblVt25, System.Windows.Forms.Control).Tag = "25"
        Me.lblVt25.Text = "#25"
        CType(Me.lblVt25, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' VtWanTestSetupL20
        ' 
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL20.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.Control).Location = New System.Drawing.Point(193, 117)
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.Control).Name = "VtWanTestSetupL20"
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.VtWanTestSetupL20, System.Windows.Forms.Control).TabIndex = 740
        Me.VtWanTestSetupL20.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL20.ValuesToKeep = Nothing
        Me.VtWanTestSetupL20.valrevexDisableText = False
        Me.VtWanTestSetupL20.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL20.valrevexDpMax = 15
        Me.VtWanTestSetupL20.valrevexDpMin = 1
        Me.VtWanTestSetupL20.valrevexDpName = "VtWanTestSetupL20"
        Me.VtWanTestSetupL20.valrevexGrpIndex = 2
        ' 
        ' lblVt17
        ' 
        CType(Me.lblVt17, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt17, System.Windows.Forms.Control).Location = New System.Drawing.Point(154, 57)
        Me.lblVt17.Name = "lblVt17"
        CType(Me.lblVt17, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt17, System.Windows.Forms.Control).TabIndex = 605
        CType(Me.lblVt17, System.Windows.Forms.Control).Tag = "17"
        Me.lblVt17.Text = "#17"
        CType(Me.lblVt17, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' ValrevexComboBox26
        ' 
        CType(Me.ValrevexComboBox26, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.ValrevexComboBox26, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        CType(Me.ValrevexComboBox26, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.ValrevexComboBox26, System.Windows.Forms.ComboBox).ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox26.FormatToType = valrevexComboBox.FormatType.None
        CType(Me.ValrevexComboBox26, System.Windows.Forms.ComboBox).ItemHeight = 13
        CType(Me.ValrevexComboBox26, System.Windows.Forms.Control).Location = New System.Drawing.Point(80, 117)
        CType(Me.ValrevexComboBox26, System.Windows.Forms.ComboBox).MaxDropDownItems = 15
        CType(Me.ValrevexComboBox26, System.Windows.Forms.Control).Name = "ValrevexComboBox26"
        CType(Me.ValrevexComboBox26, System.Windows.Forms.Control).Size = New System.Drawing.Size(41, 20)
        CType(Me.ValrevexComboBox26, System.Windows.Forms.Control).TabIndex = 740
        Me.ValrevexComboBox26.ValuesToDiscard = Nothing
        Me.ValrevexComboBox26.ValuesToKeep = Nothing
        Me.ValrevexComboBox26.valrevexDisableText = False
        Me.ValrevexComboBox26.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox26.valrevexDpMax = 15
        Me.ValrevexComboBox26.valrevexDpMin = 1
        Me.ValrevexComboBox26.valrevexDpName = "VtCbwTestSetupL6"
        Me.ValrevexComboBox26.valrevexGrpIndex = 2
        ' 
        ' lblVt23
        ' 
        CType(Me.lblVt23, System.Windows.Forms.Control).Font = New System.Drawing.Font("Tahoma", 8.25!)
        CType(Me.lblVt23, System.Windows.Forms.Control).Location = New System.Drawing.Point(154, 177)
        Me.lblVt23.Name = "lblVt23"
        CType(Me.lblVt23, System.Windows.Forms.Control).Size = New System.Drawing.Size(32, 20)
        CType(Me.lblVt23, System.Windows.Forms.Control).TabIndex = 606
        CType(Me.lblVt23, System.Windows.Forms.Control).Tag = "23"
        Me.lblVt23.Text = "#23"
        CType(Me.lblVt23, System.Windows.Forms.Label).TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' VtWanTestSetupL6
        ' 
        CType(Me.VtWanTestSetupL6, System.Windows.Forms.ComboBox).BackColor = System.Drawing.SystemColors.Window
        CType(Me.VtWanTestSetupL6, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    End Sub

End Class
