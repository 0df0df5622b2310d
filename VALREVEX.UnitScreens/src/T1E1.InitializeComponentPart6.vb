Partial Class T1E1
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()


        '
        'Loopback7
        '
        Me.Loopback7.MaxDropDownItems = 15
        Me.Loopback7.Name = "Loopback7"
        Me.Loopback7.Size = New System.Drawing.Size(80, 21)
        Me.Loopback7.TabIndex = 192
        Me.Loopback7.ValuesToDiscard = Nothing
        Me.Loopback7.ValuesToKeep = Nothing
        Me.Loopback7.valrevexDisableText = False
        Me.Loopback7.valrevexDpAdditionalValue = ""
        Me.Loopback7.valrevexDpArrayIndex = 6
        Me.Loopback7.valrevexDpMax = 0
        Me.Loopback7.valrevexDpMin = 0
        Me.Loopback7.valrevexDpName = "Loopback"
        Me.Loopback7.valrevexGrpIndex = 2
        '
        'Loopback6
        '
        Me.Loopback6.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback6.ForeColor = System.Drawing.Color.Black
        Me.Loopback6.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback6.ItemHeight = 13
        Me.Loopback6.Location = New System.Drawing.Point(506, 28)
        Me.Loopback6.MaxDropDownItems = 15
        Me.Loopback6.Name = "Loopback6"
        Me.Loopback6.Size = New System.Drawing.Size(80, 21)
        Me.Loopback6.TabIndex = 191
        Me.Loopback6.ValuesToDiscard = Nothing
        Me.Loopback6.ValuesToKeep = Nothing
        Me.Loopback6.valrevexDisableText = False
        Me.Loopback6.valrevexDpAdditionalValue = ""
        Me.Loopback6.valrevexDpArrayIndex = 5
        Me.Loopback6.valrevexDpMax = 0
        Me.Loopback6.valrevexDpMin = 0
        Me.Loopback6.valrevexDpName = "Loopback"
        Me.Loopback6.valrevexGrpIndex = 2
        '
        'Loopback5
        '
        Me.Loopback5.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback5.ForeColor = System.Drawing.Color.Black
        Me.Loopback5.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback5.ItemHeight = 13
        Me.Loopback5.Location = New System.Drawing.Point(425, 28)
        Me.Loopback5.MaxDropDownItems = 15
        Me.Loopback5.Name = "Loopback5"
        Me.Loopback5.Size = New System.Drawing.Size(80, 21)
        Me.Loopback5.TabIndex = 190
        Me.Loopback5.ValuesToDiscard = Nothing
        Me.Loopback5.ValuesToKeep = Nothing
        Me.Loopback5.valrevexDisableText = False
        Me.Loopback5.valrevexDpAdditionalValue = ""
        Me.Loopback5.valrevexDpArrayIndex = 4
        Me.Loopback5.valrevexDpMax = 0
        Me.Loopback5.valrevexDpMin = 0
        Me.Loopback5.valrevexDpName = "Loopback"
        Me.Loopback5.valrevexGrpIndex = 2
        '
        'lblT1E1Test_7
        '
        Me.lblT1E1Test_7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Test_7.Location = New System.Drawing.Point(587, 12)
        Me.lblT1E1Test_7.Name = "lblT1E1Test_7"
        Me.lblT1E1Test_7.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Test_7.TabIndex = 184
        Me.lblT1E1Test_7.Text = "T1/E1 #7"
        Me.lblT1E1Test_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Test_6
        '
        Me.lblT1E1Test_6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Test_6.Location = New System.Drawing.Point(506, 12)
        Me.lblT1E1Test_6.Name = "lblT1E1Test_6"
        Me.lblT1E1Test_6.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Test_6.TabIndex = 183
        Me.lblT1E1Test_6.Text = "T1/E1 #6"
        Me.lblT1E1Test_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Test_5
        '
        Me.lblT1E1Test_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Test_5.Location = New System.Drawing.Point(425, 12)
        Me.lblT1E1Test_5.Name = "lblT1E1Test_5"
        Me.lblT1E1Test_5.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Test_5.TabIndex = 182
        Me.lblT1E1Test_5.Text = "T1/E1 #5"
        Me.lblT1E1Test_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InsertError4
        '
        Me.InsertError4.Appearance = System.Windows.Forms.Appearance.Button
        Me.InsertError4.BackColor = System.Drawing.SystemColors.Control
        Me.InsertError4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InsertError4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InsertError4.ForeColor = System.Drawing.Color.Black
        Me.InsertError4.Location = New System.Drawing.Point(344, 140)
        Me.InsertError4.Name = "InsertError4"
        Me.InsertError4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsertError4.Size = New System.Drawing.Size(80, 21)
        Me.InsertError4.TabIndex = 235
        Me.InsertError4.Text = "Insert Error"
        Me.InsertError4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertError4.UseVisualStyleBackColor = False
        Me.InsertError4.valrevexAllowCheckedWhenDisabled = False
        Me.InsertError4.valrevexDisableBackColor = False
        Me.InsertError4.valrevexDisableText = False
        Me.InsertError4.valrevexDpArrayIndex = 3
        Me.InsertError4.valrevexDpName = "InsertError"
        Me.InsertError4.valrevexGrpIndex = 2
        '
        'InsertError3
        '
        Me.InsertError3.Appearance = System.Windows.Forms.Appearance.Button
        Me.InsertError3.BackColor = System.Drawing.SystemColors.Control
        Me.InsertError3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InsertError3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InsertError3.ForeColor = System.Drawing.Color.Black
        Me.InsertError3.Location = New System.Drawing.Point(263, 140)
        Me.InsertError3.Name = "InsertError3"
        Me.InsertError3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsertError3.Size = New System.Drawing.Size(80, 21)
        Me.InsertError3.TabIndex = 234
        Me.InsertError3.Text = "Insert Error"
        Me.InsertError3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertError3.UseVisualStyleBackColor = False
        Me.InsertError3.valrevexAllowCheckedWhenDisabled = False
        Me.InsertError3.valrevexDisableBackColor = False
        Me.InsertError3.valrevexDisableText = False
        Me.InsertError3.valrevexDpArrayIndex = 2
        Me.InsertError3.valrevexDpName = "InsertError"
        Me.InsertError3.valrevexGrpIndex = 2
        '
        'InsertError2
        '
        Me.InsertError2.Appearance = System.Windows.Forms.Appearance.Button
        Me.InsertError2.BackColor = System.Drawing.SystemColors.Control
        Me.InsertError2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InsertError2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InsertError2.ForeColor = System.Drawing.Color.Black
        Me.InsertError2.Location = New System.Drawing.Point(182, 140)
        Me.InsertError2.Name = "InsertError2"
        Me.InsertError2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsertError2.Size = New System.Drawing.Size(80, 21)
        Me.InsertError2.TabIndex = 233
        Me.InsertError2.Text = "Insert Error"
        Me.InsertError2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertError2.UseVisualStyleBackColor = False
        Me.InsertError2.valrevexAllowCheckedWhenDisabled = False
        Me.InsertError2.valrevexDisableBackColor = False
        Me.InsertError2.valrevexDisableText = False
        Me.InsertError2.valrevexDpArrayIndex = 1
        Me.InsertError2.valrevexDpName = "InsertError"
        Me.InsertError2.valrevexGrpIndex = 2
        '
        'InsertError1
        '
        Me.InsertError1.Appearance = System.Windows.Forms.Appearance.Button
        Me.InsertError1.BackColor = System.Drawing.SystemColors.Control
        Me.InsertError1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InsertError1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InsertError1.ForeColor = System.Drawing.Color.Black
        Me.InsertError1.Location = New System.Drawing.Point(101, 140)
        Me.InsertError1.Name = "InsertError1"
        Me.InsertError1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsertError1.Size = New System.Drawing.Size(80, 21)
        Me.InsertError1.TabIndex = 232
        Me.InsertError1.Text = "Insert Error"
        Me.InsertError1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertError1.UseVisualStyleBackColor = False
        Me.InsertError1.valrevexAllowCheckedWhenDisabled = False
        Me.InsertError1.valrevexDisableBackColor = False
        Me.InsertError1.valrevexDisableText = False
        Me.InsertError1.valrevexDpName = "InsertError"
        Me.InsertError1.valrevexGrpIndex = 2
        '
        'PrbsAnalyzer4
        '
        Me.PrbsAnalyzer4.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalyzer4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalyzer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalyzer4.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalyzer4.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsAnalyzer4.ItemHeight = 13
        Me.PrbsAnalyzer4.Location = New System.Drawing.Point(344, 94)
        Me.PrbsAnalyzer4.MaxDropDownItems = 15
        Me.PrbsAnalyzer4.Name = "PrbsAnalyzer4"
        Me.PrbsAnalyzer4.Size = New System.Drawing.Size(80, 21)
        Me.PrbsAnalyzer4.TabIndex = 213
        Me.PrbsAnalyzer4.ValuesToDiscard = Nothing
        Me.PrbsAnalyzer4.ValuesToKeep = Nothing
        Me.PrbsAnalyzer4.valrevexDisableText = False
        Me.PrbsAnalyzer4.valrevexDpAdditionalValue = ""
        Me.PrbsAnalyzer4.valrevexDpArrayIndex = 3
        Me.PrbsAnalyzer4.valrevexDpMax = 0
        Me.PrbsAnalyzer4.valrevexDpMin = 0
        Me.PrbsAnalyzer4.valrevexDpName = "PrbsAnalyzer"
        Me.PrbsAnalyzer4.valrevexGrpIndex = 2
        '
        'PrbsAnalyzer3
        '
        Me.PrbsAnalyzer3.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalyzer3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalyzer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalyzer3.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalyzer3.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsAnalyzer3.ItemHeight = 13
        Me.PrbsAnalyzer3.Location = New System.Drawing.Point(263, 94)
        Me.PrbsAnalyzer3.MaxDropDownItems = 15
        Me.PrbsAnalyzer3.Name = "PrbsAnalyzer3"
        Me.PrbsAnalyzer3.Size = New System.Drawing.Size(80, 21)
        Me.PrbsAnalyzer3.TabIndex = 212
        Me.PrbsAnalyzer3.ValuesToDiscard = Nothing
        Me.PrbsAnalyzer3.ValuesToKeep = Nothing
        Me.PrbsAnalyzer3.valrevexDisableText = False
        Me.PrbsAnalyzer3.valrevexDpAdditionalValue = ""
        Me.PrbsAnalyzer3.valrevexDpArrayIndex = 2
        Me.PrbsAnalyzer3.valrevexDpMax = 0
        Me.PrbsAnalyzer3.valrevexDpMin = 0
        Me.PrbsAnalyzer3.valrevexDpName = "PrbsAnalyzer"
        Me.PrbsAnalyzer3.valrevexGrpIndex = 2
        '
        'PrbsAnalyzer2
        '
        Me.PrbsAnalyzer2.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalyzer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalyzer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalyzer2.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalyzer2.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsAnalyzer2.ItemHeight = 13
        Me.PrbsAnalyzer2.Location = New System.Drawing.Point(182, 94)
        Me.PrbsAnalyzer2.MaxDropDownItems = 15
        Me.PrbsAnalyzer2.Name = "PrbsAnalyzer2"
        Me.PrbsAnalyzer2.Size = New System.Drawing.Size(80, 21)
        Me.PrbsAnalyzer2.TabIndex = 211
        Me.PrbsAnalyzer2.ValuesToDiscard = Nothing
        Me.PrbsAnalyzer2.ValuesToKeep = Nothing
        Me.PrbsAnalyzer2.valrevexDisableText = False
        Me.PrbsAnalyzer2.valrevexDpAdditionalValue = ""
        Me.PrbsAnalyzer2.valrevexDpArrayIndex = 1
        Me.PrbsAnalyzer2.valrevexDpMax = 0
        Me.PrbsAnalyzer2.valrevexDpMin = 0
        Me.PrbsAnalyzer2.valrevexDpName = "PrbsAnalyzer"
        Me.PrbsAnalyzer2.valrevexGrpIndex = 2
        '
        'PrbsAnalyzer1
        '
        Me.PrbsAnalyzer1.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalyzer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalyzer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalyzer1.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalyzer1.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsAnalyzer1.ItemHeight = 13
        Me.PrbsAnalyzer1.Location = New System.Drawing.Point(101, 94)
        Me.PrbsAnalyzer1.MaxDropDownItems = 15
        Me.PrbsAnalyzer1.Name = "PrbsAnalyzer1"
        Me.PrbsAnalyzer1.Size = New System.Drawing.Size(80, 21)
        Me.PrbsAnalyzer1.TabIndex = 210
        Me.PrbsAnalyzer1.ValuesToDiscard = Nothing
        Me.PrbsAnalyzer1.ValuesToKeep = Nothing
        Me.PrbsAnalyzer1.valrevexDisableText = False
        Me.PrbsAnalyzer1.valrevexDpAdditionalValue = ""
        Me.PrbsAnalyzer1.valrevexDpMax = 0
        Me.PrbsAnalyzer1.valrevexDpMin = 0
        Me.PrbsAnalyzer1.valrevexDpName = "PrbsAnalyzer"
        Me.PrbsAnalyzer1.valrevexGrpIndex = 2
        '
        'lblPrbsAnalyzer
        '
        Me.lblPrbsAnalyzer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsAnalyzer.Location = New System.Drawing.Point(5, 94)
        Me.lblPrbsAnalyzer.Name = "lblPrbsAnalyzer"
        Me.lblPrbsAnalyzer.Size = New System.Drawing.Size(94, 21)
        Me.lblPrbsAnalyzer.TabIndex = 209
        Me.lblPrbsAnalyzer.Text = "PRBS Analyzer"
        Me.lblPrbsAnalyzer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsAnalyzer.valrevexDpName = "PrbsAnalyzer"
        Me.lblPrbsAnalyzer.valrevexGrpIndex = 2
        '
        'PrbsStatus4
        '
        Me.PrbsStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatus4.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsStatus4.Location = New System.Drawing.Point(344, 116)
        Me.PrbsStatus4.Name = "PrbsStatus4"
        Me.PrbsStatus4.Size = New System.Drawing.Size(32, 21)
        Me.PrbsStatus4.TabIndex = 225
        Me.PrbsStatus4.Text = "-"
        Me.PrbsStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatus4.valrevexDisableBackColor = False
        Me.PrbsStatus4.valrevexDisableText = False
        Me.PrbsStatus4.valrevexDpArrayIndex = 3
        Me.PrbsStatus4.valrevexDpName = "PrbsStatus"
        Me.PrbsStatus4.valrevexGrpIndex = 2
        '
        'PrbsStatus3
        '
        Me.PrbsStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatus3.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsStatus3.Location = New System.Drawing.Point(263, 116)
        Me.PrbsStatus3.Name = "PrbsStatus3"
        Me.PrbsStatus3.Size = New System.Drawing.Size(32, 21)
        Me.PrbsStatus3.TabIndex = 223
        Me.PrbsStatus3.Text = "-"
        Me.PrbsStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatus3.valrevexDisableBackColor = False
        Me.PrbsStatus3.valrevexDisableText = False
        Me.PrbsStatus3.valrevexDpArrayIndex = 2
        Me.PrbsStatus3.valrevexDpName = "PrbsStatus"
        Me.PrbsStatus3.valrevexGrpIndex = 2
        '
        'PrbsStatus2
        '
        Me.PrbsStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatus2.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsStatus2.Location = New System.Drawing.Point(182, 116)
        Me.PrbsStatus2.Name = "PrbsStatus2"
        Me.PrbsStatus2.Size = New System.Drawing.Size(32, 21)
        Me.PrbsStatus2.TabIndex = 221
        Me.PrbsStatus2.Text = "-"
        Me.PrbsStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatus2.valrevexDisableBackColor = False
        Me.PrbsStatus2.valrevexDisableText = False
        Me.PrbsStatus2.valrevexDpArrayIndex = 1
        Me.PrbsStatus2.valrevexDpName = "PrbsStatus"
        Me.PrbsStatus2.valrevexGrpIndex = 2
        '
        'PrbsStatus1
        '
        Me.PrbsStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatus1.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsStatus1.Location = New System.Drawing.Point(101, 116)
        Me.PrbsStatus1.Name = "PrbsStatus1"
        Me.PrbsStatus1.Size = New System.Drawing.Size(32, 21)
        Me.PrbsStatus1.TabIndex = 219
        Me.PrbsStatus1.Text = "-"
        Me.PrbsStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatus1.valrevexDisableBackColor = False
        Me.PrbsStatus1.valrevexDisableText = False
        Me.PrbsStatus1.valrevexDpName = "PrbsStatus"
        Me.PrbsStatus1.valrevexGrpIndex = 2
        '
        'lblPrbsStatus
        '
        Me.lblPrbsStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsStatus.Location = New System.Drawing.Point(5, 116)
        Me.lblPrbsStatus.Name = "lblPrbsStatus"
        Me.lblPrbsStatus.Size = New System.Drawing.Size(94, 21)
        Me.lblPrbsStatus.TabIndex = 217
        Me.lblPrbsStatus.Text = "Test Result"
        Me.lblPrbsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsStatus.valrevexDpName = "PrbsStatus"
        Me.lblPrbsStatus.valrevexGrpIndex = 2
        '
        'PrbsGenerator4
        '
        Me.PrbsGenerator4.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenerator4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenerator4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenerator4.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenerator4.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsGenerator4.ItemHeight = 13
        Me.PrbsGenerator4.Location = New System.Drawing.Point(344, 72)
        Me.PrbsGenerator4.MaxDropDownItems = 15
        Me.PrbsGenerator4.Name = "PrbsGenerator4"
        Me.PrbsGenerator4.Size = New System.Drawing.Size(80, 21)
        Me.PrbsGenerator4.TabIndex = 205
        Me.PrbsGenerator4.ValuesToDiscard = Nothing
        Me.PrbsGenerator4.ValuesToKeep = Nothing
        Me.PrbsGenerator4.valrevexDisableText = False
        Me.PrbsGenerator4.valrevexDpAdditionalValue = ""
        Me.PrbsGenerator4.valrevexDpMax = 0
        Me.PrbsGenerator4.valrevexDpMin = 0
        Me.PrbsGenerator4.valrevexDpName = "PrbsGenerator4"
        Me.PrbsGenerator4.valrevexGrpIndex = 2
        '
        'PrbsGenerator3
        '
        Me.PrbsGenerator3.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenerator3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenerator3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenerator3.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenerator3.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsGenerator3.ItemHeight = 13
        Me.PrbsGenerator3.Location = New System.Drawing.Point(263, 72)
        Me.PrbsGenerator3.MaxDropDownItems = 15
        Me.PrbsGenerator3.Name = "PrbsGenerator3"
        Me.PrbsGenerator3.Size = New System.Drawing.Size(80, 21)
        Me.PrbsGenerator3.TabIndex = 204
        Me.PrbsGenerator3.ValuesToDiscard = Nothing
        Me.PrbsGenerator3.ValuesToKeep = Nothing
        Me.PrbsGenerator3.valrevexDisableText = False
        Me.PrbsGenerator3.valrevexDpAdditionalValue = ""
        Me.PrbsGenerator3.valrevexDpMax = 0
        Me.PrbsGenerator3.valrevexDpMin = 0
        Me.PrbsGenerator3.valrevexDpName = "PrbsGenerator3"
        Me.PrbsGenerator3.valrevexGrpIndex = 2
        '
        'PrbsGenerator2
        '
        Me.PrbsGenerator2.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenerator2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenerator2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenerator2.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenerator2.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsGenerator2.ItemHeight = 13
        Me.PrbsGenerator2.Location = New System.Drawing.Point(182, 72)
        Me.PrbsGenerator2.MaxDropDownItems = 15
        Me.PrbsGenerator2.Name = "PrbsGenerator2"
        Me.PrbsGenerator2.Size = New System.Drawing.Size(80, 21)
        Me.PrbsGenerator2.TabIndex = 203
        Me.PrbsGenerator2.ValuesToDiscard = Nothing
        Me.PrbsGenerator2.ValuesToKeep = Nothing
        Me.PrbsGenerator2.valrevexDisableText = False
        Me.PrbsGenerator2.valrevexDpAdditionalValue = ""
        Me.PrbsGenerator2.valrevexDpMax = 0
        Me.PrbsGenerator2.valrevexDpMin = 0
        Me.PrbsGenerator2.valrevexDpName = "PrbsGenerator2"
        Me.PrbsGenerator2.valrevexGrpIndex = 2
        '
        'PrbsGenerator1
        '
        Me.PrbsGenerator1.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenerator1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenerator1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenerator1.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenerator1.FormatToType = valrevexComboBox.FormatType.None
        Me.PrbsGenerator1.ItemHeight = 13
        Me.PrbsGenerator1.Location = New System.Drawing.Point(101, 72)
        Me.PrbsGenerator1.MaxDropDownItems = 15
        Me.PrbsGenerator1.Name = "PrbsGenerator1"
        Me.PrbsGenerator1.Size = New System.Drawing.Size(80, 21)
        Me.PrbsGenerator1.TabIndex = 202
        Me.PrbsGenerator1.ValuesToDiscard = Nothing
        Me.PrbsGenerator1.ValuesToKeep = Nothing
        Me.PrbsGenerator1.valrevexDisableText = False
        Me.PrbsGenerator1.valrevexDpAdditionalValue = ""
        Me.PrbsGenerator1.valrevexDpMax = 0
        Me.PrbsGenerator1.valrevexDpMin = 0
        Me.PrbsGenerator1.valrevexDpName = "PrbsGenerator1"
        Me.PrbsGenerator1.valrevexGrpIndex = 2
        '
        'lblPrbsGenerator
        '
        Me.lblPrbsGenerator.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsGenerator.Location = New System.Drawing.Point(5, 72)
        Me.lblPrbsGenerator.Name = "lblPrbsGenerator"
        Me.lblPrbsGenerator.Size = New System.Drawing.Size(94, 21)
        Me.lblPrbsGenerator.TabIndex = 201
        Me.lblPrbsGenerator.Text = "PRBS Generator"
        Me.lblPrbsGenerator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsGenerator.valrevexDpName = "PrbsGenerator1"
        Me.lblPrbsGenerator.valrevexGrpIndex = 2
        '
        'ForceAis4
        '
        Me.ForceAis4.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis4.ForeColor = System.Drawing.Color.Black
        Me.ForceAis4.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAis4.ItemHeight = 13
        Me.ForceAis4.Location = New System.Drawing.Point(344, 49)
        Me.ForceAis4.MaxDropDownItems = 15
        Me.ForceAis4.Name = "ForceAis4"
        Me.ForceAis4.Size = New System.Drawing.Size(80, 21)
        Me.ForceAis4.TabIndex = 197
        Me.ForceAis4.ValuesToDiscard = Nothing
        Me.ForceAis4.ValuesToKeep = Nothing
        Me.ForceAis4.valrevexDisableText = False
        Me.ForceAis4.valrevexDpAdditionalValue = ""
        Me.ForceAis4.valrevexDpArrayIndex = 3
        Me.ForceAis4.valrevexDpMax = 0
        Me.ForceAis4.valrevexDpMin = 0
        Me.ForceAis4.valrevexDpName = "ForceAis"
        Me.ForceAis4.valrevexGrpIndex = 2
        '
        'ForceAis3
        '
        Me.ForceAis3.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis3.ForeColor = System.Drawing.Color.Black
        Me.ForceAis3.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAis3.ItemHeight = 13
        Me.ForceAis3.Location = New System.Drawing.Point(263, 49)
        Me.ForceAis3.MaxDropDownItems = 15
        Me.ForceAis3.Name = "ForceAis3"
        Me.ForceAis3.Size = New System.Drawing.Size(80, 21)
        Me.ForceAis3.TabIndex = 196
        Me.ForceAis3.ValuesToDiscard = Nothing
        Me.ForceAis3.ValuesToKeep = Nothing
        Me.ForceAis3.valrevexDisableText = False
        Me.ForceAis3.valrevexDpAdditionalValue = ""
        Me.ForceAis3.valrevexDpArrayIndex = 2
        Me.ForceAis3.valrevexDpMax = 0
        Me.ForceAis3.valrevexDpMin = 0
        Me.ForceAis3.valrevexDpName = "ForceAis"
        Me.ForceAis3.valrevexGrpIndex = 2
        '
        'ForceAis2
        '
        Me.ForceAis2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis2.ForeColor = System.Drawing.Color.Black
        Me.ForceAis2.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAis2.ItemHeight = 13
        Me.ForceAis2.Location = New System.Drawing.Point(182, 49)
        Me.ForceAis2.MaxDropDownItems = 15
        Me.ForceAis2.Name = "ForceAis2"
        Me.ForceAis2.Size = New System.Drawing.Size(80, 21)
        Me.ForceAis2.TabIndex = 195
        Me.ForceAis2.ValuesToDiscard = Nothing
        Me.ForceAis2.ValuesToKeep = Nothing
        Me.ForceAis2.valrevexDisableText = False
        Me.ForceAis2.valrevexDpAdditionalValue = ""
        Me.ForceAis2.valrevexDpArrayIndex = 1
        Me.ForceAis2.valrevexDpMax = 0
        Me.ForceAis2.valrevexDpMin = 0
        Me.ForceAis2.valrevexDpName = "ForceAis"
        Me.ForceAis2.valrevexGrpIndex = 2
        '
        'ForceAis1
        '
        Me.ForceAis1.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis1.ForeColor = System.Drawing.Color.Black
        Me.ForceAis1.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAis1.ItemHeight = 13
        Me.ForceAis1.Location = New System.Drawing.Point(101, 49)
        Me.ForceAis1.MaxDropDownItems = 15
        Me.ForceAis1.Name = "ForceAis1"
        Me.ForceAis1.Size = New System.Drawing.Size(80, 21)
        Me.ForceAis1.TabIndex = 194
        Me.ForceAis1.ValuesToDiscard = Nothing
        Me.ForceAis1.ValuesToKeep = Nothing
        Me.ForceAis1.valrevexDisableText = False
        Me.ForceAis1.valrevexDpAdditionalValue = ""
        Me.ForceAis1.valrevexDpMax = 0
        Me.ForceAis1.valrevexDpMin = 0
        Me.ForceAis1.valrevexDpName = "ForceAis"
        Me.ForceAis1.valrevexGrpIndex = 2
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(6, 49)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(94, 21)
        Me.lblForceAis.TabIndex = 193
        Me.lblForceAis.Text = "Force AIS"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceAis.valrevexDpName = "ForceAis"
        Me.lblForceAis.valrevexGrpIndex = 2
        '
        'Loopback4
        '
        Me.Loopback4.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback4.ForeColor = System.Drawing.Color.Black
        Me.Loopback4.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback4.ItemHeight = 13
        Me.Loopback4.Location = New System.Drawing.Point(344, 28)
        Me.Loopback4.MaxDropDownItems = 15
        Me.Loopback4.Name = "Loopback4"
        Me.Loopback4.Size = New System.Drawing.Size(80, 21)
        Me.Loopback4.TabIndex = 189
        Me.Loopback4.ValuesToDiscard = Nothing
        Me.Loopback4.ValuesToKeep = Nothing
        Me.Loopback4.valrevexDisableText = False
        Me.Loopback4.valrevexDpAdditionalValue = ""
        Me.Loopback4.valrevexDpArrayIndex = 3
        Me.Loopback4.valrevexDpMax = 0
        Me.Loopback4.valrevexDpMin = 0
        Me.Loopback4.valrevexDpName = "Loopback"
        Me.Loopback4.valrevexGrpIndex = 2
        '
        'Loopback3
        '
        Me.Loopback3.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback3.ForeColor = System.Drawing.Color.Black
        Me.Loopback3.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback3.ItemHeight = 13
        Me.Loopback3.Location = New System.Drawing.Point(263, 28)
        Me.Loopback3.MaxDropDownItems = 15
        Me.Loopback3.Name = "Loopback3"
        Me.Loopback3.Size = New System.Drawing.Size(80, 21)
        Me.Loopback3.TabIndex = 188
        Me.Loopback3.ValuesToDiscard = Nothing
        Me.Loopback3.ValuesToKeep = Nothing
        Me.Loopback3.valrevexDisableText = False
        Me.Loopback3.valrevexDpAdditionalValue = ""
        Me.Loopback3.valrevexDpArrayIndex = 2
        Me.Loopback3.valrevexDpMax = 0
        Me.Loopback3.valrevexDpMin = 0
        Me.Loopback3.valrevexDpName = "Loopback"
        Me.Loopback3.valrevexGrpIndex = 2
        '
        'Loopback2
        '
        Me.Loopback2.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback2.ForeColor = System.Drawing.Color.Black
        Me.Loopback2.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback2.ItemHeight = 13
        Me.Loopback2.Location = New System.Drawing.Point(182, 28)
        Me.Loopback2.MaxDropDownItems = 15
        Me.Loopback2.Name = "Loopback2"
        Me.Loopback2.Size = New System.Drawing.Size(80, 21)
        Me.Loopback2.TabIndex = 187
        Me.Loopback2.ValuesToDiscard = Nothing
        Me.Loopback2.ValuesToKeep = Nothing
        Me.Loopback2.valrevexDisableText = False
        Me.Loopback2.valrevexDpAdditionalValue = ""
        Me.Loopback2.valrevexDpArrayIndex = 1
        Me.Loopback2.valrevexDpMax = 0
        Me.Loopback2.valrevexDpMin = 0
        Me.Loopback2.valrevexDpName = "Loopback"
        Me.Loopback2.valrevexGrpIndex = 2
        '
        'Loopback1
        '
        Me.Loopback1.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback1.ItemHeight = 13
        Me.Loopback1.Location = New System.Drawing.Point(101, 28)
        Me.Loopback1.MaxDropDownItems = 15
        Me.Loopback1.Name = "Loopback1"
        Me.Loopback1.Size = New System.Drawing.Size(80, 21)
        Me.Loopback1.TabIndex = 186
        Me.Loopback1.ValuesToDiscard = Nothing
        Me.Loopback1.ValuesToKeep = Nothing
        Me.Loopback1.valrevexDisableText = False
        Me.Loopback1.valrevexDpAdditionalValue = ""
        Me.Loopback1.valrevexDpMax = 0
        Me.Loopback1.valrevexDpMin = 0
        Me.Loopback1.valrevexDpName = "Loopback"
        Me.Loopback1.valrevexGrpIndex = 2
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(6, 28)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(94, 21)
        Me.lblLoopback.TabIndex = 185
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 2
        '
        'lblT1E1Test_4
        '
        Me.lblT1E1Test_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Test_4.Location = New System.Drawing.Point(344, 12)
        Me.lblT1E1Test_4.Name = "lblT1E1Test_4"
        Me.lblT1E1Test_4.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Test_4.TabIndex = 181
        Me.lblT1E1Test_4.Text = "T1/E1 #4"
        Me.lblT1E1Test_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Test_3
        '
        Me.lblT1E1Test_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Test_3.Location = New System.Drawing.Point(263, 12)
        Me.lblT1E1Test_3.Name = "lblT1E1Test_3"
        Me.lblT1E1Test_3.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Test_3.TabIndex = 180
        Me.lblT1E1Test_3.Text = "T1/E1 #3"
        Me.lblT1E1Test_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Test_2
        '
        Me.lblT1E1Test_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Test_2.Location = New System.Drawing.Point(182, 12)
        Me.lblT1E1Test_2.Name = "lblT1E1Test_2"
        Me.lblT1E1Test_2.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Test_2.TabIndex = 179
        Me.lblT1E1Test_2.Text = "T1/E1 #2"
        Me.lblT1E1Test_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Test_1
        '
        Me.lblT1E1Test_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Test_1.Location = New System.Drawing.Point(101, 12)
        Me.lblT1E1Test_1.Name = "lblT1E1Test_1"
        Me.lblT1E1Test_1.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Test_1.TabIndex = 178
        Me.lblT1E1Test_1.Text = "T1/E1 #1"
        Me.lblT1E1Test_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbInputMonitor
        '
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpv7)
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpv6)
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpv5)
        Me.grbInputMonitor.Controls.Add(Me.BpvSeconds7)
        Me.grbInputMonitor.Controls.Add(Me.BpvSeconds6)
        Me.grbInputMonitor.Controls.Add(Me.BpvSeconds5)
        Me.grbInputMonitor.Controls.Add(Me.T1E1Status7)
        Me.grbInputMonitor.Controls.Add(Me.T1E1Status6)
        Me.grbInputMonitor.Controls.Add(Me.T1E1Status5)
        Me.grbInputMonitor.Controls.Add(Me.AlarmEnable7)
        Me.grbInputMonitor.Controls.Add(Me.AlarmEnable6)
        Me.grbInputMonitor.Controls.Add(Me.AlarmEnable5)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Monitor_7)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Monitor_6)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Monitor_5)
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpvAll)
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpv4)
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpv3)
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpv2)
        Me.grbInputMonitor.Controls.Add(Me.btnClearBpv1)
        Me.grbInputMonitor.Controls.Add(Me.BpvSeconds4)
        Me.grbInputMonitor.Controls.Add(Me.BpvSeconds3)
        Me.grbInputMonitor.Controls.Add(Me.BpvSeconds2)
        Me.grbInputMonitor.Controls.Add(Me.BpvSeconds1)
        Me.grbInputMonitor.Controls.Add(Me.lblBpvSeconds)
        Me.grbInputMonitor.Controls.Add(Me.T1E1Status4)
        Me.grbInputMonitor.Controls.Add(Me.T1E1Status3)
        Me.grbInputMonitor.Controls.Add(Me.T1E1Status2)
        Me.grbInputMonitor.Controls.Add(Me.T1E1Status1)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Status)
        Me.grbInputMonitor.Controls.Add(Me.AlarmEnable4)
        Me.grbInputMonitor.Controls.Add(Me.AlarmEnable3)
        Me.grbInputMonitor.Controls.Add(Me.AlarmEnable2)
        Me.grbInputMonitor.Controls.Add(Me.AlarmEnable1)
        Me.grbInputMonitor.Controls.Add(Me.lblAlmEnable)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Monitor_4)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Monitor_3)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Monitor_2)
        Me.grbInputMonitor.Controls.Add(Me.lblT1E1Monitor_1)
        Me.grbInputMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInputMonitor.Location = New System.Drawing.Point(3, 291)
        Me.grbInputMonitor.Name = "grbInputMonitor"
        Me.grbInputMonitor.Size = New System.Drawing.Size(672, 152)
        Me.grbInputMonitor.TabIndex = 239
        Me.grbInputMonitor.TabStop = False
        Me.grbInputMonitor.Text = "Input Monitor"
        '
        'btnClearBpv7
        '
        Me.btnClearBpv7.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpv7.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpv7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpv7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpv7.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpv7.Location = New System.Drawing.Point(587, 97)
        Me.btnClearBpv7.Name = "btnClearBpv7"
        Me.btnClearBpv7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBpv7.Size = New System.Drawing.Size(80, 21)
        Me.btnClearBpv7.TabIndex = 277
        Me.btnClearBpv7.Text = "Clear BPV"
        Me.btnClearBpv7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpv7.UseVisualStyleBackColor = False
        Me.btnClearBpv7.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpv7.valrevexDisableBackColor = False
        Me.btnClearBpv7.valrevexDisableText = False
        Me.btnClearBpv7.valrevexDpArrayIndex = 6
        Me.btnClearBpv7.valrevexDpName = "ClearBpv"
        Me.btnClearBpv7.valrevexGrpIndex = 2
        '
        'btnClearBpv6
        '
        Me.btnClearBpv6.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpv6.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpv6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpv6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpv6.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpv6.Location = New System.Drawing.Point(506, 97)
        Me.btnClearBpv6.Name = "btnClearBpv6"
        Me.btnClearBpv6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBpv6.Size = New System.Drawing.Size(80, 21)
        Me.btnClearBpv6.TabIndex = 276
        Me.btnClearBpv6.Text = "Clear BPV"
        Me.btnClearBpv6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearBpv6.UseVisualStyleBackColor = False
        Me.btnClearBpv6.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearBpv6.valrevexDisableBackColor = False
        Me.btnClearBpv6.valrevexDisableText = False
        Me.btnClearBpv6.valrevexDpArrayIndex = 5
        Me.btnClearBpv6.valrevexDpName = "ClearBpv"
        Me.btnClearBpv6.valrevexGrpIndex = 2
        '
        'btnClearBpv5
        '
        Me.btnClearBpv5.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearBpv5.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearBpv5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearBpv5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearBpv5.ForeColor = System.Drawing.Color.Black
        Me.btnClearBpv5.Location = New System.Drawing.Point(425, 97)
        Me.btnClearBpv5.Name = "btnClearBpv5"
        Me.btnClearBpv5.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
