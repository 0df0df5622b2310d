Partial Class T1E1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PortSlot7
        '
        Me.PortSlot7.ValuesToKeep = Nothing
        Me.PortSlot7.valrevexDisableText = False
        Me.PortSlot7.valrevexDpAdditionalValue = ""
        Me.PortSlot7.valrevexDpArrayIndex = 6
        Me.PortSlot7.valrevexDpMax = 7
        Me.PortSlot7.valrevexDpMin = 1
        Me.PortSlot7.valrevexDpName = "JvtSlot"
        Me.PortSlot7.valrevexGrpIndex = 1
        '
        'Priority7
        '
        Me.Priority7.BackColor = System.Drawing.SystemColors.Window
        Me.Priority7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority7.ForeColor = System.Drawing.Color.Black
        Me.Priority7.FormatToType = valrevexComboBox.FormatType.none
        Me.Priority7.ItemHeight = 13
        Me.Priority7.Location = New System.Drawing.Point(580, 125)
        Me.Priority7.MaxDropDownItems = 15
        Me.Priority7.Name = "Priority7"
        Me.Priority7.Size = New System.Drawing.Size(80, 21)
        Me.Priority7.TabIndex = 51
        Me.Priority7.ValuesToDiscard = Nothing
        Me.Priority7.ValuesToKeep = Nothing
        Me.Priority7.valrevexDisableText = False
        Me.Priority7.valrevexDpAdditionalValue = ""
        Me.Priority7.valrevexDpArrayIndex = 6
        Me.Priority7.valrevexDpMax = 0
        Me.Priority7.valrevexDpMin = 0
        Me.Priority7.valrevexDpName = "JvtPriority"
        Me.Priority7.valrevexGrpIndex = 1
        '
        'Soy7
        '
        Me.Soy7.BackColor = System.Drawing.SystemColors.Window
        Me.Soy7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy7.ForeColor = System.Drawing.Color.Black
        Me.Soy7.FormatToType = valrevexComboBox.FormatType.none
        Me.Soy7.ItemHeight = 13
        Me.Soy7.Location = New System.Drawing.Point(580, 146)
        Me.Soy7.MaxDropDownItems = 15
        Me.Soy7.Name = "Soy7"
        Me.Soy7.Size = New System.Drawing.Size(80, 21)
        Me.Soy7.TabIndex = 59
        Me.Soy7.ValuesToDiscard = Nothing
        Me.Soy7.ValuesToKeep = Nothing
        Me.Soy7.valrevexDisableText = False
        Me.Soy7.valrevexDpAdditionalValue = ""
        Me.Soy7.valrevexDpArrayIndex = 6
        Me.Soy7.valrevexDpMax = 0
        Me.Soy7.valrevexDpMin = 0
        Me.Soy7.valrevexDpName = "JvtSOY"
        Me.Soy7.valrevexGrpIndex = 1
        '
        'Force7
        '
        Me.Force7.BackColor = System.Drawing.SystemColors.Window
        Me.Force7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force7.ForeColor = System.Drawing.Color.Black
        Me.Force7.FormatToType = valrevexComboBox.FormatType.none
        Me.Force7.ItemHeight = 13
        Me.Force7.Location = New System.Drawing.Point(580, 167)
        Me.Force7.MaxDropDownItems = 15
        Me.Force7.Name = "Force7"
        Me.Force7.Size = New System.Drawing.Size(80, 21)
        Me.Force7.TabIndex = 67
        Me.Force7.ValuesToDiscard = Nothing
        Me.Force7.ValuesToKeep = Nothing
        Me.Force7.valrevexDisableText = False
        Me.Force7.valrevexDpAdditionalValue = "-"
        Me.Force7.valrevexDpArrayIndex = 6
        Me.Force7.valrevexDpMax = 0
        Me.Force7.valrevexDpMin = 0
        Me.Force7.valrevexDpName = "JvtForce"
        Me.Force7.valrevexGrpIndex = 1
        '
        'Xmt7
        '
        Me.Xmt7.BackColor = System.Drawing.SystemColors.Window
        Me.Xmt7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Xmt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xmt7.ForeColor = System.Drawing.Color.Black
        Me.Xmt7.FormatToType = valrevexComboBox.FormatType.none
        Me.Xmt7.ItemHeight = 13
        Me.Xmt7.Location = New System.Drawing.Point(580, 188)
        Me.Xmt7.MaxDropDownItems = 20
        Me.Xmt7.Name = "Xmt7"
        Me.Xmt7.Size = New System.Drawing.Size(80, 21)
        Me.Xmt7.TabIndex = 75
        Me.Xmt7.ValuesToDiscard = Nothing
        Me.Xmt7.ValuesToKeep = Nothing
        Me.Xmt7.valrevexDisableText = False
        Me.Xmt7.valrevexDpAdditionalValue = Nothing
        Me.Xmt7.valrevexDpMax = 0
        Me.Xmt7.valrevexDpMin = 0
        Me.Xmt7.valrevexDpName = "JvtXmtByte7"
        Me.Xmt7.valrevexGrpIndex = 1
        '
        'Rcv7
        '
        Me.Rcv7.BackColor = System.Drawing.SystemColors.Control
        Me.Rcv7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rcv7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rcv7.ForeColor = System.Drawing.Color.Black
        Me.Rcv7.FormatToType = valrevexLabel.FormatType.none
        Me.Rcv7.Location = New System.Drawing.Point(580, 209)
        Me.Rcv7.Name = "Rcv7"
        Me.Rcv7.Size = New System.Drawing.Size(80, 18)
        Me.Rcv7.TabIndex = 83
        Me.Rcv7.Text = "-"
        Me.Rcv7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rcv7.valrevexDisableBackColor = False
        Me.Rcv7.valrevexDisableText = False
        Me.Rcv7.valrevexDpName = "JvtRcvByte7"
        Me.Rcv7.valrevexGrpIndex = 1
        '
        'LocCnt7
        '
        Me.LocCnt7.BackColor = System.Drawing.SystemColors.Control
        Me.LocCnt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCnt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCnt7.ForeColor = System.Drawing.Color.Black
        Me.LocCnt7.FormatToType = valrevexLabel.FormatType.none
        Me.LocCnt7.Location = New System.Drawing.Point(580, 227)
        Me.LocCnt7.Name = "LocCnt7"
        Me.LocCnt7.Size = New System.Drawing.Size(80, 18)
        Me.LocCnt7.TabIndex = 91
        Me.LocCnt7.Text = "-"
        Me.LocCnt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCnt7.valrevexDisableBackColor = False
        Me.LocCnt7.valrevexDisableText = False
        Me.LocCnt7.valrevexDpArrayIndex = 6
        Me.LocCnt7.valrevexDpName = "Bip2Count"
        Me.LocCnt7.valrevexGrpIndex = 1
        '
        'LocBer7
        '
        Me.LocBer7.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer7.ForeColor = System.Drawing.Color.Black
        Me.LocBer7.FormatToType = valrevexLabel.FormatType.none
        Me.LocBer7.Location = New System.Drawing.Point(580, 245)
        Me.LocBer7.Name = "LocBer7"
        Me.LocBer7.Size = New System.Drawing.Size(80, 18)
        Me.LocBer7.TabIndex = 99
        Me.LocBer7.Text = "-"
        Me.LocBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer7.valrevexDisableBackColor = False
        Me.LocBer7.valrevexDisableText = False
        Me.LocBer7.valrevexDpArrayIndex = 6
        Me.LocBer7.valrevexDpName = "Bip2Ber"
        Me.LocBer7.valrevexGrpIndex = 1
        '
        'Thresh7
        '
        Me.Thresh7.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh7.ForeColor = System.Drawing.Color.Black
        Me.Thresh7.FormatToType = valrevexComboBox.FormatType.none
        Me.Thresh7.ItemHeight = 13
        Me.Thresh7.Location = New System.Drawing.Point(580, 263)
        Me.Thresh7.MaxDropDownItems = 15
        Me.Thresh7.Name = "Thresh7"
        Me.Thresh7.Size = New System.Drawing.Size(80, 21)
        Me.Thresh7.TabIndex = 107
        Me.Thresh7.ValuesToDiscard = Nothing
        Me.Thresh7.ValuesToKeep = Nothing
        Me.Thresh7.valrevexDisableText = False
        Me.Thresh7.valrevexDpAdditionalValue = "-"
        Me.Thresh7.valrevexDpArrayIndex = 6
        Me.Thresh7.valrevexDpMax = 0
        Me.Thresh7.valrevexDpMin = 0
        Me.Thresh7.valrevexDpName = "Bip2Threshold"
        Me.Thresh7.valrevexGrpIndex = 1
        '
        'FarCnt7
        '
        Me.FarCnt7.BackColor = System.Drawing.SystemColors.Control
        Me.FarCnt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCnt7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCnt7.ForeColor = System.Drawing.Color.Black
        Me.FarCnt7.FormatToType = valrevexLabel.FormatType.none
        Me.FarCnt7.Location = New System.Drawing.Point(580, 285)
        Me.FarCnt7.Name = "FarCnt7"
        Me.FarCnt7.Size = New System.Drawing.Size(80, 18)
        Me.FarCnt7.TabIndex = 115
        Me.FarCnt7.Text = "-"
        Me.FarCnt7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCnt7.valrevexDisableBackColor = False
        Me.FarCnt7.valrevexDisableText = False
        Me.FarCnt7.valrevexDpArrayIndex = 6
        Me.FarCnt7.valrevexDpName = "Bip2FebeCount"
        Me.FarCnt7.valrevexGrpIndex = 1
        '
        'FarBer7
        '
        Me.FarBer7.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer7.ForeColor = System.Drawing.Color.Black
        Me.FarBer7.FormatToType = valrevexLabel.FormatType.none
        Me.FarBer7.Location = New System.Drawing.Point(580, 303)
        Me.FarBer7.Name = "FarBer7"
        Me.FarBer7.Size = New System.Drawing.Size(80, 18)
        Me.FarBer7.TabIndex = 123
        Me.FarBer7.Text = "-"
        Me.FarBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer7.valrevexDisableBackColor = False
        Me.FarBer7.valrevexDisableText = False
        Me.FarBer7.valrevexDpArrayIndex = 6
        Me.FarBer7.valrevexDpName = "Bip2Feber"
        Me.FarBer7.valrevexGrpIndex = 1
        '
        'lblT1E1Main_7
        '
        Me.lblT1E1Main_7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Main_7.Location = New System.Drawing.Point(580, 11)
        Me.lblT1E1Main_7.Name = "lblT1E1Main_7"
        Me.lblT1E1Main_7.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Main_7.TabIndex = 11
        Me.lblT1E1Main_7.Text = "T1/E1 #7"
        Me.lblT1E1Main_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtTu7
        '
        Me.VtTu7.BackColor = System.Drawing.SystemColors.Control
        Me.VtTu7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtTu7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTu7.ForeColor = System.Drawing.Color.Black
        Me.VtTu7.FormatToType = valrevexLabel.FormatType.none
        Me.VtTu7.Location = New System.Drawing.Point(580, 86)
        Me.VtTu7.Name = "VtTu7"
        Me.VtTu7.Size = New System.Drawing.Size(80, 18)
        Me.VtTu7.TabIndex = 35
        Me.VtTu7.Text = "-"
        Me.VtTu7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtTu7.valrevexDisableBackColor = False
        Me.VtTu7.valrevexDisableText = False
        Me.VtTu7.valrevexDpArrayIndex = 6
        Me.VtTu7.valrevexDpName = "JvtVt"
        Me.VtTu7.valrevexGrpIndex = 1
        '
        'Status7
        '
        Me.Status7.BackColor = System.Drawing.SystemColors.Control
        Me.Status7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status7.ForeColor = System.Drawing.Color.Black
        Me.Status7.FormatToType = valrevexLabel.FormatType.none
        Me.Status7.Location = New System.Drawing.Point(580, 50)
        Me.Status7.Name = "Status7"
        Me.Status7.Size = New System.Drawing.Size(80, 18)
        Me.Status7.TabIndex = 19
        Me.Status7.Text = "-"
        Me.Status7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status7.valrevexDisableBackColor = False
        Me.Status7.valrevexDisableText = False
        Me.Status7.valrevexDpArrayIndex = 6
        Me.Status7.valrevexDpName = "VtTuStatus"
        Me.Status7.valrevexGrpIndex = 1
        '
        'Output7
        '
        Me.Output7.BackColor = System.Drawing.SystemColors.Control
        Me.Output7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Output7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output7.ForeColor = System.Drawing.Color.Black
        Me.Output7.FormatToType = valrevexLabel.FormatType.none
        Me.Output7.Location = New System.Drawing.Point(580, 68)
        Me.Output7.Name = "Output7"
        Me.Output7.Size = New System.Drawing.Size(80, 18)
        Me.Output7.TabIndex = 27
        Me.Output7.Text = "-"
        Me.Output7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Output7.valrevexDisableBackColor = False
        Me.Output7.valrevexDisableText = False
        Me.Output7.valrevexDpArrayIndex = 6
        Me.Output7.valrevexDpName = "Output"
        Me.Output7.valrevexGrpIndex = 1
        '
        'PortSlot6
        '
        Me.PortSlot6.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlot6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlot6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot6.ForeColor = System.Drawing.Color.Black
        Me.PortSlot6.FormatToType = valrevexComboBox.FormatType.none
        Me.PortSlot6.ItemHeight = 13
        Me.PortSlot6.Location = New System.Drawing.Point(499, 104)
        Me.PortSlot6.MaxDropDownItems = 15
        Me.PortSlot6.Name = "PortSlot6"
        Me.PortSlot6.Size = New System.Drawing.Size(80, 21)
        Me.PortSlot6.TabIndex = 42
        Me.PortSlot6.ValuesToDiscard = Nothing
        Me.PortSlot6.ValuesToKeep = Nothing
        Me.PortSlot6.valrevexDisableText = False
        Me.PortSlot6.valrevexDpAdditionalValue = ""
        Me.PortSlot6.valrevexDpArrayIndex = 5
        Me.PortSlot6.valrevexDpMax = 7
        Me.PortSlot6.valrevexDpMin = 1
        Me.PortSlot6.valrevexDpName = "JvtSlot"
        Me.PortSlot6.valrevexGrpIndex = 1
        '
        'Priority6
        '
        Me.Priority6.BackColor = System.Drawing.SystemColors.Window
        Me.Priority6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority6.ForeColor = System.Drawing.Color.Black
        Me.Priority6.FormatToType = valrevexComboBox.FormatType.none
        Me.Priority6.ItemHeight = 13
        Me.Priority6.Location = New System.Drawing.Point(499, 125)
        Me.Priority6.MaxDropDownItems = 15
        Me.Priority6.Name = "Priority6"
        Me.Priority6.Size = New System.Drawing.Size(80, 21)
        Me.Priority6.TabIndex = 50
        Me.Priority6.ValuesToDiscard = Nothing
        Me.Priority6.ValuesToKeep = Nothing
        Me.Priority6.valrevexDisableText = False
        Me.Priority6.valrevexDpAdditionalValue = ""
        Me.Priority6.valrevexDpArrayIndex = 5
        Me.Priority6.valrevexDpMax = 0
        Me.Priority6.valrevexDpMin = 0
        Me.Priority6.valrevexDpName = "JvtPriority"
        Me.Priority6.valrevexGrpIndex = 1
        '
        'Soy6
        '
        Me.Soy6.BackColor = System.Drawing.SystemColors.Window
        Me.Soy6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy6.ForeColor = System.Drawing.Color.Black
        Me.Soy6.FormatToType = valrevexComboBox.FormatType.none
        Me.Soy6.ItemHeight = 13
        Me.Soy6.Location = New System.Drawing.Point(499, 146)
        Me.Soy6.MaxDropDownItems = 15
        Me.Soy6.Name = "Soy6"
        Me.Soy6.Size = New System.Drawing.Size(80, 21)
        Me.Soy6.TabIndex = 58
        Me.Soy6.ValuesToDiscard = Nothing
        Me.Soy6.ValuesToKeep = Nothing
        Me.Soy6.valrevexDisableText = False
        Me.Soy6.valrevexDpAdditionalValue = ""
        Me.Soy6.valrevexDpArrayIndex = 5
        Me.Soy6.valrevexDpMax = 0
        Me.Soy6.valrevexDpMin = 0
        Me.Soy6.valrevexDpName = "JvtSOY"
        Me.Soy6.valrevexGrpIndex = 1
        '
        'Force6
        '
        Me.Force6.BackColor = System.Drawing.SystemColors.Window
        Me.Force6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force6.ForeColor = System.Drawing.Color.Black
        Me.Force6.FormatToType = valrevexComboBox.FormatType.none
        Me.Force6.ItemHeight = 13
        Me.Force6.Location = New System.Drawing.Point(499, 167)
        Me.Force6.MaxDropDownItems = 15
        Me.Force6.Name = "Force6"
        Me.Force6.Size = New System.Drawing.Size(80, 21)
        Me.Force6.TabIndex = 66
        Me.Force6.ValuesToDiscard = Nothing
        Me.Force6.ValuesToKeep = Nothing
        Me.Force6.valrevexDisableText = False
        Me.Force6.valrevexDpAdditionalValue = "-"
        Me.Force6.valrevexDpArrayIndex = 5
        Me.Force6.valrevexDpMax = 0
        Me.Force6.valrevexDpMin = 0
        Me.Force6.valrevexDpName = "JvtForce"
        Me.Force6.valrevexGrpIndex = 1
        '
        'Xmt6
        '
        Me.Xmt6.BackColor = System.Drawing.SystemColors.Window
        Me.Xmt6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Xmt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xmt6.ForeColor = System.Drawing.Color.Black
        Me.Xmt6.FormatToType = valrevexComboBox.FormatType.none
        Me.Xmt6.ItemHeight = 13
        Me.Xmt6.Location = New System.Drawing.Point(499, 188)
        Me.Xmt6.MaxDropDownItems = 20
        Me.Xmt6.Name = "Xmt6"
        Me.Xmt6.Size = New System.Drawing.Size(80, 21)
        Me.Xmt6.TabIndex = 74
        Me.Xmt6.ValuesToDiscard = Nothing
        Me.Xmt6.ValuesToKeep = Nothing
        Me.Xmt6.valrevexDisableText = False
        Me.Xmt6.valrevexDpAdditionalValue = Nothing
        Me.Xmt6.valrevexDpMax = 0
        Me.Xmt6.valrevexDpMin = 0
        Me.Xmt6.valrevexDpName = "JvtXmtByte6"
        Me.Xmt6.valrevexGrpIndex = 1
        '
        'Rcv6
        '
        Me.Rcv6.BackColor = System.Drawing.SystemColors.Control
        Me.Rcv6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rcv6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rcv6.ForeColor = System.Drawing.Color.Black
        Me.Rcv6.FormatToType = valrevexLabel.FormatType.none
        Me.Rcv6.Location = New System.Drawing.Point(499, 209)
        Me.Rcv6.Name = "Rcv6"
        Me.Rcv6.Size = New System.Drawing.Size(80, 18)
        Me.Rcv6.TabIndex = 82
        Me.Rcv6.Text = "-"
        Me.Rcv6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rcv6.valrevexDisableBackColor = False
        Me.Rcv6.valrevexDisableText = False
        Me.Rcv6.valrevexDpName = "JvtRcvByte6"
        Me.Rcv6.valrevexGrpIndex = 1
        '
        'LocCnt6
        '
        Me.LocCnt6.BackColor = System.Drawing.SystemColors.Control
        Me.LocCnt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCnt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCnt6.ForeColor = System.Drawing.Color.Black
        Me.LocCnt6.FormatToType = valrevexLabel.FormatType.none
        Me.LocCnt6.Location = New System.Drawing.Point(499, 227)
        Me.LocCnt6.Name = "LocCnt6"
        Me.LocCnt6.Size = New System.Drawing.Size(80, 18)
        Me.LocCnt6.TabIndex = 90
        Me.LocCnt6.Text = "-"
        Me.LocCnt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCnt6.valrevexDisableBackColor = False
        Me.LocCnt6.valrevexDisableText = False
        Me.LocCnt6.valrevexDpArrayIndex = 5
        Me.LocCnt6.valrevexDpName = "Bip2Count"
        Me.LocCnt6.valrevexGrpIndex = 1
        '
        'LocBer6
        '
        Me.LocBer6.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer6.ForeColor = System.Drawing.Color.Black
        Me.LocBer6.FormatToType = valrevexLabel.FormatType.none
        Me.LocBer6.Location = New System.Drawing.Point(499, 245)
        Me.LocBer6.Name = "LocBer6"
        Me.LocBer6.Size = New System.Drawing.Size(80, 18)
        Me.LocBer6.TabIndex = 98
        Me.LocBer6.Text = "-"
        Me.LocBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer6.valrevexDisableBackColor = False
        Me.LocBer6.valrevexDisableText = False
        Me.LocBer6.valrevexDpArrayIndex = 5
        Me.LocBer6.valrevexDpName = "Bip2Ber"
        Me.LocBer6.valrevexGrpIndex = 1
        '
        'Thresh6
        '
        Me.Thresh6.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh6.ForeColor = System.Drawing.Color.Black
        Me.Thresh6.FormatToType = valrevexComboBox.FormatType.none
        Me.Thresh6.ItemHeight = 13
        Me.Thresh6.Location = New System.Drawing.Point(499, 263)
        Me.Thresh6.MaxDropDownItems = 15
        Me.Thresh6.Name = "Thresh6"
        Me.Thresh6.Size = New System.Drawing.Size(80, 21)
        Me.Thresh6.TabIndex = 106
        Me.Thresh6.ValuesToDiscard = Nothing
        Me.Thresh6.ValuesToKeep = Nothing
        Me.Thresh6.valrevexDisableText = False
        Me.Thresh6.valrevexDpAdditionalValue = "-"
        Me.Thresh6.valrevexDpArrayIndex = 5
        Me.Thresh6.valrevexDpMax = 0
        Me.Thresh6.valrevexDpMin = 0
        Me.Thresh6.valrevexDpName = "Bip2Threshold"
        Me.Thresh6.valrevexGrpIndex = 1
        '
        'FarCnt6
        '
        Me.FarCnt6.BackColor = System.Drawing.SystemColors.Control
        Me.FarCnt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCnt6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCnt6.ForeColor = System.Drawing.Color.Black
        Me.FarCnt6.FormatToType = valrevexLabel.FormatType.none
        Me.FarCnt6.Location = New System.Drawing.Point(499, 285)
        Me.FarCnt6.Name = "FarCnt6"
        Me.FarCnt6.Size = New System.Drawing.Size(80, 18)
        Me.FarCnt6.TabIndex = 114
        Me.FarCnt6.Text = "-"
        Me.FarCnt6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCnt6.valrevexDisableBackColor = False
        Me.FarCnt6.valrevexDisableText = False
        Me.FarCnt6.valrevexDpArrayIndex = 5
        Me.FarCnt6.valrevexDpName = "Bip2FebeCount"
        Me.FarCnt6.valrevexGrpIndex = 1
        '
        'FarBer6
        '
        Me.FarBer6.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer6.ForeColor = System.Drawing.Color.Black
        Me.FarBer6.FormatToType = valrevexLabel.FormatType.none
        Me.FarBer6.Location = New System.Drawing.Point(499, 303)
        Me.FarBer6.Name = "FarBer6"
        Me.FarBer6.Size = New System.Drawing.Size(80, 18)
        Me.FarBer6.TabIndex = 122
        Me.FarBer6.Text = "-"
        Me.FarBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer6.valrevexDisableBackColor = False
        Me.FarBer6.valrevexDisableText = False
        Me.FarBer6.valrevexDpArrayIndex = 5
        Me.FarBer6.valrevexDpName = "Bip2Feber"
        Me.FarBer6.valrevexGrpIndex = 1
        '
        'lblT1E1Main_6
        '
        Me.lblT1E1Main_6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Main_6.Location = New System.Drawing.Point(499, 11)
        Me.lblT1E1Main_6.Name = "lblT1E1Main_6"
        Me.lblT1E1Main_6.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Main_6.TabIndex = 10
        Me.lblT1E1Main_6.Text = "T1/E1 #6"
        Me.lblT1E1Main_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtTu6
        '
        Me.VtTu6.BackColor = System.Drawing.SystemColors.Control
        Me.VtTu6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtTu6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTu6.ForeColor = System.Drawing.Color.Black
        Me.VtTu6.FormatToType = valrevexLabel.FormatType.none
        Me.VtTu6.Location = New System.Drawing.Point(499, 86)
        Me.VtTu6.Name = "VtTu6"
        Me.VtTu6.Size = New System.Drawing.Size(80, 18)
        Me.VtTu6.TabIndex = 34
        Me.VtTu6.Text = "-"
        Me.VtTu6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtTu6.valrevexDisableBackColor = False
        Me.VtTu6.valrevexDisableText = False
        Me.VtTu6.valrevexDpArrayIndex = 5
        Me.VtTu6.valrevexDpName = "JvtVt"
        Me.VtTu6.valrevexGrpIndex = 1
        '
        'Status6
        '
        Me.Status6.BackColor = System.Drawing.SystemColors.Control
        Me.Status6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status6.ForeColor = System.Drawing.Color.Black
        Me.Status6.FormatToType = valrevexLabel.FormatType.none
        Me.Status6.Location = New System.Drawing.Point(499, 50)
        Me.Status6.Name = "Status6"
        Me.Status6.Size = New System.Drawing.Size(80, 18)
        Me.Status6.TabIndex = 18
        Me.Status6.Text = "-"
        Me.Status6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status6.valrevexDisableBackColor = False
        Me.Status6.valrevexDisableText = False
        Me.Status6.valrevexDpArrayIndex = 5
        Me.Status6.valrevexDpName = "VtTuStatus"
        Me.Status6.valrevexGrpIndex = 1
        '
        'Output6
        '
        Me.Output6.BackColor = System.Drawing.SystemColors.Control
        Me.Output6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Output6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output6.ForeColor = System.Drawing.Color.Black
        Me.Output6.FormatToType = valrevexLabel.FormatType.none
        Me.Output6.Location = New System.Drawing.Point(499, 68)
        Me.Output6.Name = "Output6"
        Me.Output6.Size = New System.Drawing.Size(80, 18)
        Me.Output6.TabIndex = 26
        Me.Output6.Text = "-"
        Me.Output6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Output6.valrevexDisableBackColor = False
        Me.Output6.valrevexDisableText = False
        Me.Output6.valrevexDpArrayIndex = 5
        Me.Output6.valrevexDpName = "Output"
        Me.Output6.valrevexGrpIndex = 1
        '
        'PortSlot5
        '
        Me.PortSlot5.BackColor = System.Drawing.SystemColors.Window
        Me.PortSlot5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PortSlot5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSlot5.ForeColor = System.Drawing.Color.Black
        Me.PortSlot5.FormatToType = valrevexComboBox.FormatType.none
        Me.PortSlot5.ItemHeight = 13
        Me.PortSlot5.Location = New System.Drawing.Point(418, 104)
        Me.PortSlot5.MaxDropDownItems = 15
        Me.PortSlot5.Name = "PortSlot5"
        Me.PortSlot5.Size = New System.Drawing.Size(80, 21)
        Me.PortSlot5.TabIndex = 41
        Me.PortSlot5.ValuesToDiscard = Nothing
        Me.PortSlot5.ValuesToKeep = Nothing
        Me.PortSlot5.valrevexDisableText = False
        Me.PortSlot5.valrevexDpAdditionalValue = ""
        Me.PortSlot5.valrevexDpArrayIndex = 4
        Me.PortSlot5.valrevexDpMax = 7
        Me.PortSlot5.valrevexDpMin = 1
        Me.PortSlot5.valrevexDpName = "JvtSlot"
        Me.PortSlot5.valrevexGrpIndex = 1
        '
        'Priority5
        '
        Me.Priority5.BackColor = System.Drawing.SystemColors.Window
        Me.Priority5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Priority5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Priority5.ForeColor = System.Drawing.Color.Black
        Me.Priority5.FormatToType = valrevexComboBox.FormatType.none
        Me.Priority5.ItemHeight = 13
        Me.Priority5.Location = New System.Drawing.Point(418, 125)
        Me.Priority5.MaxDropDownItems = 15
        Me.Priority5.Name = "Priority5"
        Me.Priority5.Size = New System.Drawing.Size(80, 21)
        Me.Priority5.TabIndex = 49
        Me.Priority5.ValuesToDiscard = Nothing
        Me.Priority5.ValuesToKeep = Nothing
        Me.Priority5.valrevexDisableText = False
        Me.Priority5.valrevexDpAdditionalValue = ""
        Me.Priority5.valrevexDpArrayIndex = 4
        Me.Priority5.valrevexDpMax = 0
        Me.Priority5.valrevexDpMin = 0
        Me.Priority5.valrevexDpName = "JvtPriority"
        Me.Priority5.valrevexGrpIndex = 1
        '
        'Soy5
        '
        Me.Soy5.BackColor = System.Drawing.SystemColors.Window
        Me.Soy5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Soy5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soy5.ForeColor = System.Drawing.Color.Black
        Me.Soy5.FormatToType = valrevexComboBox.FormatType.none
        Me.Soy5.ItemHeight = 13
        Me.Soy5.Location = New System.Drawing.Point(418, 146)
        Me.Soy5.MaxDropDownItems = 15
        Me.Soy5.Name = "Soy5"
        Me.Soy5.Size = New System.Drawing.Size(80, 21)
        Me.Soy5.TabIndex = 57
        Me.Soy5.ValuesToDiscard = Nothing
        Me.Soy5.ValuesToKeep = Nothing
        Me.Soy5.valrevexDisableText = False
        Me.Soy5.valrevexDpAdditionalValue = ""
        Me.Soy5.valrevexDpArrayIndex = 4
        Me.Soy5.valrevexDpMax = 0
        Me.Soy5.valrevexDpMin = 0
        Me.Soy5.valrevexDpName = "JvtSOY"
        Me.Soy5.valrevexGrpIndex = 1
        '
        'Force5
        '
        Me.Force5.BackColor = System.Drawing.SystemColors.Window
        Me.Force5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Force5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Force5.ForeColor = System.Drawing.Color.Black
        Me.Force5.FormatToType = valrevexComboBox.FormatType.none
        Me.Force5.ItemHeight = 13
        Me.Force5.Location = New System.Drawing.Point(418, 167)
        Me.Force5.MaxDropDownItems = 15
        Me.Force5.Name = "Force5"
        Me.Force5.Size = New System.Drawing.Size(80, 21)
        Me.Force5.TabIndex = 65
        Me.Force5.ValuesToDiscard = Nothing
        Me.Force5.ValuesToKeep = Nothing
        Me.Force5.valrevexDisableText = False
        Me.Force5.valrevexDpAdditionalValue = "-"
        Me.Force5.valrevexDpArrayIndex = 4
        Me.Force5.valrevexDpMax = 0
        Me.Force5.valrevexDpMin = 0
        Me.Force5.valrevexDpName = "JvtForce"
        Me.Force5.valrevexGrpIndex = 1
        '
        'Xmt5
        '
        Me.Xmt5.BackColor = System.Drawing.SystemColors.Window
        Me.Xmt5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Xmt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xmt5.ForeColor = System.Drawing.Color.Black
        Me.Xmt5.FormatToType = valrevexComboBox.FormatType.none
        Me.Xmt5.ItemHeight = 13
        Me.Xmt5.Location = New System.Drawing.Point(418, 188)
        Me.Xmt5.MaxDropDownItems = 20
        Me.Xmt5.Name = "Xmt5"
        Me.Xmt5.Size = New System.Drawing.Size(80, 21)
        Me.Xmt5.TabIndex = 73
        Me.Xmt5.ValuesToDiscard = Nothing
        Me.Xmt5.ValuesToKeep = Nothing
        Me.Xmt5.valrevexDisableText = False
        Me.Xmt5.valrevexDpAdditionalValue = Nothing
        Me.Xmt5.valrevexDpMax = 0
        Me.Xmt5.valrevexDpMin = 0
        Me.Xmt5.valrevexDpName = "JvtXmtByte5"
        Me.Xmt5.valrevexGrpIndex = 1
        '
        'Rcv5
        '
        Me.Rcv5.BackColor = System.Drawing.SystemColors.Control
        Me.Rcv5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rcv5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rcv5.ForeColor = System.Drawing.Color.Black
        Me.Rcv5.FormatToType = valrevexLabel.FormatType.none
        Me.Rcv5.Location = New System.Drawing.Point(418, 209)
        Me.Rcv5.Name = "Rcv5"
        Me.Rcv5.Size = New System.Drawing.Size(80, 18)
        Me.Rcv5.TabIndex = 81
        Me.Rcv5.Text = "-"
        Me.Rcv5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rcv5.valrevexDisableBackColor = False
        Me.Rcv5.valrevexDisableText = False
        Me.Rcv5.valrevexDpName = "JvtRcvByte5"
        Me.Rcv5.valrevexGrpIndex = 1
        '
        'LocCnt5
        '
        Me.LocCnt5.BackColor = System.Drawing.SystemColors.Control
        Me.LocCnt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCnt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCnt5.ForeColor = System.Drawing.Color.Black
        Me.LocCnt5.FormatToType = valrevexLabel.FormatType.none
        Me.LocCnt5.Location = New System.Drawing.Point(418, 227)
        Me.LocCnt5.Name = "LocCnt5"
        Me.LocCnt5.Size = New System.Drawing.Size(80, 18)
        Me.LocCnt5.TabIndex = 89
        Me.LocCnt5.Text = "-"
        Me.LocCnt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCnt5.valrevexDisableBackColor = False
        Me.LocCnt5.valrevexDisableText = False
        Me.LocCnt5.valrevexDpArrayIndex = 4
        Me.LocCnt5.valrevexDpName = "Bip2Count"
        Me.LocCnt5.valrevexGrpIndex = 1
        '
        'LocBer5
        '
        Me.LocBer5.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer5.ForeColor = System.Drawing.Color.Black
        Me.LocBer5.FormatToType = valrevexLabel.FormatType.none
        Me.LocBer5.Location = New System.Drawing.Point(418, 245)
        Me.LocBer5.Name = "LocBer5"
        Me.LocBer5.Size = New System.Drawing.Size(80, 18)
        Me.LocBer5.TabIndex = 97
        Me.LocBer5.Text = "-"
        Me.LocBer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer5.valrevexDisableBackColor = False
        Me.LocBer5.valrevexDisableText = False
        Me.LocBer5.valrevexDpArrayIndex = 4
        Me.LocBer5.valrevexDpName = "Bip2Ber"
        Me.LocBer5.valrevexGrpIndex = 1
        '
        'Thresh5
        '
        Me.Thresh5.BackColor = System.Drawing.SystemColors.Window
        Me.Thresh5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Thresh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thresh5.ForeColor = System.Drawing.Color.Black
        Me.Thresh5.FormatToType = valrevexComboBox.FormatType.none
        Me.Thresh5.ItemHeight = 13
        Me.Thresh5.Location = New System.Drawing.Point(418, 263)
        Me.Thresh5.MaxDropDownItems = 15
        Me.Thresh5.Name = "Thresh5"
        Me.Thresh5.Size = New System.Drawing.Size(80, 21)
        Me.Thresh5.TabIndex = 105
        Me.Thresh5.ValuesToDiscard = Nothing
        Me.Thresh5.ValuesToKeep = Nothing
        Me.Thresh5.valrevexDisableText = False
        Me.Thresh5.valrevexDpAdditionalValue = "-"
        Me.Thresh5.valrevexDpArrayIndex = 4
        Me.Thresh5.valrevexDpMax = 0
        Me.Thresh5.valrevexDpMin = 0
        Me.Thresh5.valrevexDpName = "Bip2Threshold"
        Me.Thresh5.valrevexGrpIndex = 1
        '
        'FarCnt5
        '
        Me.FarCnt5.BackColor = System.Drawing.SystemColors.Control
        Me.FarCnt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCnt5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCnt5.ForeColor = System.Drawing.Color.Black
        Me.FarCnt5.FormatToType = valrevexLabel.FormatType.none
        Me.FarCnt5.Location = New System.Drawing.Point(418, 285)
        Me.FarCnt5.Name = "FarCnt5"
        Me.FarCnt5.Size = New System.Drawing.Size(80, 18)
        Me.FarCnt5.TabIndex = 113
        Me.FarCnt5.Text = "-"
        Me.FarCnt5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCnt5.valrevexDisableBackColor = False
        Me.FarCnt5.valrevexDisableText = False
        Me.FarCnt5.valrevexDpArrayIndex = 4
        Me.FarCnt5.valrevexDpName = "Bip2FebeCount"
        Me.FarCnt5.valrevexGrpIndex = 1
        '
        'FarBer5
        '
        Me.FarBer5.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer5.ForeColor = System.Drawing.Color.Black
        Me.FarBer5.FormatToType = valrevexLabel.FormatType.none
        Me.FarBer5.Location = New System.Drawing.Point(418, 303)
        Me.FarBer5.Name = "FarBer5"
        Me.FarBer5.Size = New System.Drawing.Size(80, 18)
        Me.FarBer5.TabIndex = 121
        Me.FarBer5.Text = "-"
        Me.FarBer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer5.valrevexDisableBackColor = False
        Me.FarBer5.valrevexDisableText = False
        Me.FarBer5.valrevexDpArrayIndex = 4
        Me.FarBer5.valrevexDpName = "Bip2Feber"
        Me.FarBer5.valrevexGrpIndex = 1
        '
        'lblT1E1Main_5
        '
        Me.lblT1E1Main_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1E1Main_5.Location = New System.Drawing.Point(418, 11)
        Me.lblT1E1Main_5.Name = "lblT1E1Main_5"
        Me.lblT1E1Main_5.Size = New System.Drawing.Size(80, 13)
        Me.lblT1E1Main_5.TabIndex = 9
        Me.lblT1E1Main_5.Text = "T1/E1 #5"
        Me.lblT1E1Main_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtTu5
        '
        Me.VtTu5.BackColor = System.Drawing.SystemColors.Control
        Me.VtTu5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VtTu5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTu5.ForeColor = System.Drawing.Color.Black
        Me.VtTu5.FormatToType = valrevexLabel.FormatType.none
        Me.VtTu5.Location = New System.Drawing.Point(418, 86)
        Me.VtTu5.Name = "VtTu5"
        Me.VtTu5.Size = New System.Drawing.Size(80, 18)
        Me.VtTu5.TabIndex = 33
        Me.VtTu5.Text = "-"
        Me.VtTu5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VtTu5.valrevexDisableBackColor = False
        Me.VtTu5.valrevexDisableText = False
        Me.VtTu5.valrevexDpArrayIndex = 4
        Me.VtTu5.valrevexDpName = "JvtVt"
        Me.VtTu5.valrevexGrpIndex = 1
        '
        'Status5
        '
        Me.Status5.BackColor = System.Drawing.SystemColors.Control
        Me.Status5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status5.ForeColor = System.Drawing.Color.Black
        Me.Status5.FormatToType = valrevexLabel.FormatType.none
        Me.Status5.Location = New System.Drawing.Point(418, 50)
        Me.Status5.Name = "Status5"
        Me.Status5.Size = New System.Drawing.Size(80, 18)
        Me.Status5.TabIndex = 17
        Me.Status5.Text = "-"
        Me.Status5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status5.valrevexDisableBackColor = False
        Me.Status5.valrevexDisableText = False
        Me.Status5.valrevexDpArrayIndex = 4
        Me.Status5.valrevexDpName = "VtTuStatus"
        Me.Status5.valrevexGrpIndex = 1
        '
        'Output5
        '
        Me.Output5.BackColor = System.Drawing.SystemColors.Control
        Me.Output5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Output5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output5.ForeColor = System.Drawing.Color.Black
        Me.Output5.FormatToType = valrevexLabel.FormatType.none
    End Sub

End Class
