Partial Class T1E1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Output5.Location = New System.Drawing.Point(418, 68)
        Output5.Name = "Output5"
        Output5.Size = New System.Drawing.Size(80, 18)
        Output5.TabIndex = 25
        Output5.Text = "-"
        Output5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Output5.valrevexDisableBackColor = False
        Output5.valrevexDisableText = False
        Output5.valrevexDpArrayIndex = 4
        Output5.valrevexDpName = "Output"
        Output5.valrevexGrpIndex = 1
        '
        'PortSlot4
        '
        Me.PortSlot4.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlot4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlot4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot4.ForeColor = System.Drawing.Color.Black
        Me.PortSlot4.FormatToType = valrevexComboBox.FormatType.None
        Me.PortSlot4.ItemHeight = 13
        Me.PortSlot4.Location = New System.Drawing.Point(337, 104)
        Me.PortSlot4.MaxDropDownItems = 15
        Me.PortSlot4.Name = "PortSlot4"
        Me.PortSlot4.Size = New System.Drawing.Size(80, 21)
        Me.PortSlot4.TabIndex = 40
        Me.PortSlot4.ValuesToDiscard = Nothing
        Me.PortSlot4.ValuesToKeep = Nothing
        Me.PortSlot4.valrevexDisableText = False
        Me.PortSlot4.valrevexDpAdditionalValue = ""
        Me.PortSlot4.valrevexDpArrayIndex = 3
        Me.PortSlot4.valrevexDpMax = 7
        Me.PortSlot4.valrevexDpMin = 1
        Me.PortSlot4.valrevexDpName = "JvtSlot"
        Me.PortSlot4.valrevexGrpIndex = 1
        '
        'PortSlot3
        '
        Me.PortSlot3.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlot3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlot3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot3.ForeColor = System.Drawing.Color.Black
        Me.PortSlot3.FormatToType = valrevexComboBox.FormatType.None
        Me.PortSlot3.ItemHeight = 13
        Me.PortSlot3.Location = New System.Drawing.Point(256, 104)
        Me.PortSlot3.MaxDropDownItems = 15
        Me.PortSlot3.Name = "PortSlot3"
        Me.PortSlot3.Size = New System.Drawing.Size(80, 21)
        Me.PortSlot3.TabIndex = 39
        Me.PortSlot3.ValuesToDiscard = Nothing
        Me.PortSlot3.ValuesToKeep = Nothing
        Me.PortSlot3.valrevexDisableText = False
        Me.PortSlot3.valrevexDpAdditionalValue = ""
        Me.PortSlot3.valrevexDpArrayIndex = 2
        Me.PortSlot3.valrevexDpMax = 7
        Me.PortSlot3.valrevexDpMin = 1
        Me.PortSlot3.valrevexDpName = "JvtSlot"
        Me.PortSlot3.valrevexGrpIndex = 1
        '
        'PortSlot2
        '
        Me.PortSlot2.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlot2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlot2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot2.ForeColor = System.Drawing.Color.Black
        Me.PortSlot2.FormatToType = valrevexComboBox.FormatType.None
        Me.PortSlot2.ItemHeight = 13
        Me.PortSlot2.Location = New System.Drawing.Point(175, 104)
        Me.PortSlot2.MaxDropDownItems = 15
        Me.PortSlot2.Name = "PortSlot2"
        Me.PortSlot2.Size = New System.Drawing.Size(80, 21)
        Me.PortSlot2.TabIndex = 38
        Me.PortSlot2.ValuesToDiscard = Nothing
        Me.PortSlot2.ValuesToKeep = Nothing
        Me.PortSlot2.valrevexDisableText = False
        Me.PortSlot2.valrevexDpAdditionalValue = ""
        Me.PortSlot2.valrevexDpArrayIndex = 1
        Me.PortSlot2.valrevexDpMax = 7
        Me.PortSlot2.valrevexDpMin = 1
        Me.PortSlot2.valrevexDpName = "JvtSlot"
        Me.PortSlot2.valrevexGrpIndex = 1
        '
        'PortSlot1
        '
        Me.PortSlot1.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlot1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlot1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot1.ForeColor = System.Drawing.Color.Black
        Me.PortSlot1.FormatToType = valrevexComboBox.FormatType.None
        Me.PortSlot1.ItemHeight = 13
        Me.PortSlot1.Location = New System.Drawing.Point(94, 104)
        Me.PortSlot1.MaxDropDownItems = 15
        Me.PortSlot1.Name = "PortSlot1"
        Me.PortSlot1.Size = New System.Drawing.Size(80, 21)
        Me.PortSlot1.TabIndex = 37
        Me.PortSlot1.ValuesToDiscard = Nothing
        Me.PortSlot1.ValuesToKeep = Nothing
        Me.PortSlot1.valrevexDisableText = False
        Me.PortSlot1.valrevexDpAdditionalValue = ""
        Me.PortSlot1.valrevexDpMax = 7
        Me.PortSlot1.valrevexDpMin = 1
        Me.PortSlot1.valrevexDpName = "JvtSlot"
        Me.PortSlot1.valrevexGrpIndex = 1
        '
        'btnClearAll
        '
        Me.btnClearAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnClearAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClearAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnClearAll.ForeColor = System.Drawing.Color.Black
        Me.btnClearAll.Location = New System.Drawing.Point(332, 327)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearAll.Size = New System.Drawing.Size(97, 21)
        Me.btnClearAll.TabIndex = 124
        Me.btnClearAll.Text = "Clear CV Counts"
        Me.btnClearAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClearAll.UseVisualStyleBackColor = False
        Me.btnClearAll.valrevexAllowCheckedWhenDisabled = False
        Me.btnClearAll.valrevexDisableBackColor = False
        Me.btnClearAll.valrevexDisableText = False
        Me.btnClearAll.valrevexDpName = "rstBip2All"
        Me.btnClearAll.valrevexGrpIndex = 1
        '
        'Priority4
        '
        Me.Priority4.BackColor = System.Drawing.SystemColors.Window
        Me.Priority4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority4.ForeColor = System.Drawing.Color.Black
        Me.Priority4.FormatToType = valrevexComboBox.FormatType.None
        Me.Priority4.ItemHeight = 13
        Me.Priority4.Location = New System.Drawing.Point(337, 125)
        Me.Priority4.MaxDropDownItems = 15
        Me.Priority4.Name = "Priority4"
        Me.Priority4.Size = New System.Drawing.Size(80, 21)
        Me.Priority4.TabIndex = 48
        Me.Priority4.ValuesToDiscard = Nothing
        Me.Priority4.ValuesToKeep = Nothing
        Me.Priority4.valrevexDisableText = False
        Me.Priority4.valrevexDpAdditionalValue = ""
        Me.Priority4.valrevexDpArrayIndex = 3
        Me.Priority4.valrevexDpMax = 0
        Me.Priority4.valrevexDpMin = 0
        Me.Priority4.valrevexDpName = "JvtPriority"
        Me.Priority4.valrevexGrpIndex = 1
        '
        'Soy4
        '
        Me.Soy4.BackColor = System.Drawing.SystemColors.Window
        Me.Soy4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy4.ForeColor = System.Drawing.Color.Black
        Me.Soy4.FormatToType = valrevexComboBox.FormatType.None
        Me.Soy4.ItemHeight = 13
        Me.Soy4.Location = New System.Drawing.Point(337, 146)
        Me.Soy4.MaxDropDownItems = 15
        Me.Soy4.Name = "Soy4"
        Me.Soy4.Size = New System.Drawing.Size(80, 21)
        Me.Soy4.TabIndex = 56
        Me.Soy4.ValuesToDiscard = Nothing
        Me.Soy4.ValuesToKeep = Nothing
        Me.Soy4.valrevexDisableText = False
        Me.Soy4.valrevexDpAdditionalValue = ""
        Me.Soy4.valrevexDpArrayIndex = 3
        Me.Soy4.valrevexDpMax = 0
        Me.Soy4.valrevexDpMin = 0
        Me.Soy4.valrevexDpName = "JvtSOY"
        Me.Soy4.valrevexGrpIndex = 1
        '
        'Force4
        '
        Me.Force4.BackColor = System.Drawing.SystemColors.Window
        Me.Force4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force4.ForeColor = System.Drawing.Color.Black
        Me.Force4.FormatToType = valrevexComboBox.FormatType.None
        Me.Force4.ItemHeight = 13
        Me.Force4.Location = New System.Drawing.Point(337, 167)
        Me.Force4.MaxDropDownItems = 15
        Me.Force4.Name = "Force4"
        Me.Force4.Size = New System.Drawing.Size(80, 21)
        Me.Force4.TabIndex = 64
        Me.Force4.ValuesToDiscard = Nothing
        Me.Force4.ValuesToKeep = Nothing
        Me.Force4.valrevexDisableText = False
        Me.Force4.valrevexDpAdditionalValue = "-"
        Me.Force4.valrevexDpArrayIndex = 3
        Me.Force4.valrevexDpMax = 0
        Me.Force4.valrevexDpMin = 0
        Me.Force4.valrevexDpName = "JvtForce"
        Me.Force4.valrevexGrpIndex = 1
        '
        'Xmt4
        '
        Me.Xmt4.BackColor = System.Drawing.SystemColors.Window
        Me.Xmt4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Xmt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xmt4.ForeColor = System.Drawing.Color.Black
        Me.Xmt4.FormatToType = valrevexComboBox.FormatType.None
        Me.Xmt4.ItemHeight = 13
        Me.Xmt4.Location = New System.Drawing.Point(337, 188)
        Me.Xmt4.MaxDropDownItems = 20
        Me.Xmt4.Name = "Xmt4"
        Me.Xmt4.Size = New System.Drawing.Size(80, 21)
        Me.Xmt4.TabIndex = 72
        Me.Xmt4.ValuesToDiscard = Nothing
        Me.Xmt4.ValuesToKeep = Nothing
        Me.Xmt4.valrevexDisableText = False
        Me.Xmt4.valrevexDpAdditionalValue = Nothing
        Me.Xmt4.valrevexDpMax = 0
        Me.Xmt4.valrevexDpMin = 0
        Me.Xmt4.valrevexDpName = "JvtXmtByte4"
        Me.Xmt4.valrevexGrpIndex = 1
        '
        'Rcv4
        '
        Me.Rcv4.BackColor = System.Drawing.SystemColors.Control
        Me.Rcv4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rcv4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rcv4.ForeColor = System.Drawing.Color.Black
        Me.Rcv4.FormatToType = valrevexLabel.FormatType.None
        Me.Rcv4.Location = New System.Drawing.Point(337, 209)
        Me.Rcv4.Name = "Rcv4"
        Me.Rcv4.Size = New System.Drawing.Size(80, 18)
        Me.Rcv4.TabIndex = 80
        Me.Rcv4.Text = "-"
        Me.Rcv4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rcv4.valrevexDisableBackColor = False
        Me.Rcv4.valrevexDisableText = False
        Me.Rcv4.valrevexDpName = "JvtRcvByte4"
        Me.Rcv4.valrevexGrpIndex = 1
        '
        'LocCnt4
        '
        Me.LocCnt4.BackColor = System.Drawing.SystemColors.Control
        Me.LocCnt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCnt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCnt4.ForeColor = System.Drawing.Color.Black
        Me.LocCnt4.FormatToType = valrevexLabel.FormatType.None
        Me.LocCnt4.Location = New System.Drawing.Point(337, 227)
        Me.LocCnt4.Name = "LocCnt4"
        Me.LocCnt4.Size = New System.Drawing.Size(80, 18)
        Me.LocCnt4.TabIndex = 88
        Me.LocCnt4.Text = "-"
        Me.LocCnt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCnt4.valrevexDisableBackColor = False
        Me.LocCnt4.valrevexDisableText = False
        Me.LocCnt4.valrevexDpArrayIndex = 3
        Me.LocCnt4.valrevexDpName = "Bip2Count"
        Me.LocCnt4.valrevexGrpIndex = 1
        '
        'LocBer4
        '
        Me.LocBer4.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer4.ForeColor = System.Drawing.Color.Black
        Me.LocBer4.FormatToType = valrevexLabel.FormatType.None
        Me.LocBer4.Location = New System.Drawing.Point(337, 245)
        Me.LocBer4.Name = "LocBer4"
        Me.LocBer4.Size = New System.Drawing.Size(80, 18)
        Me.LocBer4.TabIndex = 96
        Me.LocBer4.Text = "-"
        Me.LocBer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer4.valrevexDisableBackColor = False
        Me.LocBer4.valrevexDisableText = False
        Me.LocBer4.valrevexDpArrayIndex = 3
        Me.LocBer4.valrevexDpName = "Bip2Ber"
        Me.LocBer4.valrevexGrpIndex = 1
        '
        'Thresh4
        '
        Me.Thresh4.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh4.ForeColor = System.Drawing.Color.Black
        Me.Thresh4.FormatToType = valrevexComboBox.FormatType.None
        Me.Thresh4.ItemHeight = 13
        Me.Thresh4.Location = New System.Drawing.Point(337, 263)
        Me.Thresh4.MaxDropDownItems = 15
        Me.Thresh4.Name = "Thresh4"
        Me.Thresh4.Size = New System.Drawing.Size(80, 21)
        Me.Thresh4.TabIndex = 104
        Me.Thresh4.ValuesToDiscard = Nothing
        Me.Thresh4.ValuesToKeep = Nothing
        Me.Thresh4.valrevexDisableText = False
        Me.Thresh4.valrevexDpAdditionalValue = "-"
        Me.Thresh4.valrevexDpArrayIndex = 3
        Me.Thresh4.valrevexDpMax = 0
        Me.Thresh4.valrevexDpMin = 0
        Me.Thresh4.valrevexDpName = "Bip2Threshold"
        Me.Thresh4.valrevexGrpIndex = 1
        '
        'FarCnt4
        '
        Me.FarCnt4.BackColor = System.Drawing.SystemColors.Control
        Me.FarCnt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCnt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCnt4.ForeColor = System.Drawing.Color.Black
        Me.FarCnt4.FormatToType = valrevexLabel.FormatType.None
        Me.FarCnt4.Location = New System.Drawing.Point(337, 285)
        Me.FarCnt4.Name = "FarCnt4"
        Me.FarCnt4.Size = New System.Drawing.Size(80, 18)
        Me.FarCnt4.TabIndex = 112
        Me.FarCnt4.Text = "-"
        Me.FarCnt4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCnt4.valrevexDisableBackColor = False
        Me.FarCnt4.valrevexDisableText = False
        Me.FarCnt4.valrevexDpArrayIndex = 3
        Me.FarCnt4.valrevexDpName = "Bip2FebeCount"
        Me.FarCnt4.valrevexGrpIndex = 1
        '
        'FarBer4
        '
        Me.FarBer4.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer4.ForeColor = System.Drawing.Color.Black
        Me.FarBer4.FormatToType = valrevexLabel.FormatType.None
        Me.FarBer4.Location = New System.Drawing.Point(337, 303)
        Me.FarBer4.Name = "FarBer4"
        Me.FarBer4.Size = New System.Drawing.Size(80, 18)
        Me.FarBer4.TabIndex = 120
        Me.FarBer4.Text = "-"
        Me.FarBer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer4.valrevexDisableBackColor = False
        Me.FarBer4.valrevexDisableText = False
        Me.FarBer4.valrevexDpArrayIndex = 3
        Me.FarBer4.valrevexDpName = "Bip2Feber"
        Me.FarBer4.valrevexGrpIndex = 1
        '
        'FarCnt3
        '
        Me.FarCnt3.BackColor = System.Drawing.SystemColors.Control
        Me.FarCnt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCnt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCnt3.ForeColor = System.Drawing.Color.Black
        Me.FarCnt3.FormatToType = valrevexLabel.FormatType.None
        Me.FarCnt3.Location = New System.Drawing.Point(256, 285)
        Me.FarCnt3.Name = "FarCnt3"
        Me.FarCnt3.Size = New System.Drawing.Size(80, 18)
        Me.FarCnt3.TabIndex = 111
        Me.FarCnt3.Text = "-"
        Me.FarCnt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCnt3.valrevexDisableBackColor = False
        Me.FarCnt3.valrevexDisableText = False
        Me.FarCnt3.valrevexDpArrayIndex = 2
        Me.FarCnt3.valrevexDpName = "Bip2FebeCount"
        Me.FarCnt3.valrevexGrpIndex = 1
        '
        'FarCnt2
        '
        Me.FarCnt2.BackColor = System.Drawing.SystemColors.Control
        Me.FarCnt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCnt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCnt2.ForeColor = System.Drawing.Color.Black
        Me.FarCnt2.FormatToType = valrevexLabel.FormatType.None
        Me.FarCnt2.Location = New System.Drawing.Point(175, 285)
        Me.FarCnt2.Name = "FarCnt2"
        Me.FarCnt2.Size = New System.Drawing.Size(80, 18)
        Me.FarCnt2.TabIndex = 110
        Me.FarCnt2.Text = "-"
        Me.FarCnt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCnt2.valrevexDisableBackColor = False
        Me.FarCnt2.valrevexDisableText = False
        Me.FarCnt2.valrevexDpArrayIndex = 1
        Me.FarCnt2.valrevexDpName = "Bip2FebeCount"
        Me.FarCnt2.valrevexGrpIndex = 1
        '
        'FarCnt1
        '
        Me.FarCnt1.BackColor = System.Drawing.SystemColors.Control
        Me.FarCnt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCnt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCnt1.ForeColor = System.Drawing.Color.Black
        Me.FarCnt1.FormatToType = valrevexLabel.FormatType.None
        Me.FarCnt1.Location = New System.Drawing.Point(94, 285)
        Me.FarCnt1.Name = "FarCnt1"
        Me.FarCnt1.Size = New System.Drawing.Size(80, 18)
        Me.FarCnt1.TabIndex = 109
        Me.FarCnt1.Text = "-"
        Me.FarCnt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCnt1.valrevexDisableBackColor = False
        Me.FarCnt1.valrevexDisableText = False
        Me.FarCnt1.valrevexDpName = "Bip2FebeCount"
        Me.FarCnt1.valrevexGrpIndex = 1
        '
        'FarBer3
        '
        Me.FarBer3.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer3.ForeColor = System.Drawing.Color.Black
        Me.FarBer3.FormatToType = valrevexLabel.FormatType.None
        Me.FarBer3.Location = New System.Drawing.Point(256, 303)
        Me.FarBer3.Name = "FarBer3"
        Me.FarBer3.Size = New System.Drawing.Size(80, 18)
        Me.FarBer3.TabIndex = 119
        Me.FarBer3.Text = "-"
        Me.FarBer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer3.valrevexDisableBackColor = False
        Me.FarBer3.valrevexDisableText = False
        Me.FarBer3.valrevexDpArrayIndex = 2
        Me.FarBer3.valrevexDpName = "Bip2Feber"
        Me.FarBer3.valrevexGrpIndex = 1
        '
        'FarBer2
        '
        Me.FarBer2.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer2.ForeColor = System.Drawing.Color.Black
        Me.FarBer2.FormatToType = valrevexLabel.FormatType.None
        Me.FarBer2.Location = New System.Drawing.Point(175, 303)
        Me.FarBer2.Name = "FarBer2"
        Me.FarBer2.Size = New System.Drawing.Size(80, 18)
        Me.FarBer2.TabIndex = 118
        Me.FarBer2.Text = "-"
        Me.FarBer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer2.valrevexDisableBackColor = False
        Me.FarBer2.valrevexDisableText = False
        Me.FarBer2.valrevexDpArrayIndex = 1
        Me.FarBer2.valrevexDpName = "Bip2Feber"
        Me.FarBer2.valrevexGrpIndex = 1
        '
        'FarBer1
        '
        Me.FarBer1.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer1.ForeColor = System.Drawing.Color.Black
        Me.FarBer1.FormatToType = valrevexLabel.FormatType.None
        Me.FarBer1.Location = New System.Drawing.Point(94, 303)
        Me.FarBer1.Name = "FarBer1"
        Me.FarBer1.Size = New System.Drawing.Size(80, 18)
        Me.FarBer1.TabIndex = 117
        Me.FarBer1.Text = "-"
        Me.FarBer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer1.valrevexDisableBackColor = False
        Me.FarBer1.valrevexDisableText = False
        Me.FarBer1.valrevexDpName = "Bip2Feber"
        Me.FarBer1.valrevexGrpIndex = 1
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(6, 303)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(88, 18)
        Me.lblFarBer.TabIndex = 116
        Me.lblFarBer.Text = "Far BER"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblFarCV
        '
        Me.lblFarCV.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCV.Location = New System.Drawing.Point(6, 285)
        Me.lblFarCV.Name = "lblFarCV"
        Me.lblFarCV.Size = New System.Drawing.Size(88, 18)
        Me.lblFarCV.TabIndex = 108
        Me.lblFarCV.Text = "Far CV Count"
        Me.lblFarCV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarCV.valrevexDpName = "Bip2FebeCount"
        Me.lblFarCV.valrevexGrpIndex = 1
        '
        'lblRTest
        '
        Me.lblRTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTest.Location = New System.Drawing.Point(6, 209)
        Me.lblRTest.Name = "lblRTest"
        Me.lblRTest.Size = New System.Drawing.Size(88, 18)
        Me.lblRTest.TabIndex = 76
        Me.lblRTest.Text = "Rcv Test Byte"
        Me.lblRTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRTest.valrevexDpName = "JvtRcvByte1"
        Me.lblRTest.valrevexGrpIndex = 1
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 146)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(88, 21)
        Me.lblSoy.TabIndex = 52
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "JvtSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'lblVtTu
        '
        Me.lblVtTu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtTu.Location = New System.Drawing.Point(6, 86)
        Me.lblVtTu.Name = "lblVtTu"
        Me.lblVtTu.Size = New System.Drawing.Size(88, 18)
        Me.lblVtTu.TabIndex = 28
        Me.lblVtTu.Text = "VT/TU-12#"
        Me.lblVtTu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVtTu.valrevexDpName = "JvtVt"
        Me.lblVtTu.valrevexGrpIndex = 1
        '
        'lblT1E1Main_4
        '
        Me.lblT1E1Main_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Main_4.Location = New System.Drawing.Point(335, 11)
        Me.lblT1E1Main_4.Name = "lblT1E1Main_4"
        Me.lblT1E1Main_4.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Main_4.TabIndex = 8
        Me.lblT1E1Main_4.Text = "T1/E1 #4"
        Me.lblT1E1Main_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Main_3
        '
        Me.lblT1E1Main_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Main_3.Location = New System.Drawing.Point(255, 11)
        Me.lblT1E1Main_3.Name = "lblT1E1Main_3"
        Me.lblT1E1Main_3.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Main_3.TabIndex = 7
        Me.lblT1E1Main_3.Text = "T1/E1 #3"
        Me.lblT1E1Main_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Main_2
        '
        Me.lblT1E1Main_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Main_2.Location = New System.Drawing.Point(175, 11)
        Me.lblT1E1Main_2.Name = "lblT1E1Main_2"
        Me.lblT1E1Main_2.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Main_2.TabIndex = 6
        Me.lblT1E1Main_2.Text = "T1/E1 #2"
        Me.lblT1E1Main_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1E1Main_1
        '
        Me.lblT1E1Main_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Main_1.Location = New System.Drawing.Point(95, 11)
        Me.lblT1E1Main_1.Name = "lblT1E1Main_1"
        Me.lblT1E1Main_1.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Main_1.TabIndex = 5
        Me.lblT1E1Main_1.Text = "T1/E1 #1"
        Me.lblT1E1Main_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtTu4
        '
        Me.VtTu4.BackColor = System.Drawing.SystemColors.Control
        Me.VtTu4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtTu4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTu4.ForeColor = System.Drawing.Color.Black
        Me.VtTu4.FormatToType = valrevexLabel.FormatType.None
        Me.VtTu4.Location = New System.Drawing.Point(337, 86)
        Me.VtTu4.Name = "VtTu4"
        Me.VtTu4.Size = New System.Drawing.Size(80, 18)
        Me.VtTu4.TabIndex = 32
        Me.VtTu4.Text = "-"
        Me.VtTu4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtTu4.valrevexDisableBackColor = False
        Me.VtTu4.valrevexDisableText = False
        Me.VtTu4.valrevexDpArrayIndex = 3
        Me.VtTu4.valrevexDpName = "JvtVt"
        Me.VtTu4.valrevexGrpIndex = 1
        '
        'Status4
        '
        Me.Status4.BackColor = System.Drawing.SystemColors.Control
        Me.Status4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status4.ForeColor = System.Drawing.Color.Black
        Me.Status4.FormatToType = valrevexLabel.FormatType.None
        Me.Status4.Location = New System.Drawing.Point(337, 50)
        Me.Status4.Name = "Status4"
        Me.Status4.Size = New System.Drawing.Size(80, 18)
        Me.Status4.TabIndex = 16
        Me.Status4.Text = "-"
        Me.Status4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status4.valrevexDisableBackColor = False
        Me.Status4.valrevexDisableText = False
        Me.Status4.valrevexDpArrayIndex = 3
        Me.Status4.valrevexDpName = "VtTuStatus"
        Me.Status4.valrevexGrpIndex = 1
        '
        'Output4
        '
        Me.Output4.BackColor = System.Drawing.SystemColors.Control
        Me.Output4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Output4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output4.ForeColor = System.Drawing.Color.Black
        Me.Output4.FormatToType = valrevexLabel.FormatType.None
        Me.Output4.Location = New System.Drawing.Point(337, 68)
        Me.Output4.Name = "Output4"
        Me.Output4.Size = New System.Drawing.Size(80, 18)
        Me.Output4.TabIndex = 24
        Me.Output4.Text = "-"
        Me.Output4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Output4.valrevexDisableBackColor = False
        Me.Output4.valrevexDisableText = False
        Me.Output4.valrevexDpArrayIndex = 3
        Me.Output4.valrevexDpName = "Output"
        Me.Output4.valrevexGrpIndex = 1
        '
        'VtTu3
        '
        Me.VtTu3.BackColor = System.Drawing.SystemColors.Control
        Me.VtTu3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtTu3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTu3.ForeColor = System.Drawing.Color.Black
        Me.VtTu3.FormatToType = valrevexLabel.FormatType.None
        Me.VtTu3.Location = New System.Drawing.Point(256, 86)
        Me.VtTu3.Name = "VtTu3"
        Me.VtTu3.Size = New System.Drawing.Size(80, 18)
        Me.VtTu3.TabIndex = 31
        Me.VtTu3.Text = "-"
        Me.VtTu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtTu3.valrevexDisableBackColor = False
        Me.VtTu3.valrevexDisableText = False
        Me.VtTu3.valrevexDpArrayIndex = 2
        Me.VtTu3.valrevexDpName = "JvtVt"
        Me.VtTu3.valrevexGrpIndex = 1
        '
        'Thresh3
        '
        Me.Thresh3.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh3.ForeColor = System.Drawing.Color.Black
        Me.Thresh3.FormatToType = valrevexComboBox.FormatType.None
        Me.Thresh3.ItemHeight = 13
        Me.Thresh3.Location = New System.Drawing.Point(256, 263)
        Me.Thresh3.MaxDropDownItems = 15
        Me.Thresh3.Name = "Thresh3"
        Me.Thresh3.Size = New System.Drawing.Size(80, 21)
        Me.Thresh3.TabIndex = 103
        Me.Thresh3.ValuesToDiscard = Nothing
        Me.Thresh3.ValuesToKeep = Nothing
        Me.Thresh3.valrevexDisableText = False
        Me.Thresh3.valrevexDpAdditionalValue = "-"
        Me.Thresh3.valrevexDpArrayIndex = 2
        Me.Thresh3.valrevexDpMax = 0
        Me.Thresh3.valrevexDpMin = 0
        Me.Thresh3.valrevexDpName = "Bip2Threshold"
        Me.Thresh3.valrevexGrpIndex = 1
        '
        'LocCnt3
        '
        Me.LocCnt3.BackColor = System.Drawing.SystemColors.Control
        Me.LocCnt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCnt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCnt3.ForeColor = System.Drawing.Color.Black
        Me.LocCnt3.FormatToType = valrevexLabel.FormatType.None
        Me.LocCnt3.Location = New System.Drawing.Point(256, 227)
        Me.LocCnt3.Name = "LocCnt3"
        Me.LocCnt3.Size = New System.Drawing.Size(80, 18)
        Me.LocCnt3.TabIndex = 87
        Me.LocCnt3.Text = "-"
        Me.LocCnt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCnt3.valrevexDisableBackColor = False
        Me.LocCnt3.valrevexDisableText = False
        Me.LocCnt3.valrevexDpArrayIndex = 2
        Me.LocCnt3.valrevexDpName = "Bip2Count"
        Me.LocCnt3.valrevexGrpIndex = 1
        '
        'LocBer3
        '
        Me.LocBer3.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer3.ForeColor = System.Drawing.Color.Black
        Me.LocBer3.FormatToType = valrevexLabel.FormatType.None
        Me.LocBer3.Location = New System.Drawing.Point(256, 245)
        Me.LocBer3.Name = "LocBer3"
        Me.LocBer3.Size = New System.Drawing.Size(80, 18)
        Me.LocBer3.TabIndex = 95
        Me.LocBer3.Text = "-"
        Me.LocBer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer3.valrevexDisableBackColor = False
        Me.LocBer3.valrevexDisableText = False
        Me.LocBer3.valrevexDpArrayIndex = 2
        Me.LocBer3.valrevexDpName = "Bip2Ber"
        Me.LocBer3.valrevexGrpIndex = 1
        '
        'Status3
        '
        Me.Status3.BackColor = System.Drawing.SystemColors.Control
        Me.Status3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status3.ForeColor = System.Drawing.Color.Black
        Me.Status3.FormatToType = valrevexLabel.FormatType.None
        Me.Status3.Location = New System.Drawing.Point(256, 50)
        Me.Status3.Name = "Status3"
        Me.Status3.Size = New System.Drawing.Size(80, 18)
        Me.Status3.TabIndex = 15
        Me.Status3.Text = "-"
        Me.Status3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status3.valrevexDisableBackColor = False
        Me.Status3.valrevexDisableText = False
        Me.Status3.valrevexDpArrayIndex = 2
        Me.Status3.valrevexDpName = "VtTuStatus"
        Me.Status3.valrevexGrpIndex = 1
        '
        'Output3
        '
        Me.Output3.BackColor = System.Drawing.SystemColors.Control
        Me.Output3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Output3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output3.ForeColor = System.Drawing.Color.Black
        Me.Output3.FormatToType = valrevexLabel.FormatType.None
        Me.Output3.Location = New System.Drawing.Point(256, 68)
        Me.Output3.Name = "Output3"
        Me.Output3.Size = New System.Drawing.Size(80, 18)
        Me.Output3.TabIndex = 23
        Me.Output3.Text = "-"
        Me.Output3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Output3.valrevexDisableBackColor = False
        Me.Output3.valrevexDisableText = False
        Me.Output3.valrevexDpArrayIndex = 2
        Me.Output3.valrevexDpName = "Output"
        Me.Output3.valrevexGrpIndex = 1
        '
        'Rcv3
        '
        Me.Rcv3.BackColor = System.Drawing.SystemColors.Control
        Me.Rcv3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rcv3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rcv3.ForeColor = System.Drawing.Color.Black
        Me.Rcv3.FormatToType = valrevexLabel.FormatType.None
        Me.Rcv3.Location = New System.Drawing.Point(256, 209)
        Me.Rcv3.Name = "Rcv3"
        Me.Rcv3.Size = New System.Drawing.Size(80, 18)
        Me.Rcv3.TabIndex = 79
        Me.Rcv3.Text = "-"
        Me.Rcv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rcv3.valrevexDisableBackColor = False
        Me.Rcv3.valrevexDisableText = False
        Me.Rcv3.valrevexDpName = "JvtRcvByte3"
        Me.Rcv3.valrevexGrpIndex = 1
        '
        'Priority3
        '
        Me.Priority3.BackColor = System.Drawing.SystemColors.Window
        Me.Priority3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority3.ForeColor = System.Drawing.Color.Black
        Me.Priority3.FormatToType = valrevexComboBox.FormatType.None
        Me.Priority3.ItemHeight = 13
        Me.Priority3.Location = New System.Drawing.Point(256, 125)
        Me.Priority3.MaxDropDownItems = 15
        Me.Priority3.Name = "Priority3"
        Me.Priority3.Size = New System.Drawing.Size(80, 21)
        Me.Priority3.TabIndex = 47
        Me.Priority3.ValuesToDiscard = Nothing
        Me.Priority3.ValuesToKeep = Nothing
        Me.Priority3.valrevexDisableText = False
        Me.Priority3.valrevexDpAdditionalValue = ""
        Me.Priority3.valrevexDpArrayIndex = 2
        Me.Priority3.valrevexDpMax = 0
        Me.Priority3.valrevexDpMin = 0
        Me.Priority3.valrevexDpName = "JvtPriority"
        Me.Priority3.valrevexGrpIndex = 1
        '
        'VtTu2
        '
        Me.VtTu2.BackColor = System.Drawing.SystemColors.Control
        Me.VtTu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtTu2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTu2.ForeColor = System.Drawing.Color.Black
        Me.VtTu2.FormatToType = valrevexLabel.FormatType.None
        Me.VtTu2.Location = New System.Drawing.Point(175, 86)
        Me.VtTu2.Name = "VtTu2"
        Me.VtTu2.Size = New System.Drawing.Size(80, 18)
        Me.VtTu2.TabIndex = 30
        Me.VtTu2.Text = "-"
        Me.VtTu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtTu2.valrevexDisableBackColor = False
        Me.VtTu2.valrevexDisableText = False
        Me.VtTu2.valrevexDpArrayIndex = 1
        Me.VtTu2.valrevexDpName = "JvtVt"
        Me.VtTu2.valrevexGrpIndex = 1
        '
        'Thresh2
        '
        Me.Thresh2.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh2.ForeColor = System.Drawing.Color.Black
        Me.Thresh2.FormatToType = valrevexComboBox.FormatType.None
        Me.Thresh2.ItemHeight = 13
        Me.Thresh2.Location = New System.Drawing.Point(175, 263)
        Me.Thresh2.MaxDropDownItems = 15
        Me.Thresh2.Name = "Thresh2"
        Me.Thresh2.Size = New System.Drawing.Size(80, 21)
        Me.Thresh2.TabIndex = 102
        Me.Thresh2.ValuesToDiscard = Nothing
        Me.Thresh2.ValuesToKeep = Nothing
        Me.Thresh2.valrevexDisableText = False
        Me.Thresh2.valrevexDpAdditionalValue = "-"
        Me.Thresh2.valrevexDpArrayIndex = 1
        Me.Thresh2.valrevexDpMax = 0
        Me.Thresh2.valrevexDpMin = 0
        Me.Thresh2.valrevexDpName = "Bip2Threshold"
        Me.Thresh2.valrevexGrpIndex = 1
        '
        'LocCnt2
        '
        Me.LocCnt2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCnt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCnt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCnt2.ForeColor = System.Drawing.Color.Black
        Me.LocCnt2.FormatToType = valrevexLabel.FormatType.None
        Me.LocCnt2.Location = New System.Drawing.Point(175, 227)
        Me.LocCnt2.Name = "LocCnt2"
        Me.LocCnt2.Size = New System.Drawing.Size(80, 18)
        Me.LocCnt2.TabIndex = 86
        Me.LocCnt2.Text = "-"
        Me.LocCnt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCnt2.valrevexDisableBackColor = False
        Me.LocCnt2.valrevexDisableText = False
        Me.LocCnt2.valrevexDpArrayIndex = 1
        Me.LocCnt2.valrevexDpName = "Bip2Count"
        Me.LocCnt2.valrevexGrpIndex = 1
        '
        'LocBer2
        '
        Me.LocBer2.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer2.ForeColor = System.Drawing.Color.Black
        Me.LocBer2.FormatToType = valrevexLabel.FormatType.None
        Me.LocBer2.Location = New System.Drawing.Point(175, 245)
        Me.LocBer2.Name = "LocBer2"
        Me.LocBer2.Size = New System.Drawing.Size(80, 18)
        Me.LocBer2.TabIndex = 94
        Me.LocBer2.Text = "-"
        Me.LocBer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer2.valrevexDisableBackColor = False
        Me.LocBer2.valrevexDisableText = False
        Me.LocBer2.valrevexDpArrayIndex = 1
        Me.LocBer2.valrevexDpName = "Bip2Ber"
        Me.LocBer2.valrevexGrpIndex = 1
        '
        'Status2
        '
        Me.Status2.BackColor = System.Drawing.SystemColors.Control
        Me.Status2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status2.ForeColor = System.Drawing.Color.Black
        Me.Status2.FormatToType = valrevexLabel.FormatType.None
        Me.Status2.Location = New System.Drawing.Point(175, 50)
        Me.Status2.Name = "Status2"
        Me.Status2.Size = New System.Drawing.Size(80, 18)
        Me.Status2.TabIndex = 14
        Me.Status2.Text = "-"
    End Sub

End Class
