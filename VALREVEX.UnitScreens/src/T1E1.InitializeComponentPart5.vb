Partial Class T1E1
    Inherits UnitBaseControl

    'The following procedure was split because of its length
    '-------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'LineCode5
        '
        Me.LineCode5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCode5.ForeColor = System.Drawing.Color.Black
        Me.LineCode5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LineCode5.ItemHeight = 13
        Me.LineCode5.Location = New System.Drawing.Point(425, 28)
        Me.LineCode5.MaxDropDownItems = 15
        Me.LineCode5.Name = "LineCode5"
        Me.LineCode5.Size = New System.Drawing.Size(80, 21)
        Me.LineCode5.TabIndex = 158
        Me.LineCode5.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode5.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode5.valrevexDisableText = False
        Me.LineCode5.valrevexDpAdditionalValue = ""
        Me.LineCode5.valrevexDpArrayIndex = 4
        Me.LineCode5.valrevexDpMax = 0
        Me.LineCode5.valrevexDpMin = 0
        Me.LineCode5.valrevexDpName = "LineCode"
        Me.LineCode5.valrevexGrpIndex = 2
        '
        'lblT1E1Setup_5
        '
        Me.lblT1E1Setup_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Setup_5.Location = New System.Drawing.Point(425, 12)
        Me.lblT1E1Setup_5.Name = "lblT1E1Setup_5"
        Me.lblT1E1Setup_5.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Setup_5.TabIndex = 150
        Me.lblT1E1Setup_5.Text = "T1/E1 #5"
        Me.lblT1E1Setup_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LboM4
        '
        Me.LboM4.BackColor = System.Drawing.SystemColors.Window
        Me.LboM4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboM4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboM4.ForeColor = System.Drawing.Color.Black
        Me.LboM4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LboM4.ItemHeight = 13
        Me.LboM4.Location = New System.Drawing.Point(344, 49)
        Me.LboM4.MaxDropDownItems = 15
        Me.LboM4.Name = "LboM4"
        Me.LboM4.Size = New System.Drawing.Size(80, 21)
        Me.LboM4.TabIndex = 165
        Me.LboM4.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM4.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM4.valrevexDisableText = False
        Me.LboM4.valrevexDpAdditionalValue = ""
        Me.LboM4.valrevexDpArrayIndex = 3
        Me.LboM4.valrevexDpMax = 0
        Me.LboM4.valrevexDpMin = 0
        Me.LboM4.valrevexDpName = "LBO_m"
        Me.LboM4.valrevexGrpIndex = 2
        Me.LboM4.Visible = False
        '
        'LineCode4
        '
        Me.LineCode4.BackColor = System.Drawing.SystemColors.Window
        Me.LineCode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCode4.ForeColor = System.Drawing.Color.Black
        Me.LineCode4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LineCode4.ItemHeight = 13
        Me.LineCode4.Location = New System.Drawing.Point(344, 28)
        Me.LineCode4.MaxDropDownItems = 15
        Me.LineCode4.Name = "LineCode4"
        Me.LineCode4.Size = New System.Drawing.Size(80, 21)
        Me.LineCode4.TabIndex = 157
        Me.LineCode4.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode4.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode4.valrevexDisableText = False
        Me.LineCode4.valrevexDpAdditionalValue = ""
        Me.LineCode4.valrevexDpArrayIndex = 3
        Me.LineCode4.valrevexDpMax = 0
        Me.LineCode4.valrevexDpMin = 0
        Me.LineCode4.valrevexDpName = "LineCode"
        Me.LineCode4.valrevexGrpIndex = 2
        '
        'lblT1E1Setup_4
        '
        Me.lblT1E1Setup_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Setup_4.Location = New System.Drawing.Point(344, 12)
        Me.lblT1E1Setup_4.Name = "lblT1E1Setup_4"
        Me.lblT1E1Setup_4.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Setup_4.TabIndex = 149
        Me.lblT1E1Setup_4.Text = "T1/E1 #4"
        Me.lblT1E1Setup_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LboM3
        '
        Me.LboM3.BackColor = System.Drawing.SystemColors.Window
        Me.LboM3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboM3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboM3.ForeColor = System.Drawing.Color.Black
        Me.LboM3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LboM3.ItemHeight = 13
        Me.LboM3.Location = New System.Drawing.Point(263, 49)
        Me.LboM3.MaxDropDownItems = 15
        Me.LboM3.Name = "LboM3"
        Me.LboM3.Size = New System.Drawing.Size(80, 21)
        Me.LboM3.TabIndex = 164
        Me.LboM3.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM3.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM3.valrevexDisableText = False
        Me.LboM3.valrevexDpAdditionalValue = ""
        Me.LboM3.valrevexDpArrayIndex = 2
        Me.LboM3.valrevexDpMax = 0
        Me.LboM3.valrevexDpMin = 0
        Me.LboM3.valrevexDpName = "LBO_m"
        Me.LboM3.valrevexGrpIndex = 2
        Me.LboM3.Visible = False
        '
        'LineCode3
        '
        Me.LineCode3.BackColor = System.Drawing.SystemColors.Window
        Me.LineCode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCode3.ForeColor = System.Drawing.Color.Black
        Me.LineCode3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LineCode3.ItemHeight = 13
        Me.LineCode3.Location = New System.Drawing.Point(263, 28)
        Me.LineCode3.MaxDropDownItems = 15
        Me.LineCode3.Name = "LineCode3"
        Me.LineCode3.Size = New System.Drawing.Size(80, 21)
        Me.LineCode3.TabIndex = 156
        Me.LineCode3.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode3.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode3.valrevexDisableText = False
        Me.LineCode3.valrevexDpAdditionalValue = ""
        Me.LineCode3.valrevexDpArrayIndex = 2
        Me.LineCode3.valrevexDpMax = 0
        Me.LineCode3.valrevexDpMin = 0
        Me.LineCode3.valrevexDpName = "LineCode"
        Me.LineCode3.valrevexGrpIndex = 2
        '
        'lblT1E1Setup_3
        '
        Me.lblT1E1Setup_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Setup_3.Location = New System.Drawing.Point(261, 12)
        Me.lblT1E1Setup_3.Name = "lblT1E1Setup_3"
        Me.lblT1E1Setup_3.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Setup_3.TabIndex = 148
        Me.lblT1E1Setup_3.Text = "T1/E1 #3"
        Me.lblT1E1Setup_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LboM2
        '
        Me.LboM2.BackColor = System.Drawing.SystemColors.Window
        Me.LboM2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboM2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboM2.ForeColor = System.Drawing.Color.Black
        Me.LboM2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LboM2.ItemHeight = 13
        Me.LboM2.Location = New System.Drawing.Point(182, 49)
        Me.LboM2.MaxDropDownItems = 15
        Me.LboM2.Name = "LboM2"
        Me.LboM2.Size = New System.Drawing.Size(80, 21)
        Me.LboM2.TabIndex = 163
        Me.LboM2.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM2.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM2.valrevexDisableText = False
        Me.LboM2.valrevexDpAdditionalValue = ""
        Me.LboM2.valrevexDpArrayIndex = 1
        Me.LboM2.valrevexDpMax = 0
        Me.LboM2.valrevexDpMin = 0
        Me.LboM2.valrevexDpName = "LBO_m"
        Me.LboM2.valrevexGrpIndex = 2
        Me.LboM2.Visible = False
        '
        'LineCode2
        '
        Me.LineCode2.BackColor = System.Drawing.SystemColors.Window
        Me.LineCode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCode2.ForeColor = System.Drawing.Color.Black
        Me.LineCode2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LineCode2.ItemHeight = 13
        Me.LineCode2.Location = New System.Drawing.Point(182, 28)
        Me.LineCode2.MaxDropDownItems = 15
        Me.LineCode2.Name = "LineCode2"
        Me.LineCode2.Size = New System.Drawing.Size(80, 21)
        Me.LineCode2.TabIndex = 155
        Me.LineCode2.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode2.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode2.valrevexDisableText = False
        Me.LineCode2.valrevexDpAdditionalValue = ""
        Me.LineCode2.valrevexDpArrayIndex = 1
        Me.LineCode2.valrevexDpMax = 0
        Me.LineCode2.valrevexDpMin = 0
        Me.LineCode2.valrevexDpName = "LineCode"
        Me.LineCode2.valrevexGrpIndex = 2
        '
        'lblT1E1Setup_2
        '
        Me.lblT1E1Setup_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Setup_2.Location = New System.Drawing.Point(180, 12)
        Me.lblT1E1Setup_2.Name = "lblT1E1Setup_2"
        Me.lblT1E1Setup_2.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Setup_2.TabIndex = 147
        Me.lblT1E1Setup_2.Text = "T1/E1 #2"
        Me.lblT1E1Setup_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LboM1
        '
        Me.LboM1.BackColor = System.Drawing.SystemColors.Window
        Me.LboM1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LboM1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LboM1.ForeColor = System.Drawing.Color.Black
        Me.LboM1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LboM1.ItemHeight = 13
        Me.LboM1.Location = New System.Drawing.Point(101, 49)
        Me.LboM1.MaxDropDownItems = 15
        Me.LboM1.Name = "LboM1"
        Me.LboM1.Size = New System.Drawing.Size(80, 21)
        Me.LboM1.TabIndex = 162
        Me.LboM1.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM1.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LboM1.valrevexDisableText = False
        Me.LboM1.valrevexDpAdditionalValue = ""
        Me.LboM1.valrevexDpMax = 0
        Me.LboM1.valrevexDpMin = 0
        Me.LboM1.valrevexDpName = "LBO_m"
        Me.LboM1.valrevexGrpIndex = 2
        Me.LboM1.Visible = False
        '
        'LineCode1
        '
        Me.LineCode1.BackColor = System.Drawing.SystemColors.Window
        Me.LineCode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCode1.ForeColor = System.Drawing.Color.Black
        Me.LineCode1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LineCode1.ItemHeight = 13
        Me.LineCode1.Location = New System.Drawing.Point(101, 28)
        Me.LineCode1.MaxDropDownItems = 15
        Me.LineCode1.Name = "LineCode1"
        Me.LineCode1.Size = New System.Drawing.Size(80, 21)
        Me.LineCode1.TabIndex = 154
        Me.LineCode1.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode1.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.LineCode1.valrevexDisableText = False
        Me.LineCode1.valrevexDpAdditionalValue = ""
        Me.LineCode1.valrevexDpMax = 0
        Me.LineCode1.valrevexDpMin = 0
        Me.LineCode1.valrevexDpName = "LineCode"
        Me.LineCode1.valrevexGrpIndex = 2
        '
        'lblLboFt
        '
        Me.lblLboFt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLboFt.Location = New System.Drawing.Point(6, 70)
        Me.lblLboFt.Name = "lblLboFt"
        Me.lblLboFt.Size = New System.Drawing.Size(94, 21)
        Me.lblLboFt.TabIndex = 169
        Me.lblLboFt.Text = "LBO (ft)"
        Me.lblLboFt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLboFt.valrevexDpName = "LBO_ft"
        Me.lblLboFt.valrevexGrpIndex = 2
        Me.lblLboFt.Visible = False
        '
        'lblLboM
        '
        Me.lblLboM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLboM.Location = New System.Drawing.Point(6, 49)
        Me.lblLboM.Name = "lblLboM"
        Me.lblLboM.Size = New System.Drawing.Size(94, 21)
        Me.lblLboM.TabIndex = 161
        Me.lblLboM.Text = "LBO (m)"
        Me.lblLboM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLboM.valrevexDpName = "LBO_m"
        Me.lblLboM.valrevexGrpIndex = 2
        Me.lblLboM.Visible = False
        '
        'lblLineCode
        '
        Me.lblLineCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCode.Location = New System.Drawing.Point(6, 28)
        Me.lblLineCode.Name = "lblLineCode"
        Me.lblLineCode.Size = New System.Drawing.Size(94, 21)
        Me.lblLineCode.TabIndex = 153
        Me.lblLineCode.Text = "Line Code"
        Me.lblLineCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCode.valrevexDpName = "LineCode"
        Me.lblLineCode.valrevexGrpIndex = 2
        '
        'lblT1E1Setup_1
        '
        Me.lblT1E1Setup_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Setup_1.Location = New System.Drawing.Point(100, 12)
        Me.lblT1E1Setup_1.Name = "lblT1E1Setup_1"
        Me.lblT1E1Setup_1.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Setup_1.TabIndex = 146
        Me.lblT1E1Setup_1.Text = "T1/E1 #1"
        Me.lblT1E1Setup_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbTests
        '
        Me.grbTests.Controls.Add(Me.PrbsCount7)
        Me.grbTests.Controls.Add(Me.PrbsCount6)
        Me.grbTests.Controls.Add(Me.PrbsCount5)
        Me.grbTests.Controls.Add(Me.PrbsCount4)
        Me.grbTests.Controls.Add(Me.PrbsCount3)
        Me.grbTests.Controls.Add(Me.PrbsCount2)
        Me.grbTests.Controls.Add(Me.PrbsCount1)
        Me.grbTests.Controls.Add(Me.InsertError7)
        Me.grbTests.Controls.Add(Me.InsertError6)
        Me.grbTests.Controls.Add(Me.InsertError5)
        Me.grbTests.Controls.Add(Me.PrbsAnalyzer7)
        Me.grbTests.Controls.Add(Me.PrbsAnalyzer6)
        Me.grbTests.Controls.Add(Me.PrbsAnalyzer5)
        Me.grbTests.Controls.Add(Me.PrbsStatus7)
        Me.grbTests.Controls.Add(Me.PrbsStatus6)
        Me.grbTests.Controls.Add(Me.PrbsStatus5)
        Me.grbTests.Controls.Add(Me.PrbsGenerator7)
        Me.grbTests.Controls.Add(Me.PrbsGenerator6)
        Me.grbTests.Controls.Add(Me.PrbsGenerator5)
        Me.grbTests.Controls.Add(Me.ForceAis7)
        Me.grbTests.Controls.Add(Me.ForceAis6)
        Me.grbTests.Controls.Add(Me.ForceAis5)
        Me.grbTests.Controls.Add(Me.Loopback7)
        Me.grbTests.Controls.Add(Me.Loopback6)
        Me.grbTests.Controls.Add(Me.Loopback5)
        Me.grbTests.Controls.Add(Me.lblT1E1Test_7)
        Me.grbTests.Controls.Add(Me.lblT1E1Test_6)
        Me.grbTests.Controls.Add(Me.lblT1E1Test_5)
        Me.grbTests.Controls.Add(Me.InsertError4)
        Me.grbTests.Controls.Add(Me.InsertError3)
        Me.grbTests.Controls.Add(Me.InsertError2)
        Me.grbTests.Controls.Add(Me.InsertError1)
        Me.grbTests.Controls.Add(Me.PrbsAnalyzer4)
        Me.grbTests.Controls.Add(Me.PrbsAnalyzer3)
        Me.grbTests.Controls.Add(Me.PrbsAnalyzer2)
        Me.grbTests.Controls.Add(Me.PrbsAnalyzer1)
        Me.grbTests.Controls.Add(Me.lblPrbsAnalyzer)
        Me.grbTests.Controls.Add(Me.PrbsStatus4)
        Me.grbTests.Controls.Add(Me.PrbsStatus3)
        Me.grbTests.Controls.Add(Me.PrbsStatus2)
        Me.grbTests.Controls.Add(Me.PrbsStatus1)
        Me.grbTests.Controls.Add(Me.lblPrbsStatus)
        Me.grbTests.Controls.Add(Me.PrbsGenerator4)
        Me.grbTests.Controls.Add(Me.PrbsGenerator3)
        Me.grbTests.Controls.Add(Me.PrbsGenerator2)
        Me.grbTests.Controls.Add(Me.PrbsGenerator1)
        Me.grbTests.Controls.Add(Me.lblPrbsGenerator)
        Me.grbTests.Controls.Add(Me.ForceAis4)
        Me.grbTests.Controls.Add(Me.ForceAis3)
        Me.grbTests.Controls.Add(Me.ForceAis2)
        Me.grbTests.Controls.Add(Me.ForceAis1)
        Me.grbTests.Controls.Add(Me.lblForceAis)
        Me.grbTests.Controls.Add(Me.Loopback4)
        Me.grbTests.Controls.Add(Me.Loopback3)
        Me.grbTests.Controls.Add(Me.Loopback2)
        Me.grbTests.Controls.Add(Me.Loopback1)
        Me.grbTests.Controls.Add(Me.lblLoopback)
        Me.grbTests.Controls.Add(Me.lblT1E1Test_4)
        Me.grbTests.Controls.Add(Me.lblT1E1Test_3)
        Me.grbTests.Controls.Add(Me.lblT1E1Test_2)
        Me.grbTests.Controls.Add(Me.lblT1E1Test_1)
        Me.grbTests.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTests.Location = New System.Drawing.Point(3, 112)
        Me.grbTests.Name = "grbTests"
        Me.grbTests.Size = New System.Drawing.Size(672, 173)
        Me.grbTests.TabIndex = 177
        Me.grbTests.TabStop = False
        Me.grbTests.Text = "Tests"
        '
        'PrbsCount7
        '
        Me.PrbsCount7.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount7.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount7.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PrbsCount7.Location = New System.Drawing.Point(619, 116)
        Me.PrbsCount7.Name = "PrbsCount7"
        Me.PrbsCount7.Size = New System.Drawing.Size(48, 21)
        Me.PrbsCount7.TabIndex = 230
        Me.PrbsCount7.Text = "-"
        Me.PrbsCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount7.valrevexDisableBackColor = False
        Me.PrbsCount7.valrevexDisableText = False
        Me.PrbsCount7.valrevexDpName = "PrbsCount"
        Me.PrbsCount7.valrevexGrpIndex = 2
        '
        'PrbsCount6
        '
        Me.PrbsCount6.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount6.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount6.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PrbsCount6.Location = New System.Drawing.Point(538, 116)
        Me.PrbsCount6.Name = "PrbsCount6"
        Me.PrbsCount6.Size = New System.Drawing.Size(48, 21)
        Me.PrbsCount6.TabIndex = 228
        Me.PrbsCount6.Text = "-"
        Me.PrbsCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount6.valrevexDisableBackColor = False
        Me.PrbsCount6.valrevexDisableText = False
        Me.PrbsCount6.valrevexDpName = "PrbsCount"
        Me.PrbsCount6.valrevexGrpIndex = 2
        '
        'PrbsCount5
        '
        Me.PrbsCount5.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount5.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount5.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PrbsCount5.Location = New System.Drawing.Point(457, 116)
        Me.PrbsCount5.Name = "PrbsCount5"
        Me.PrbsCount5.Size = New System.Drawing.Size(48, 21)
        Me.PrbsCount5.TabIndex = 226
        Me.PrbsCount5.Text = "-"
        Me.PrbsCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount5.valrevexDisableBackColor = False
        Me.PrbsCount5.valrevexDisableText = False
        Me.PrbsCount5.valrevexDpName = "PrbsCount"
        Me.PrbsCount5.valrevexGrpIndex = 2
        '
        'PrbsCount4
        '
        Me.PrbsCount4.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount4.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount4.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PrbsCount4.Location = New System.Drawing.Point(376, 116)
        Me.PrbsCount4.Name = "PrbsCount4"
        Me.PrbsCount4.Size = New System.Drawing.Size(48, 21)
        Me.PrbsCount4.TabIndex = 224
        Me.PrbsCount4.Text = "-"
        Me.PrbsCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount4.valrevexDisableBackColor = False
        Me.PrbsCount4.valrevexDisableText = False
        Me.PrbsCount4.valrevexDpName = "PrbsCount"
        Me.PrbsCount4.valrevexGrpIndex = 2
        '
        'PrbsCount3
        '
        Me.PrbsCount3.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount3.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount3.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PrbsCount3.Location = New System.Drawing.Point(295, 116)
        Me.PrbsCount3.Name = "PrbsCount3"
        Me.PrbsCount3.Size = New System.Drawing.Size(48, 21)
        Me.PrbsCount3.TabIndex = 222
        Me.PrbsCount3.Text = "-"
        Me.PrbsCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount3.valrevexDisableBackColor = False
        Me.PrbsCount3.valrevexDisableText = False
        Me.PrbsCount3.valrevexDpName = "PrbsCount"
        Me.PrbsCount3.valrevexGrpIndex = 2
        '
        'PrbsCount2
        '
        Me.PrbsCount2.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount2.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount2.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PrbsCount2.Location = New System.Drawing.Point(214, 116)
        Me.PrbsCount2.Name = "PrbsCount2"
        Me.PrbsCount2.Size = New System.Drawing.Size(48, 21)
        Me.PrbsCount2.TabIndex = 220
        Me.PrbsCount2.Text = "-"
        Me.PrbsCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount2.valrevexDisableBackColor = False
        Me.PrbsCount2.valrevexDisableText = False
        Me.PrbsCount2.valrevexDpName = "PrbsCount"
        Me.PrbsCount2.valrevexGrpIndex = 2
        '
        'PrbsCount1
        '
        Me.PrbsCount1.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount1.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount1.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PrbsCount1.Location = New System.Drawing.Point(133, 116)
        Me.PrbsCount1.Name = "PrbsCount1"
        Me.PrbsCount1.Size = New System.Drawing.Size(48, 21)
        Me.PrbsCount1.TabIndex = 218
        Me.PrbsCount1.Text = "-"
        Me.PrbsCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount1.valrevexDisableBackColor = False
        Me.PrbsCount1.valrevexDisableText = False
        Me.PrbsCount1.valrevexDpName = "PrbsCount"
        Me.PrbsCount1.valrevexGrpIndex = 2
        '
        'InsertError7
        '
        Me.InsertError7.Appearance = System.Windows.Forms.Appearance.Button
        Me.InsertError7.BackColor = System.Drawing.SystemColors.Control
        Me.InsertError7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InsertError7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InsertError7.ForeColor = System.Drawing.Color.Black
        Me.InsertError7.Location = New System.Drawing.Point(587, 140)
        Me.InsertError7.Name = "InsertError7"
        Me.InsertError7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsertError7.Size = New System.Drawing.Size(80, 21)
        Me.InsertError7.TabIndex = 238
        Me.InsertError7.Text = "Insert Error"
        Me.InsertError7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertError7.UseVisualStyleBackColor = False
        Me.InsertError7.valrevexAllowCheckedWhenDisabled = False
        Me.InsertError7.valrevexDisableBackColor = False
        Me.InsertError7.valrevexDisableText = False
        Me.InsertError7.valrevexDpArrayIndex = 6
        Me.InsertError7.valrevexDpName = "InsertError"
        Me.InsertError7.valrevexGrpIndex = 2
        '
        'InsertError6
        '
        Me.InsertError6.Appearance = System.Windows.Forms.Appearance.Button
        Me.InsertError6.BackColor = System.Drawing.SystemColors.Control
        Me.InsertError6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InsertError6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InsertError6.ForeColor = System.Drawing.Color.Black
        Me.InsertError6.Location = New System.Drawing.Point(506, 140)
        Me.InsertError6.Name = "InsertError6"
        Me.InsertError6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsertError6.Size = New System.Drawing.Size(80, 21)
        Me.InsertError6.TabIndex = 237
        Me.InsertError6.Text = "Insert Error"
        Me.InsertError6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertError6.UseVisualStyleBackColor = False
        Me.InsertError6.valrevexAllowCheckedWhenDisabled = False
        Me.InsertError6.valrevexDisableBackColor = False
        Me.InsertError6.valrevexDisableText = False
        Me.InsertError6.valrevexDpArrayIndex = 5
        Me.InsertError6.valrevexDpName = "InsertError"
        Me.InsertError6.valrevexGrpIndex = 2
        '
        'InsertError5
        '
        Me.InsertError5.Appearance = System.Windows.Forms.Appearance.Button
        Me.InsertError5.BackColor = System.Drawing.SystemColors.Control
        Me.InsertError5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.InsertError5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.InsertError5.ForeColor = System.Drawing.Color.Black
        Me.InsertError5.Location = New System.Drawing.Point(425, 140)
        Me.InsertError5.Name = "InsertError5"
        Me.InsertError5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsertError5.Size = New System.Drawing.Size(80, 21)
        Me.InsertError5.TabIndex = 236
        Me.InsertError5.Text = "Insert Error"
        Me.InsertError5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InsertError5.UseVisualStyleBackColor = False
        Me.InsertError5.valrevexAllowCheckedWhenDisabled = False
        Me.InsertError5.valrevexDisableBackColor = False
        Me.InsertError5.valrevexDisableText = False
        Me.InsertError5.valrevexDpArrayIndex = 4
        Me.InsertError5.valrevexDpName = "InsertError"
        Me.InsertError5.valrevexGrpIndex = 2
        '
        'PrbsAnalyzer7
        '
        Me.PrbsAnalyzer7.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalyzer7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalyzer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalyzer7.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalyzer7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PrbsAnalyzer7.ItemHeight = 13
        Me.PrbsAnalyzer7.Location = New System.Drawing.Point(587, 94)
        Me.PrbsAnalyzer7.MaxDropDownItems = 15
        Me.PrbsAnalyzer7.Name = "PrbsAnalyzer7"
        Me.PrbsAnalyzer7.Size = New System.Drawing.Size(80, 21)
        Me.PrbsAnalyzer7.TabIndex = 216
        Me.PrbsAnalyzer7.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsAnalyzer7.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsAnalyzer7.valrevexDisableText = False
        Me.PrbsAnalyzer7.valrevexDpAdditionalValue = ""
        Me.PrbsAnalyzer7.valrevexDpArrayIndex = 6
        Me.PrbsAnalyzer7.valrevexDpMax = 0
        Me.PrbsAnalyzer7.valrevexDpMin = 0
        Me.PrbsAnalyzer7.valrevexDpName = "PrbsAnalyzer"
        Me.PrbsAnalyzer7.valrevexGrpIndex = 2
        '
        'PrbsAnalyzer6
        '
        Me.PrbsAnalyzer6.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalyzer6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalyzer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalyzer6.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalyzer6.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PrbsAnalyzer6.ItemHeight = 13
        Me.PrbsAnalyzer6.Location = New System.Drawing.Point(506, 94)
        Me.PrbsAnalyzer6.MaxDropDownItems = 15
        Me.PrbsAnalyzer6.Name = "PrbsAnalyzer6"
        Me.PrbsAnalyzer6.Size = New System.Drawing.Size(80, 21)
        Me.PrbsAnalyzer6.TabIndex = 215
        Me.PrbsAnalyzer6.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsAnalyzer6.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsAnalyzer6.valrevexDisableText = False
        Me.PrbsAnalyzer6.valrevexDpAdditionalValue = ""
        Me.PrbsAnalyzer6.valrevexDpArrayIndex = 5
        Me.PrbsAnalyzer6.valrevexDpMax = 0
        Me.PrbsAnalyzer6.valrevexDpMin = 0
        Me.PrbsAnalyzer6.valrevexDpName = "PrbsAnalyzer"
        Me.PrbsAnalyzer6.valrevexGrpIndex = 2
        '
        'PrbsAnalyzer5
        '
        Me.PrbsAnalyzer5.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsAnalyzer5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsAnalyzer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsAnalyzer5.ForeColor = System.Drawing.Color.Black
        Me.PrbsAnalyzer5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PrbsAnalyzer5.ItemHeight = 13
        Me.PrbsAnalyzer5.Location = New System.Drawing.Point(425, 94)
        Me.PrbsAnalyzer5.MaxDropDownItems = 15
        Me.PrbsAnalyzer5.Name = "PrbsAnalyzer5"
        Me.PrbsAnalyzer5.Size = New System.Drawing.Size(80, 21)
        Me.PrbsAnalyzer5.TabIndex = 214
        Me.PrbsAnalyzer5.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsAnalyzer5.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsAnalyzer5.valrevexDisableText = False
        Me.PrbsAnalyzer5.valrevexDpAdditionalValue = ""
        Me.PrbsAnalyzer5.valrevexDpArrayIndex = 4
        Me.PrbsAnalyzer5.valrevexDpMax = 0
        Me.PrbsAnalyzer5.valrevexDpMin = 0
        Me.PrbsAnalyzer5.valrevexDpName = "PrbsAnalyzer"
        Me.PrbsAnalyzer5.valrevexGrpIndex = 2
        '
        'PrbsStatus7
        '
        Me.PrbsStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatus7.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatus7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PrbsStatus7.Location = New System.Drawing.Point(587, 116)
        Me.PrbsStatus7.Name = "PrbsStatus7"
        Me.PrbsStatus7.Size = New System.Drawing.Size(32, 21)
        Me.PrbsStatus7.TabIndex = 231
        Me.PrbsStatus7.Text = "-"
        Me.PrbsStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatus7.valrevexDisableBackColor = False
        Me.PrbsStatus7.valrevexDisableText = False
        Me.PrbsStatus7.valrevexDpArrayIndex = 6
        Me.PrbsStatus7.valrevexDpName = "PrbsStatus"
        Me.PrbsStatus7.valrevexGrpIndex = 2
        '
        'PrbsStatus6
        '
        Me.PrbsStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatus6.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatus6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PrbsStatus6.Location = New System.Drawing.Point(506, 116)
        Me.PrbsStatus6.Name = "PrbsStatus6"
        Me.PrbsStatus6.Size = New System.Drawing.Size(32, 21)
        Me.PrbsStatus6.TabIndex = 229
        Me.PrbsStatus6.Text = "-"
        Me.PrbsStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatus6.valrevexDisableBackColor = False
        Me.PrbsStatus6.valrevexDisableText = False
        Me.PrbsStatus6.valrevexDpArrayIndex = 5
        Me.PrbsStatus6.valrevexDpName = "PrbsStatus"
        Me.PrbsStatus6.valrevexGrpIndex = 2
        '
        'PrbsStatus5
        '
        Me.PrbsStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsStatus5.ForeColor = System.Drawing.Color.Black
        Me.PrbsStatus5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.PrbsStatus5.Location = New System.Drawing.Point(425, 116)
        Me.PrbsStatus5.Name = "PrbsStatus5"
        Me.PrbsStatus5.Size = New System.Drawing.Size(32, 21)
        Me.PrbsStatus5.TabIndex = 227
        Me.PrbsStatus5.Text = "-"
        Me.PrbsStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsStatus5.valrevexDisableBackColor = False
        Me.PrbsStatus5.valrevexDisableText = False
        Me.PrbsStatus5.valrevexDpArrayIndex = 4
        Me.PrbsStatus5.valrevexDpName = "PrbsStatus"
        Me.PrbsStatus5.valrevexGrpIndex = 2
        '
        'PrbsGenerator7
        '
        Me.PrbsGenerator7.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenerator7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenerator7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenerator7.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenerator7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PrbsGenerator7.ItemHeight = 13
        Me.PrbsGenerator7.Location = New System.Drawing.Point(587, 72)
        Me.PrbsGenerator7.MaxDropDownItems = 15
        Me.PrbsGenerator7.Name = "PrbsGenerator7"
        Me.PrbsGenerator7.Size = New System.Drawing.Size(80, 21)
        Me.PrbsGenerator7.TabIndex = 208
        Me.PrbsGenerator7.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsGenerator7.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsGenerator7.valrevexDisableText = False
        Me.PrbsGenerator7.valrevexDpAdditionalValue = ""
        Me.PrbsGenerator7.valrevexDpMax = 0
        Me.PrbsGenerator7.valrevexDpMin = 0
        Me.PrbsGenerator7.valrevexDpName = "PrbsGenerator7"
        Me.PrbsGenerator7.valrevexGrpIndex = 2
        '
        'PrbsGenerator6
        '
        Me.PrbsGenerator6.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenerator6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenerator6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenerator6.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenerator6.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PrbsGenerator6.ItemHeight = 13
        Me.PrbsGenerator6.Location = New System.Drawing.Point(506, 72)
        Me.PrbsGenerator6.MaxDropDownItems = 15
        Me.PrbsGenerator6.Name = "PrbsGenerator6"
        Me.PrbsGenerator6.Size = New System.Drawing.Size(80, 21)
        Me.PrbsGenerator6.TabIndex = 207
        Me.PrbsGenerator6.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsGenerator6.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsGenerator6.valrevexDisableText = False
        Me.PrbsGenerator6.valrevexDpAdditionalValue = ""
        Me.PrbsGenerator6.valrevexDpMax = 0
        Me.PrbsGenerator6.valrevexDpMin = 0
        Me.PrbsGenerator6.valrevexDpName = "PrbsGenerator6"
        Me.PrbsGenerator6.valrevexGrpIndex = 2
        '
        'PrbsGenerator5
        '
        Me.PrbsGenerator5.BackColor = System.Drawing.SystemColors.Window
        Me.PrbsGenerator5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PrbsGenerator5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsGenerator5.ForeColor = System.Drawing.Color.Black
        Me.PrbsGenerator5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PrbsGenerator5.ItemHeight = 13
        Me.PrbsGenerator5.Location = New System.Drawing.Point(425, 72)
        Me.PrbsGenerator5.MaxDropDownItems = 15
        Me.PrbsGenerator5.Name = "PrbsGenerator5"
        Me.PrbsGenerator5.Size = New System.Drawing.Size(80, 21)
        Me.PrbsGenerator5.TabIndex = 206
        Me.PrbsGenerator5.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsGenerator5.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.PrbsGenerator5.valrevexDisableText = False
        Me.PrbsGenerator5.valrevexDpAdditionalValue = ""
        Me.PrbsGenerator5.valrevexDpMax = 0
        Me.PrbsGenerator5.valrevexDpMin = 0
        Me.PrbsGenerator5.valrevexDpName = "PrbsGenerator5"
        Me.PrbsGenerator5.valrevexGrpIndex = 2
        '
        'ForceAis7
        '
        Me.ForceAis7.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis7.ForeColor = System.Drawing.Color.Black
        Me.ForceAis7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceAis7.ItemHeight = 13
        Me.ForceAis7.Location = New System.Drawing.Point(587, 49)
        Me.ForceAis7.MaxDropDownItems = 15
        Me.ForceAis7.Name = "ForceAis7"
        Me.ForceAis7.Size = New System.Drawing.Size(80, 21)
        Me.ForceAis7.TabIndex = 200
        Me.ForceAis7.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.ForceAis7.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.ForceAis7.valrevexDisableText = False
        Me.ForceAis7.valrevexDpAdditionalValue = ""
        Me.ForceAis7.valrevexDpArrayIndex = 6
        Me.ForceAis7.valrevexDpMax = 0
        Me.ForceAis7.valrevexDpMin = 0
        Me.ForceAis7.valrevexDpName = "ForceAis"
        Me.ForceAis7.valrevexGrpIndex = 2
        '
        'ForceAis6
        '
        Me.ForceAis6.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis6.ForeColor = System.Drawing.Color.Black
        Me.ForceAis6.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceAis6.ItemHeight = 13
        Me.ForceAis6.Location = New System.Drawing.Point(506, 49)
        Me.ForceAis6.MaxDropDownItems = 15
        Me.ForceAis6.Name = "ForceAis6"
        Me.ForceAis6.Size = New System.Drawing.Size(80, 21)
        Me.ForceAis6.TabIndex = 199
        Me.ForceAis6.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.ForceAis6.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.ForceAis6.valrevexDisableText = False
        Me.ForceAis6.valrevexDpAdditionalValue = ""
        Me.ForceAis6.valrevexDpArrayIndex = 5
        Me.ForceAis6.valrevexDpMax = 0
        Me.ForceAis6.valrevexDpMin = 0
        Me.ForceAis6.valrevexDpName = "ForceAis"
        Me.ForceAis6.valrevexGrpIndex = 2
        '
        'ForceAis5
        '
        Me.ForceAis5.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis5.ForeColor = System.Drawing.Color.Black
        Me.ForceAis5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceAis5.ItemHeight = 13
        Me.ForceAis5.Location = New System.Drawing.Point(425, 49)
        Me.ForceAis5.MaxDropDownItems = 15
        Me.ForceAis5.Name = "ForceAis5"
        Me.ForceAis5.Size = New System.Drawing.Size(80, 21)
        Me.ForceAis5.TabIndex = 198
        Me.ForceAis5.ValuesToDiscard = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.ForceAis5.ValuesToKeep = CType(Nothing, System.Collections.Generic.IList(Of String))
        Me.ForceAis5.valrevexDisableText = False
        Me.ForceAis5.valrevexDpAdditionalValue = ""
        Me.ForceAis5.valrevexDpArrayIndex = 4
        Me.ForceAis5.valrevexDpMax = 0
        Me.ForceAis5.valrevexDpMin = 0
        Me.ForceAis5.valrevexDpName = "ForceAis"
        Me.ForceAis5.valrevexGrpIndex = 2
        '
        'Loopback7
        '
        Me.Loopback7.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback7.ForeColor = System.Drawing.Color.Black
        Me.Loopback7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.Loopback7.ItemHeight = 13
        Me.Loopback7.Location = New System.Drawing.Point(587, 28)
    End Sub

End Class
