Partial Public Class JIFS
    Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'lblForce
        '
        Me.lblForce.TabIndex = 45
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "JvtForce"
        Me.lblForce.valrevexGrpIndex = 1
        '
        'lblXTest
        '
        Me.lblXTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTest.Location = New System.Drawing.Point(6, 193)
        Me.lblXTest.Name = "lblXTest"
        Me.lblXTest.Size = New System.Drawing.Size(90, 21)
        Me.lblXTest.TabIndex = 50
        Me.lblXTest.Text = "Xmt Test Byte"
        Me.lblXTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTest.valrevexDpName = "JvtXmtByte"
        Me.lblXTest.valrevexGrpIndex = 1
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(6, 130)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(90, 21)
        Me.lblPriority.TabIndex = 35
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPriority.valrevexDpName = "JvtPriorityS"
        Me.lblPriority.valrevexGrpIndex = 1
        '
        'LocCntS2
        '
        Me.LocCntS2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntS2.ForeColor = System.Drawing.Color.Black
        Me.LocCntS2.Location = New System.Drawing.Point(156, 236)
        Me.LocCntS2.Name = "LocCntS2"
        Me.LocCntS2.Size = New System.Drawing.Size(41, 21)
        Me.LocCntS2.TabIndex = 64
        Me.LocCntS2.Text = "-"
        Me.LocCntS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntS2.valrevexDisableText = True
        Me.LocCntS2.valrevexDpErrorInfo = "Bip2Count"
        Me.LocCntS2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.LocCntS2.valrevexGrpIndex = 1
        '
        'LocCntS
        '
        Me.LocCntS.BackColor = System.Drawing.SystemColors.Control
        Me.LocCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCntS.ForeColor = System.Drawing.Color.Black
        Me.LocCntS.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCntS.Location = New System.Drawing.Point(156, 236)
        Me.LocCntS.Name = "LocCntS"
        Me.LocCntS.Size = New System.Drawing.Size(41, 21)
        Me.LocCntS.TabIndex = 64
        Me.LocCntS.Text = "-"
        Me.LocCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCntS.valrevexDisableBackColor = False
        Me.LocCntS.valrevexDisableText = True
        Me.LocCntS.valrevexDpName = "Bip2Count"
        Me.LocCntS.valrevexGrpIndex = 1
        '
        'StatusS
        '
        Me.StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusS.ForeColor = System.Drawing.Color.Black
        Me.StatusS.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusS.Location = New System.Drawing.Point(99, 25)
        Me.StatusS.Name = "StatusS"
        Me.StatusS.Size = New System.Drawing.Size(98, 21)
        Me.StatusS.TabIndex = 6
        Me.StatusS.Text = "-"
        Me.StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusS.valrevexDisableBackColor = False
        Me.StatusS.valrevexDisableText = False
        Me.StatusS.valrevexDpName = "JvtStatusS"
        Me.StatusS.valrevexGrpIndex = 1
        '
        'lblJvtMode
        '
        Me.lblJvtMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtMode.Location = New System.Drawing.Point(6, 88)
        Me.lblJvtMode.Name = "lblJvtMode"
        Me.lblJvtMode.Size = New System.Drawing.Size(90, 21)
        Me.lblJvtMode.TabIndex = 25
        Me.lblJvtMode.Text = "JVT Mode"
        Me.lblJvtMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtMode.valrevexDpName = "JvtModeS"
        Me.lblJvtMode.valrevexGrpIndex = 1
        '
        'FarCntS2
        '
        Me.FarCntS2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntS2.ForeColor = System.Drawing.Color.Black
        Me.FarCntS2.Location = New System.Drawing.Point(156, 278)
        Me.FarCntS2.Name = "FarCntS2"
        Me.FarCntS2.Size = New System.Drawing.Size(41, 21)
        Me.FarCntS2.TabIndex = 78
        Me.FarCntS2.Text = "-"
        Me.FarCntS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntS2.valrevexDisableText = True
        Me.FarCntS2.valrevexDpErrorInfo = "Bip2FebeCount"
        Me.FarCntS2.valrevexDpJvtSlot = "JvtSlotValue"
        Me.FarCntS2.valrevexGrpIndex = 1
        '
        'FarCntS
        '
        Me.FarCntS.BackColor = System.Drawing.SystemColors.Control
        Me.FarCntS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCntS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCntS.ForeColor = System.Drawing.Color.Black
        Me.FarCntS.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCntS.Location = New System.Drawing.Point(156, 278)
        Me.FarCntS.Name = "FarCntS"
        Me.FarCntS.Size = New System.Drawing.Size(41, 21)
        Me.FarCntS.TabIndex = 78
        Me.FarCntS.Text = "-"
        Me.FarCntS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCntS.valrevexDisableBackColor = False
        Me.FarCntS.valrevexDisableText = True
        Me.FarCntS.valrevexDpName = "Bip2FebeCount"
        Me.FarCntS.valrevexGrpIndex = 1
        '
        'lblJvtP
        '
        Me.lblJvtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtP.Location = New System.Drawing.Point(402, 11)
        Me.lblJvtP.Name = "lblJvtP"
        Me.lblJvtP.Size = New System.Drawing.Size(98, 13)
        Me.lblJvtP.TabIndex = 4
        Me.lblJvtP.Text = "JVT-P"
        Me.lblJvtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtQ
        '
        Me.lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtQ.Location = New System.Drawing.Point(301, 11)
        Me.lblJvtQ.Name = "lblJvtQ"
        Me.lblJvtQ.Size = New System.Drawing.Size(98, 13)
        Me.lblJvtQ.TabIndex = 3
        Me.lblJvtQ.Text = "JVT-Q"
        Me.lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtR
        '
        Me.lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtR.Location = New System.Drawing.Point(200, 11)
        Me.lblJvtR.Name = "lblJvtR"
        Me.lblJvtR.Size = New System.Drawing.Size(98, 13)
        Me.lblJvtR.TabIndex = 2
        Me.lblJvtR.Text = "JVT-R"
        Me.lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtS
        '
        Me.lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtS.Location = New System.Drawing.Point(99, 11)
        Me.lblJvtS.Name = "lblJvtS"
        Me.lblJvtS.Size = New System.Drawing.Size(98, 13)
        Me.lblJvtS.TabIndex = 1
        Me.lblJvtS.Text = "JVT-S"
        Me.lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtVt
        '
        Me.lblJvtVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtVt.Location = New System.Drawing.Point(6, 67)
        Me.lblJvtVt.Name = "lblJvtVt"
        Me.lblJvtVt.Size = New System.Drawing.Size(88, 21)
        Me.lblJvtVt.TabIndex = 20
        Me.lblJvtVt.Text = "VT#"
        Me.lblJvtVt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtVt.valrevexDpName = "JvtVtS"
        Me.lblJvtVt.valrevexGrpIndex = 1
        '
        'SlotP
        '
        Me.SlotP.BackColor = System.Drawing.SystemColors.Window
        Me.SlotP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotP.ForeColor = System.Drawing.Color.Black
        Me.SlotP.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotP.ItemHeight = 13
        Me.SlotP.Location = New System.Drawing.Point(402, 109)
        Me.SlotP.MaxDropDownItems = 15
        Me.SlotP.Name = "SlotP"
        Me.SlotP.Size = New System.Drawing.Size(98, 21)
        Me.SlotP.TabIndex = 34
        Me.SlotP.ValuesToDiscard = Nothing
        Me.SlotP.ValuesToKeep = Nothing
        Me.SlotP.valrevexDisableText = False
        Me.SlotP.valrevexDpAdditionalValue = ""
        Me.SlotP.valrevexDpArrayIndex = 3
        Me.SlotP.valrevexDpMax = 7
        Me.SlotP.valrevexDpMin = 1
        Me.SlotP.valrevexDpName = "JvtSlot"
        Me.SlotP.valrevexGrpIndex = 1
        '
        'SlotQ
        '
        Me.SlotQ.BackColor = System.Drawing.SystemColors.Window
        Me.SlotQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotQ.ForeColor = System.Drawing.Color.Black
        Me.SlotQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotQ.ItemHeight = 13
        Me.SlotQ.Location = New System.Drawing.Point(301, 109)
        Me.SlotQ.MaxDropDownItems = 15
        Me.SlotQ.Name = "SlotQ"
        Me.SlotQ.Size = New System.Drawing.Size(98, 21)
        Me.SlotQ.TabIndex = 33
        Me.SlotQ.ValuesToDiscard = Nothing
        Me.SlotQ.ValuesToKeep = Nothing
        Me.SlotQ.valrevexDisableText = False
        Me.SlotQ.valrevexDpAdditionalValue = ""
        Me.SlotQ.valrevexDpArrayIndex = 2
        Me.SlotQ.valrevexDpMax = 7
        Me.SlotQ.valrevexDpMin = 1
        Me.SlotQ.valrevexDpName = "JvtSlot"
        Me.SlotQ.valrevexGrpIndex = 1
        '
        'SlotR
        '
        Me.SlotR.BackColor = System.Drawing.SystemColors.Window
        Me.SlotR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotR.ForeColor = System.Drawing.Color.Black
        Me.SlotR.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotR.ItemHeight = 13
        Me.SlotR.Location = New System.Drawing.Point(200, 109)
        Me.SlotR.MaxDropDownItems = 15
        Me.SlotR.Name = "SlotR"
        Me.SlotR.Size = New System.Drawing.Size(98, 21)
        Me.SlotR.TabIndex = 32
        Me.SlotR.ValuesToDiscard = Nothing
        Me.SlotR.ValuesToKeep = Nothing
        Me.SlotR.valrevexDisableText = False
        Me.SlotR.valrevexDpAdditionalValue = ""
        Me.SlotR.valrevexDpArrayIndex = 1
        Me.SlotR.valrevexDpMax = 7
        Me.SlotR.valrevexDpMin = 1
        Me.SlotR.valrevexDpName = "JvtSlot"
        Me.SlotR.valrevexGrpIndex = 1
        '
        'SlotS
        '
        Me.SlotS.BackColor = System.Drawing.SystemColors.Window
        Me.SlotS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SlotS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlotS.ForeColor = System.Drawing.Color.Black
        Me.SlotS.FormatToType = valrevexComboBox.FormatType.None
        Me.SlotS.ItemHeight = 13
        Me.SlotS.Location = New System.Drawing.Point(99, 109)
        Me.SlotS.MaxDropDownItems = 15
        Me.SlotS.Name = "SlotS"
        Me.SlotS.Size = New System.Drawing.Size(98, 21)
        Me.SlotS.TabIndex = 31
        Me.SlotS.ValuesToDiscard = Nothing
        Me.SlotS.ValuesToKeep = Nothing
        Me.SlotS.valrevexDisableText = False
        Me.SlotS.valrevexDpAdditionalValue = ""
        Me.SlotS.valrevexDpMax = 7
        Me.SlotS.valrevexDpMin = 1
        Me.SlotS.valrevexDpName = "JvtSlot"
        Me.SlotS.valrevexGrpIndex = 1
        '
        'PriorityP
        '
        Me.PriorityP.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityP.ForeColor = System.Drawing.Color.Black
        Me.PriorityP.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityP.ItemHeight = 13
        Me.PriorityP.Location = New System.Drawing.Point(402, 130)
        Me.PriorityP.MaxDropDownItems = 15
        Me.PriorityP.Name = "PriorityP"
        Me.PriorityP.Size = New System.Drawing.Size(98, 21)
        Me.PriorityP.TabIndex = 39
        Me.PriorityP.Text = "-"
        Me.PriorityP.ValuesToDiscard = Nothing
        Me.PriorityP.ValuesToKeep = Nothing
        Me.PriorityP.valrevexDisableText = True
        Me.PriorityP.valrevexDpAdditionalValue = "-"
        Me.PriorityP.valrevexDpMax = 0
        Me.PriorityP.valrevexDpMin = 0
        Me.PriorityP.valrevexDpName = "JvtPriorityP"
        Me.PriorityP.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityQ.ItemHeight = 13
        Me.PriorityQ.Location = New System.Drawing.Point(301, 130)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(98, 21)
        Me.PriorityQ.TabIndex = 38
        Me.PriorityQ.Text = "-"
        Me.PriorityQ.ValuesToDiscard = Nothing
        Me.PriorityQ.ValuesToKeep = Nothing
        Me.PriorityQ.valrevexDisableText = True
        Me.PriorityQ.valrevexDpAdditionalValue = "-"
        Me.PriorityQ.valrevexDpMax = 0
        Me.PriorityQ.valrevexDpMin = 0
        Me.PriorityQ.valrevexDpName = "JvtPriorityQ"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityR.ItemHeight = 13
        Me.PriorityR.Location = New System.Drawing.Point(200, 130)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(98, 21)
        Me.PriorityR.TabIndex = 37
        Me.PriorityR.Text = "-"
        Me.PriorityR.ValuesToDiscard = Nothing
        Me.PriorityR.ValuesToKeep = Nothing
        Me.PriorityR.valrevexDisableText = True
        Me.PriorityR.valrevexDpAdditionalValue = "-"
        Me.PriorityR.valrevexDpMax = 0
        Me.PriorityR.valrevexDpMin = 0
        Me.PriorityR.valrevexDpName = "JvtPriorityR"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'PriorityS
        '
        Me.PriorityS.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityS.ForeColor = System.Drawing.Color.Black
        Me.PriorityS.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityS.ItemHeight = 13
        Me.PriorityS.Location = New System.Drawing.Point(99, 130)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(98, 21)
        Me.PriorityS.TabIndex = 36
        Me.PriorityS.Text = "-"
        Me.PriorityS.ValuesToDiscard = Nothing
        Me.PriorityS.ValuesToKeep = Nothing
        Me.PriorityS.valrevexDisableText = True
        Me.PriorityS.valrevexDpAdditionalValue = "-"
        Me.PriorityS.valrevexDpMax = 0
        Me.PriorityS.valrevexDpMin = 0
        Me.PriorityS.valrevexDpName = "JvtPriorityS"
        Me.PriorityS.valrevexGrpIndex = 1
        '
        'SoyP
        '
        Me.SoyP.BackColor = System.Drawing.SystemColors.Control
        Me.SoyP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyP.ForeColor = System.Drawing.Color.Black
        Me.SoyP.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyP.ItemHeight = 13
        Me.SoyP.Location = New System.Drawing.Point(402, 151)
        Me.SoyP.MaxDropDownItems = 15
        Me.SoyP.Name = "SoyP"
        Me.SoyP.Size = New System.Drawing.Size(98, 21)
        Me.SoyP.TabIndex = 44
        Me.SoyP.Text = "-"
        Me.SoyP.ValuesToDiscard = Nothing
        Me.SoyP.ValuesToKeep = Nothing
        Me.SoyP.valrevexDisableText = True
        Me.SoyP.valrevexDpAdditionalValue = "-"
        Me.SoyP.valrevexDpArrayIndex = 3
        Me.SoyP.valrevexDpMax = 0
        Me.SoyP.valrevexDpMin = 0
        Me.SoyP.valrevexDpName = "JvtSOY"
        Me.SoyP.valrevexGrpIndex = 1
        '
        'SoyQ
        '
        Me.SoyQ.BackColor = System.Drawing.SystemColors.Control
        Me.SoyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyQ.ForeColor = System.Drawing.Color.Black
        Me.SoyQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyQ.ItemHeight = 13
        Me.SoyQ.Location = New System.Drawing.Point(301, 151)
        Me.SoyQ.MaxDropDownItems = 15
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(98, 21)
        Me.SoyQ.TabIndex = 43
        Me.SoyQ.Text = "-"
        Me.SoyQ.ValuesToDiscard = Nothing
        Me.SoyQ.ValuesToKeep = Nothing
        Me.SoyQ.valrevexDisableText = True
        Me.SoyQ.valrevexDpAdditionalValue = "-"
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = 0
        Me.SoyQ.valrevexDpMin = 0
        Me.SoyQ.valrevexDpName = "JvtSOY"
        Me.SoyQ.valrevexGrpIndex = 1
        '
        'SoyR
        '
        Me.SoyR.BackColor = System.Drawing.SystemColors.Control
        Me.SoyR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyR.ForeColor = System.Drawing.Color.Black
        Me.SoyR.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyR.ItemHeight = 13
        Me.SoyR.Location = New System.Drawing.Point(200, 151)
        Me.SoyR.MaxDropDownItems = 15
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(98, 21)
        Me.SoyR.TabIndex = 40
        Me.SoyR.Text = "-"
        Me.SoyR.ValuesToDiscard = Nothing
        Me.SoyR.ValuesToKeep = Nothing
        Me.SoyR.valrevexDisableText = True
        Me.SoyR.valrevexDpAdditionalValue = "-"
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = 0
        Me.SoyR.valrevexDpMin = 0
        Me.SoyR.valrevexDpName = "JvtSOY"
        Me.SoyR.valrevexGrpIndex = 1
        '
        'SoyS
        '
        Me.SoyS.BackColor = System.Drawing.SystemColors.Control
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyS.ItemHeight = 13
        Me.SoyS.Location = New System.Drawing.Point(99, 151)
        Me.SoyS.MaxDropDownItems = 15
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(98, 21)
        Me.SoyS.TabIndex = 41
        Me.SoyS.Text = "-"
        Me.SoyS.ValuesToDiscard = Nothing
        Me.SoyS.ValuesToKeep = Nothing
        Me.SoyS.valrevexDisableText = True
        Me.SoyS.valrevexDpAdditionalValue = "-"
        Me.SoyS.valrevexDpMax = 0
        Me.SoyS.valrevexDpMin = 0
        Me.SoyS.valrevexDpName = "JvtSOY"
        Me.SoyS.valrevexGrpIndex = 1
        '
        'ForceP
        '
        Me.ForceP.BackColor = System.Drawing.SystemColors.Control
        Me.ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceP.ForeColor = System.Drawing.Color.Black
        Me.ForceP.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceP.ItemHeight = 13
        Me.ForceP.Location = New System.Drawing.Point(402, 172)
        Me.ForceP.MaxDropDownItems = 15
        Me.ForceP.Name = "ForceP"
        Me.ForceP.Size = New System.Drawing.Size(98, 21)
        Me.ForceP.TabIndex = 49
        Me.ForceP.Text = "-"
        Me.ForceP.ValuesToDiscard = Nothing
        Me.ForceP.ValuesToKeep = Nothing
        Me.ForceP.valrevexDisableText = True
        Me.ForceP.valrevexDpAdditionalValue = "-"
        Me.ForceP.valrevexDpArrayIndex = 3
        Me.ForceP.valrevexDpMax = 0
        Me.ForceP.valrevexDpMin = 0
        Me.ForceP.valrevexDpName = "JvtForce"
        Me.ForceP.valrevexGrpIndex = 1
        '
        'ForceQ
        '
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Control
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(301, 172)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(98, 21)
        Me.ForceQ.TabIndex = 48
        Me.ForceQ.Text = "-"
        Me.ForceQ.ValuesToDiscard = Nothing
        Me.ForceQ.ValuesToKeep = Nothing
        Me.ForceQ.valrevexDisableText = True
        Me.ForceQ.valrevexDpAdditionalValue = "-"
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "JvtForce"
        Me.ForceQ.valrevexGrpIndex = 1
        '
        'ForceR
        '
        Me.ForceR.BackColor = System.Drawing.SystemColors.Control
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(200, 172)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(98, 21)
        Me.ForceR.TabIndex = 47
        Me.ForceR.Text = "-"
        Me.ForceR.ValuesToDiscard = Nothing
        Me.ForceR.ValuesToKeep = Nothing
        Me.ForceR.valrevexDisableText = True
        Me.ForceR.valrevexDpAdditionalValue = "-"
        Me.ForceR.valrevexDpArrayIndex = 1
        Me.ForceR.valrevexDpMax = 0
        Me.ForceR.valrevexDpMin = 0
        Me.ForceR.valrevexDpName = "JvtForce"
        Me.ForceR.valrevexGrpIndex = 1
        '
        'ForceS
        '
        Me.ForceS.BackColor = System.Drawing.SystemColors.Control
        Me.ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceS.ForeColor = System.Drawing.Color.Black
        Me.ForceS.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceS.ItemHeight = 13
        Me.ForceS.Location = New System.Drawing.Point(99, 172)
        Me.ForceS.MaxDropDownItems = 15
        Me.ForceS.Name = "ForceS"
        Me.ForceS.Size = New System.Drawing.Size(98, 21)
        Me.ForceS.TabIndex = 46
        Me.ForceS.Text = "-"
        Me.ForceS.ValuesToDiscard = Nothing
        Me.ForceS.ValuesToKeep = Nothing
        Me.ForceS.valrevexDisableText = True
        Me.ForceS.valrevexDpAdditionalValue = "-"
        Me.ForceS.valrevexDpMax = 0
        Me.ForceS.valrevexDpMin = 0
        Me.ForceS.valrevexDpName = "JvtForce"
        Me.ForceS.valrevexGrpIndex = 1
        '
        'XmtS
        '
        Me.XmtS.BackColor = System.Drawing.SystemColors.Control
        Me.XmtS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtS.ForeColor = System.Drawing.Color.Black
        Me.XmtS.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtS.ItemHeight = 13
        Me.XmtS.Location = New System.Drawing.Point(99, 193)
        Me.XmtS.MaxDropDownItems = 20
        Me.XmtS.Name = "XmtS"
        Me.XmtS.Size = New System.Drawing.Size(98, 21)
        Me.XmtS.TabIndex = 51
        Me.XmtS.Text = "-"
        Me.XmtS.ValuesToDiscard = Nothing
        Me.XmtS.ValuesToKeep = Nothing
        Me.XmtS.valrevexDisableText = True
        Me.XmtS.valrevexDpAdditionalValue = Nothing
        Me.XmtS.valrevexDpMax = 0
        Me.XmtS.valrevexDpMin = 0
        Me.XmtS.valrevexDpName = "JvtXmtByte"
        Me.XmtS.valrevexGrpIndex = 1
        '
        'XmtP
        '
        Me.XmtP.BackColor = System.Drawing.SystemColors.Control
        Me.XmtP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtP.ForeColor = System.Drawing.Color.Black
        Me.XmtP.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtP.ItemHeight = 13
        Me.XmtP.Location = New System.Drawing.Point(402, 193)
        Me.XmtP.MaxDropDownItems = 20
        Me.XmtP.Name = "XmtP"
        Me.XmtP.Size = New System.Drawing.Size(98, 21)
        Me.XmtP.TabIndex = 54
        Me.XmtP.Text = "-"
        Me.XmtP.ValuesToDiscard = Nothing
        Me.XmtP.ValuesToKeep = Nothing
        Me.XmtP.valrevexDisableText = True
        Me.XmtP.valrevexDpAdditionalValue = Nothing
        Me.XmtP.valrevexDpArrayIndex = 3
        Me.XmtP.valrevexDpMax = 0
        Me.XmtP.valrevexDpMin = 0
        Me.XmtP.valrevexDpName = "JvtXmtByte"
        Me.XmtP.valrevexGrpIndex = 1
        '
        'XmtQ
        '
        Me.XmtQ.BackColor = System.Drawing.SystemColors.Control
        Me.XmtQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtQ.ForeColor = System.Drawing.Color.Black
        Me.XmtQ.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtQ.ItemHeight = 13
        Me.XmtQ.Location = New System.Drawing.Point(301, 193)
        Me.XmtQ.MaxDropDownItems = 20
        Me.XmtQ.Name = "XmtQ"
        Me.XmtQ.Size = New System.Drawing.Size(98, 21)
        Me.XmtQ.TabIndex = 53
        Me.XmtQ.Text = "-"
        Me.XmtQ.ValuesToDiscard = Nothing
        Me.XmtQ.ValuesToKeep = Nothing
        Me.XmtQ.valrevexDisableText = True
        Me.XmtQ.valrevexDpAdditionalValue = Nothing
        Me.XmtQ.valrevexDpArrayIndex = 2
        Me.XmtQ.valrevexDpMax = 0
        Me.XmtQ.valrevexDpMin = 0
        Me.XmtQ.valrevexDpName = "JvtXmtByte"
        Me.XmtQ.valrevexGrpIndex = 1
        '
        'XmtR
        '
        Me.XmtR.BackColor = System.Drawing.SystemColors.Control
        Me.XmtR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtR.ForeColor = System.Drawing.Color.Black
        Me.XmtR.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtR.ItemHeight = 13
        Me.XmtR.Location = New System.Drawing.Point(200, 193)
        Me.XmtR.MaxDropDownItems = 20
        Me.XmtR.Name = "XmtR"
        Me.XmtR.Size = New System.Drawing.Size(98, 21)
        Me.XmtR.TabIndex = 52
        Me.XmtR.Text = "-"
        Me.XmtR.ValuesToDiscard = Nothing
        Me.XmtR.ValuesToKeep = Nothing
        Me.XmtR.valrevexDisableText = True
        Me.XmtR.valrevexDpAdditionalValue = Nothing
        Me.XmtR.valrevexDpArrayIndex = 1
        Me.XmtR.valrevexDpMax = 0
        Me.XmtR.valrevexDpMin = 0
        Me.XmtR.valrevexDpName = "JvtXmtByte"
        Me.XmtR.valrevexGrpIndex = 1
        '
        'TabChannels
        '
        Me.TabChannels.Controls.Add(Me.grbChans)
        Me.TabChannels.Controls.Add(Me.grbJvtSel1)
        Me.TabChannels.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabChannels.Location = New System.Drawing.Point(4, 23)
        Me.TabChannels.Name = "TabChannels"
        Me.TabChannels.Size = New System.Drawing.Size(517, 453)
        Me.TabChannels.TabIndex = 2
        Me.TabChannels.Text = "DS0 Channels"
        Me.TabChannels.ToolTipText = "DS0 Channel Information"
        Me.TabChannels.Visible = False
        '
        'grbChans
        '
        Me.grbChans.Controls.Add(Me.DS0ChannelsS)
        Me.grbChans.Controls.Add(Me.DS0ChannelsR)
        Me.grbChans.Controls.Add(Me.DS0ChannelsS2)
        Me.grbChans.Controls.Add(Me.DS0ChannelsR2)
        Me.grbChans.Controls.Add(Me.lblNoAssigned1)
        Me.grbChans.Controls.Add(Me.DS0ChannelsP)
        Me.grbChans.Controls.Add(Me.DS0ChannelsQ)
        Me.grbChans.Controls.Add(Me.DS0ChannelsP2)
        Me.grbChans.Controls.Add(Me.DS0ChannelsQ2)
        Me.grbChans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChans.Location = New System.Drawing.Point(25, 44)
        Me.grbChans.Name = "grbChans"
        Me.grbChans.Size = New System.Drawing.Size(443, 345)
        Me.grbChans.TabIndex = 5
        Me.grbChans.TabStop = False
        Me.grbChans.Text = "Channel Unit Information"
        '
        'DS0ChannelsS
        '
        Me.DS0ChannelsS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsS.IsSdh = False
        Me.DS0ChannelsS.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsS.Name = "DS0ChannelsS"
        Me.DS0ChannelsS.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsS.TabIndex = 97
        Me.DS0ChannelsS.valrevexGrpIndex = 3
        Me.DS0ChannelsS.Visible = False
        '
        'DS0ChannelsR
        '
        Me.DS0ChannelsR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsR.IsSdh = False
        Me.DS0ChannelsR.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsR.Name = "DS0ChannelsR"
        Me.DS0ChannelsR.PortIndex = 1
        Me.DS0ChannelsR.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsR.TabIndex = 99
        Me.DS0ChannelsR.valrevexGrpIndex = 3
        Me.DS0ChannelsR.Visible = False
        '
        'DS0ChannelsS2
        '
        Me.DS0ChannelsS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsS2.IsSdh = False
        Me.DS0ChannelsS2.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsS2.Name = "DS0ChannelsS2"
        Me.DS0ChannelsS2.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsS2.TabIndex = 97
        Me.DS0ChannelsS2.valrevexJifsNoModeGrpIndex = 3
        Me.DS0ChannelsS2.valrevexModeGrpIndex = 9
        Me.DS0ChannelsS2.Visible = False
        '
        'DS0ChannelsR2
        '
        Me.DS0ChannelsR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsR2.IsSdh = False
        Me.DS0ChannelsR2.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsR2.Name = "DS0ChannelsR2"
        Me.DS0ChannelsR2.PortIndex = 1
        Me.DS0ChannelsR2.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsR2.TabIndex = 99
        Me.DS0ChannelsR2.valrevexJifsNoModeGrpIndex = 3
        Me.DS0ChannelsR2.valrevexModeGrpIndex = 9
        Me.DS0ChannelsR2.Visible = False
        '
        'lblNoAssigned1
        '
        Me.lblNoAssigned1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned1.Location = New System.Drawing.Point(121, 156)
        Me.lblNoAssigned1.Name = "lblNoAssigned1"
        Me.lblNoAssigned1.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned1.TabIndex = 477
        Me.lblNoAssigned1.Text = "There are no ports Assigned"
        Me.lblNoAssigned1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAssigned1.Visible = False
        '
        'DS0ChannelsP
        '
        Me.DS0ChannelsP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsP.IsSdh = False
        Me.DS0ChannelsP.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsP.Name = "DS0ChannelsP"
        Me.DS0ChannelsP.PortIndex = 3
        Me.DS0ChannelsP.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsP.TabIndex = 103
        Me.DS0ChannelsP.valrevexGrpIndex = 3
        Me.DS0ChannelsP.Visible = False
        '
        'DS0ChannelsQ
        '
        Me.DS0ChannelsQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsQ.IsSdh = False
        Me.DS0ChannelsQ.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsQ.Name = "DS0ChannelsQ"
        Me.DS0ChannelsQ.PortIndex = 2
        Me.DS0ChannelsQ.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsQ.TabIndex = 101
        Me.DS0ChannelsQ.valrevexGrpIndex = 3
        Me.DS0ChannelsQ.Visible = False
        '
        'DS0ChannelsP2
        '
        Me.DS0ChannelsP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsP2.IsSdh = False
        Me.DS0ChannelsP2.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsP2.Name = "DS0ChannelsP2"
        Me.DS0ChannelsP2.PortIndex = 3
        Me.DS0ChannelsP2.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsP2.TabIndex = 103
        Me.DS0ChannelsP2.valrevexJifsNoModeGrpIndex = 3
        Me.DS0ChannelsP2.valrevexModeGrpIndex = 9
        Me.DS0ChannelsP2.Visible = False
        '
        'DS0ChannelsQ2
        '
        Me.DS0ChannelsQ2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS0ChannelsQ2.IsSdh = False
        Me.DS0ChannelsQ2.Location = New System.Drawing.Point(16, 18)
        Me.DS0ChannelsQ2.Name = "DS0ChannelsQ2"
        Me.DS0ChannelsQ2.PortIndex = 2
        Me.DS0ChannelsQ2.Size = New System.Drawing.Size(410, 306)
        Me.DS0ChannelsQ2.TabIndex = 101
        Me.DS0ChannelsQ2.valrevexJifsNoModeGrpIndex = 3
        Me.DS0ChannelsQ2.valrevexModeGrpIndex = 9
        Me.DS0ChannelsQ2.Visible = False
        '
        'grbJvtSel1
        '
        Me.grbJvtSel1.Controls.Add(Me.JvtP1)
        Me.grbJvtSel1.Controls.Add(Me.JvtQ1)
        Me.grbJvtSel1.Controls.Add(Me.JvtR1)
        Me.grbJvtSel1.Controls.Add(Me.JvtS1)
        Me.grbJvtSel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbJvtSel1.Location = New System.Drawing.Point(25, 8)
        Me.grbJvtSel1.Name = "grbJvtSel1"
        Me.grbJvtSel1.Size = New System.Drawing.Size(443, 32)
        Me.grbJvtSel1.TabIndex = 4
        Me.grbJvtSel1.TabStop = False
        Me.grbJvtSel1.Text = "JVT"
        '
        'JvtP1
        '
        Me.JvtP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtP1.Location = New System.Drawing.Point(340, 8)
        Me.JvtP1.Name = "JvtP1"
        Me.JvtP1.Size = New System.Drawing.Size(62, 22)
        Me.JvtP1.TabIndex = 102
        Me.JvtP1.TabStop = True
        Me.JvtP1.Text = "JVT-P"
        '
        'JvtQ1
        '
        Me.JvtQ1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtQ1.Location = New System.Drawing.Point(240, 8)
        Me.JvtQ1.Name = "JvtQ1"
        Me.JvtQ1.Size = New System.Drawing.Size(62, 22)
        Me.JvtQ1.TabIndex = 100
        Me.JvtQ1.TabStop = True
        Me.JvtQ1.Text = "JVT-Q"
        '
        'JvtR1
        '
        Me.JvtR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtR1.Location = New System.Drawing.Point(140, 8)
        Me.JvtR1.Name = "JvtR1"
        Me.JvtR1.Size = New System.Drawing.Size(62, 22)
        Me.JvtR1.TabIndex = 98
        Me.JvtR1.TabStop = True
        Me.JvtR1.Text = "JVT-R"
        '
        'JvtS1
        '
        Me.JvtS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtS1.Location = New System.Drawing.Point(40, 8)
        Me.JvtS1.Name = "JvtS1"
        Me.JvtS1.Size = New System.Drawing.Size(62, 22)
        Me.JvtS1.TabIndex = 96
        Me.JvtS1.TabStop = True
        Me.JvtS1.Text = "JVT-S"
        '
        'TabTieData
        '
        Me.TabTieData.Controls.Add(Me.lblNoTie)
        Me.TabTieData.Controls.Add(Me.grbTie)
        Me.TabTieData.Location = New System.Drawing.Point(4, 23)
        Me.TabTieData.Name = "TabTieData"
        Me.TabTieData.Size = New System.Drawing.Size(517, 453)
        Me.TabTieData.TabIndex = 4
        Me.TabTieData.Text = "Tie Info"
        Me.TabTieData.ToolTipText = "TIE Connection Information"
        '
        'lblNoTie
        '
        Me.lblNoTie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoTie.Location = New System.Drawing.Point(131, 178)
        Me.lblNoTie.Name = "lblNoTie"
        Me.lblNoTie.Size = New System.Drawing.Size(230, 13)
        Me.lblNoTie.TabIndex = 103
        Me.lblNoTie.Text = "There are no Tie connectons"
        Me.lblNoTie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoTie.Visible = False
        '
        'grbTie
        '
        Me.grbTie.Controls.Add(Me.FarVtP)
        Me.grbTie.Controls.Add(Me.FarVtQ)
        Me.grbTie.Controls.Add(Me.FarVtR)
        Me.grbTie.Controls.Add(Me.lblFarVT)
        Me.grbTie.Controls.Add(Me.FarVtS)
        Me.grbTie.Controls.Add(Me.FarSpeP)
        Me.grbTie.Controls.Add(Me.FarSpeQ)
        Me.grbTie.Controls.Add(Me.FarSpeR)
        Me.grbTie.Controls.Add(Me.lblFarSpe)
        Me.grbTie.Controls.Add(Me.FarSpeS)
        Me.grbTie.Controls.Add(Me.TieCableP)
        Me.grbTie.Controls.Add(Me.TieCableQ)
        Me.grbTie.Controls.Add(Me.TieCableR)
        Me.grbTie.Controls.Add(Me.TieCableS)
        Me.grbTie.Controls.Add(Me.lblTieCable)
    End Sub

#End Region

End Class
