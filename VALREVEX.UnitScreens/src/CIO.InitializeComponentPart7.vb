Imports ValrevexControls

Partial Public Class CIO
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'RcvStatus12
        '
        Me.RcvStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus12.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvStatus12.Location = New System.Drawing.Point(56, 268)
        Me.RcvStatus12.Name = "RcvStatus12"
        Me.RcvStatus12.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus12.TabIndex = 282
        Me.RcvStatus12.Text = "-"
        Me.RcvStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus12.valrevexDisableBackColor = False
        Me.RcvStatus12.valrevexDisableText = True
        Me.RcvStatus12.valrevexDpArrayIndex = 11
        Me.RcvStatus12.valrevexDpName = "Rcv Status"
        Me.RcvStatus12.valrevexGrpIndex = 1
        '
        'RcvStatus13
        '
        Me.RcvStatus13.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus13.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus13.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvStatus13.Location = New System.Drawing.Point(56, 293)
        Me.RcvStatus13.Name = "RcvStatus13"
        Me.RcvStatus13.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus13.TabIndex = 291
        Me.RcvStatus13.Text = "-"
        Me.RcvStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus13.valrevexDisableBackColor = False
        Me.RcvStatus13.valrevexDisableText = True
        Me.RcvStatus13.valrevexDpArrayIndex = 12
        Me.RcvStatus13.valrevexDpName = "Rcv Status"
        Me.RcvStatus13.valrevexGrpIndex = 1
        '
        'RcvStatus14
        '
        Me.RcvStatus14.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus14.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus14.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvStatus14.Location = New System.Drawing.Point(56, 314)
        Me.RcvStatus14.Name = "RcvStatus14"
        Me.RcvStatus14.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus14.TabIndex = 298
        Me.RcvStatus14.Text = "-"
        Me.RcvStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus14.valrevexDisableBackColor = False
        Me.RcvStatus14.valrevexDisableText = True
        Me.RcvStatus14.valrevexDpArrayIndex = 13
        Me.RcvStatus14.valrevexDpName = "Rcv Status"
        Me.RcvStatus14.valrevexGrpIndex = 1
        '
        'RcvStatus15
        '
        Me.RcvStatus15.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus15.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus15.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvStatus15.Location = New System.Drawing.Point(56, 335)
        Me.RcvStatus15.Name = "RcvStatus15"
        Me.RcvStatus15.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus15.TabIndex = 305
        Me.RcvStatus15.Text = "-"
        Me.RcvStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus15.valrevexDisableBackColor = False
        Me.RcvStatus15.valrevexDisableText = True
        Me.RcvStatus15.valrevexDpArrayIndex = 14
        Me.RcvStatus15.valrevexDpName = "Rcv Status"
        Me.RcvStatus15.valrevexGrpIndex = 1
        '
        'RcvStatus16
        '
        Me.RcvStatus16.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus16.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus16.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvStatus16.Location = New System.Drawing.Point(56, 356)
        Me.RcvStatus16.Name = "RcvStatus16"
        Me.RcvStatus16.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus16.TabIndex = 312
        Me.RcvStatus16.Text = "-"
        Me.RcvStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus16.valrevexDisableBackColor = False
        Me.RcvStatus16.valrevexDisableText = True
        Me.RcvStatus16.valrevexDpArrayIndex = 15
        Me.RcvStatus16.valrevexDpName = "Rcv Status"
        Me.RcvStatus16.valrevexGrpIndex = 1
        '
        'RcvStatus2
        '
        Me.RcvStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus2.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvStatus2.Location = New System.Drawing.Point(56, 50)
        Me.RcvStatus2.Name = "RcvStatus2"
        Me.RcvStatus2.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus2.TabIndex = 208
        Me.RcvStatus2.Text = "-"
        Me.RcvStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus2.valrevexDisableBackColor = False
        Me.RcvStatus2.valrevexDisableText = True
        Me.RcvStatus2.valrevexDpArrayIndex = 1
        Me.RcvStatus2.valrevexDpName = "Rcv Status"
        Me.RcvStatus2.valrevexGrpIndex = 1
        '
        'RcvStatus1
        '
        Me.RcvStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus1.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RcvStatus1.Location = New System.Drawing.Point(56, 29)
        Me.RcvStatus1.Name = "RcvStatus1"
        Me.RcvStatus1.Size = New System.Drawing.Size(54, 21)
        Me.RcvStatus1.TabIndex = 201
        Me.RcvStatus1.Text = "-"
        Me.RcvStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus1.valrevexDisableBackColor = False
        Me.RcvStatus1.valrevexDisableText = True
        Me.RcvStatus1.valrevexDpName = "Rcv Status"
        Me.RcvStatus1.valrevexGrpIndex = 1
        '
        'CctForceOut16
        '
        Me.CctForceOut16.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut16.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut16.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut16.ItemHeight = 13
        Me.CctForceOut16.Location = New System.Drawing.Point(256, 356)
        Me.CctForceOut16.MaxDropDownItems = 15
        Me.CctForceOut16.Name = "CctForceOut16"
        Me.CctForceOut16.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut16.TabIndex = 315
        Me.CctForceOut16.valrevexDisableText = False
        Me.CctForceOut16.valrevexDpAdditionalValue = "-"
        Me.CctForceOut16.valrevexDpArrayIndex = 15
        Me.CctForceOut16.valrevexDpMax = 0
        Me.CctForceOut16.valrevexDpMin = 0
        Me.CctForceOut16.valrevexDpName = "Cct Force"
        Me.CctForceOut16.valrevexGrpIndex = 1
        '
        'CctForceOut15
        '
        Me.CctForceOut15.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut15.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut15.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut15.ItemHeight = 13
        Me.CctForceOut15.Location = New System.Drawing.Point(256, 335)
        Me.CctForceOut15.MaxDropDownItems = 15
        Me.CctForceOut15.Name = "CctForceOut15"
        Me.CctForceOut15.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut15.TabIndex = 308
        Me.CctForceOut15.valrevexDisableText = False
        Me.CctForceOut15.valrevexDpAdditionalValue = "-"
        Me.CctForceOut15.valrevexDpArrayIndex = 14
        Me.CctForceOut15.valrevexDpMax = 0
        Me.CctForceOut15.valrevexDpMin = 0
        Me.CctForceOut15.valrevexDpName = "Cct Force"
        Me.CctForceOut15.valrevexGrpIndex = 1
        '
        'CctForceOut14
        '
        Me.CctForceOut14.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut14.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut14.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut14.ItemHeight = 13
        Me.CctForceOut14.Location = New System.Drawing.Point(256, 314)
        Me.CctForceOut14.MaxDropDownItems = 15
        Me.CctForceOut14.Name = "CctForceOut14"
        Me.CctForceOut14.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut14.TabIndex = 301
        Me.CctForceOut14.valrevexDisableText = False
        Me.CctForceOut14.valrevexDpAdditionalValue = "-"
        Me.CctForceOut14.valrevexDpArrayIndex = 13
        Me.CctForceOut14.valrevexDpMax = 0
        Me.CctForceOut14.valrevexDpMin = 0
        Me.CctForceOut14.valrevexDpName = "Cct Force"
        Me.CctForceOut14.valrevexGrpIndex = 1
        '
        'CctForceOut13
        '
        Me.CctForceOut13.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut13.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut13.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut13.ItemHeight = 13
        Me.CctForceOut13.Location = New System.Drawing.Point(256, 293)
        Me.CctForceOut13.MaxDropDownItems = 15
        Me.CctForceOut13.Name = "CctForceOut13"
        Me.CctForceOut13.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut13.TabIndex = 294
        Me.CctForceOut13.valrevexDisableText = False
        Me.CctForceOut13.valrevexDpAdditionalValue = "-"
        Me.CctForceOut13.valrevexDpArrayIndex = 12
        Me.CctForceOut13.valrevexDpMax = 0
        Me.CctForceOut13.valrevexDpMin = 0
        Me.CctForceOut13.valrevexDpName = "Cct Force"
        Me.CctForceOut13.valrevexGrpIndex = 1
        '
        'CctForceOut12
        '
        Me.CctForceOut12.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut12.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut12.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut12.ItemHeight = 13
        Me.CctForceOut12.Location = New System.Drawing.Point(256, 268)
        Me.CctForceOut12.MaxDropDownItems = 15
        Me.CctForceOut12.Name = "CctForceOut12"
        Me.CctForceOut12.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut12.TabIndex = 285
        Me.CctForceOut12.valrevexDisableText = False
        Me.CctForceOut12.valrevexDpAdditionalValue = "-"
        Me.CctForceOut12.valrevexDpArrayIndex = 11
        Me.CctForceOut12.valrevexDpMax = 0
        Me.CctForceOut12.valrevexDpMin = 0
        Me.CctForceOut12.valrevexDpName = "Cct Force"
        Me.CctForceOut12.valrevexGrpIndex = 1
        '
        'CctForceOut11
        '
        Me.CctForceOut11.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut11.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut11.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut11.ItemHeight = 13
        Me.CctForceOut11.Location = New System.Drawing.Point(256, 247)
        Me.CctForceOut11.MaxDropDownItems = 15
        Me.CctForceOut11.Name = "CctForceOut11"
        Me.CctForceOut11.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut11.TabIndex = 278
        Me.CctForceOut11.valrevexDisableText = False
        Me.CctForceOut11.valrevexDpAdditionalValue = "-"
        Me.CctForceOut11.valrevexDpArrayIndex = 10
        Me.CctForceOut11.valrevexDpMax = 0
        Me.CctForceOut11.valrevexDpMin = 0
        Me.CctForceOut11.valrevexDpName = "Cct Force"
        Me.CctForceOut11.valrevexGrpIndex = 1
        '
        'CctForceOut10
        '
        Me.CctForceOut10.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut10.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut10.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut10.ItemHeight = 13
        Me.CctForceOut10.Location = New System.Drawing.Point(256, 226)
        Me.CctForceOut10.MaxDropDownItems = 15
        Me.CctForceOut10.Name = "CctForceOut10"
        Me.CctForceOut10.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut10.TabIndex = 271
        Me.CctForceOut10.valrevexDisableText = False
        Me.CctForceOut10.valrevexDpAdditionalValue = "-"
        Me.CctForceOut10.valrevexDpArrayIndex = 9
        Me.CctForceOut10.valrevexDpMax = 0
        Me.CctForceOut10.valrevexDpMin = 0
        Me.CctForceOut10.valrevexDpName = "Cct Force"
        Me.CctForceOut10.valrevexGrpIndex = 1
        '
        'CctForceOut9
        '
        Me.CctForceOut9.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut9.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut9.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut9.ItemHeight = 13
        Me.CctForceOut9.Location = New System.Drawing.Point(256, 205)
        Me.CctForceOut9.MaxDropDownItems = 15
        Me.CctForceOut9.Name = "CctForceOut9"
        Me.CctForceOut9.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut9.TabIndex = 264
        Me.CctForceOut9.valrevexDisableText = False
        Me.CctForceOut9.valrevexDpAdditionalValue = "-"
        Me.CctForceOut9.valrevexDpArrayIndex = 8
        Me.CctForceOut9.valrevexDpMax = 0
        Me.CctForceOut9.valrevexDpMin = 0
        Me.CctForceOut9.valrevexDpName = "Cct Force"
        Me.CctForceOut9.valrevexGrpIndex = 1
        '
        'CctForceOut8
        '
        Me.CctForceOut8.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut8.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut8.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut8.ItemHeight = 13
        Me.CctForceOut8.Location = New System.Drawing.Point(256, 180)
        Me.CctForceOut8.MaxDropDownItems = 15
        Me.CctForceOut8.Name = "CctForceOut8"
        Me.CctForceOut8.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut8.TabIndex = 255
        Me.CctForceOut8.valrevexDisableText = False
        Me.CctForceOut8.valrevexDpAdditionalValue = "-"
        Me.CctForceOut8.valrevexDpArrayIndex = 7
        Me.CctForceOut8.valrevexDpMax = 0
        Me.CctForceOut8.valrevexDpMin = 0
        Me.CctForceOut8.valrevexDpName = "Cct Force"
        Me.CctForceOut8.valrevexGrpIndex = 1
        '
        'CctForceOut7
        '
        Me.CctForceOut7.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut7.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut7.ItemHeight = 13
        Me.CctForceOut7.Location = New System.Drawing.Point(256, 159)
        Me.CctForceOut7.MaxDropDownItems = 15
        Me.CctForceOut7.Name = "CctForceOut7"
        Me.CctForceOut7.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut7.TabIndex = 248
        Me.CctForceOut7.valrevexDisableText = False
        Me.CctForceOut7.valrevexDpAdditionalValue = "-"
        Me.CctForceOut7.valrevexDpArrayIndex = 6
        Me.CctForceOut7.valrevexDpMax = 0
        Me.CctForceOut7.valrevexDpMin = 0
        Me.CctForceOut7.valrevexDpName = "Cct Force"
        Me.CctForceOut7.valrevexGrpIndex = 1
        '
        'CctForceOut6
        '
        Me.CctForceOut6.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut6.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut6.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut6.ItemHeight = 13
        Me.CctForceOut6.Location = New System.Drawing.Point(256, 138)
        Me.CctForceOut6.MaxDropDownItems = 15
        Me.CctForceOut6.Name = "CctForceOut6"
        Me.CctForceOut6.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut6.TabIndex = 241
        Me.CctForceOut6.valrevexDisableText = False
        Me.CctForceOut6.valrevexDpAdditionalValue = "-"
        Me.CctForceOut6.valrevexDpArrayIndex = 5
        Me.CctForceOut6.valrevexDpMax = 0
        Me.CctForceOut6.valrevexDpMin = 0
        Me.CctForceOut6.valrevexDpName = "Cct Force"
        Me.CctForceOut6.valrevexGrpIndex = 1
        '
        'CctForceOut5
        '
        Me.CctForceOut5.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut5.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut5.ItemHeight = 13
        Me.CctForceOut5.Location = New System.Drawing.Point(256, 117)
        Me.CctForceOut5.MaxDropDownItems = 15
        Me.CctForceOut5.Name = "CctForceOut5"
        Me.CctForceOut5.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut5.TabIndex = 234
        Me.CctForceOut5.valrevexDisableText = False
        Me.CctForceOut5.valrevexDpAdditionalValue = "-"
        Me.CctForceOut5.valrevexDpArrayIndex = 4
        Me.CctForceOut5.valrevexDpMax = 0
        Me.CctForceOut5.valrevexDpMin = 0
        Me.CctForceOut5.valrevexDpName = "Cct Force"
        Me.CctForceOut5.valrevexGrpIndex = 1
        '
        'CctForceOut4
        '
        Me.CctForceOut4.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut4.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut4.ItemHeight = 13
        Me.CctForceOut4.Location = New System.Drawing.Point(256, 92)
        Me.CctForceOut4.MaxDropDownItems = 15
        Me.CctForceOut4.Name = "CctForceOut4"
        Me.CctForceOut4.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut4.TabIndex = 225
        Me.CctForceOut4.valrevexDisableText = False
        Me.CctForceOut4.valrevexDpAdditionalValue = "-"
        Me.CctForceOut4.valrevexDpArrayIndex = 3
        Me.CctForceOut4.valrevexDpMax = 0
        Me.CctForceOut4.valrevexDpMin = 0
        Me.CctForceOut4.valrevexDpName = "Cct Force"
        Me.CctForceOut4.valrevexGrpIndex = 1
        '
        'CctForceOut3
        '
        Me.CctForceOut3.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut3.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut3.ItemHeight = 13
        Me.CctForceOut3.Location = New System.Drawing.Point(256, 71)
        Me.CctForceOut3.MaxDropDownItems = 15
        Me.CctForceOut3.Name = "CctForceOut3"
        Me.CctForceOut3.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut3.TabIndex = 218
        Me.CctForceOut3.valrevexDisableText = False
        Me.CctForceOut3.valrevexDpAdditionalValue = "-"
        Me.CctForceOut3.valrevexDpArrayIndex = 2
        Me.CctForceOut3.valrevexDpMax = 0
        Me.CctForceOut3.valrevexDpMin = 0
        Me.CctForceOut3.valrevexDpName = "Cct Force"
        Me.CctForceOut3.valrevexGrpIndex = 1
        '
        'CctForceOut2
        '
        Me.CctForceOut2.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut2.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut2.ItemHeight = 13
        Me.CctForceOut2.Location = New System.Drawing.Point(256, 50)
        Me.CctForceOut2.MaxDropDownItems = 15
        Me.CctForceOut2.Name = "CctForceOut2"
        Me.CctForceOut2.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut2.TabIndex = 211
        Me.CctForceOut2.valrevexDisableText = False
        Me.CctForceOut2.valrevexDpAdditionalValue = "-"
        Me.CctForceOut2.valrevexDpArrayIndex = 1
        Me.CctForceOut2.valrevexDpMax = 0
        Me.CctForceOut2.valrevexDpMin = 0
        Me.CctForceOut2.valrevexDpName = "Cct Force"
        Me.CctForceOut2.valrevexGrpIndex = 1
        '
        'CctForceOut1
        '
        Me.CctForceOut1.BackColor = System.Drawing.SystemColors.Window
        Me.CctForceOut1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForceOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForceOut1.ForeColor = System.Drawing.Color.Black
        Me.CctForceOut1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForceOut1.ItemHeight = 13
        Me.CctForceOut1.Location = New System.Drawing.Point(256, 29)
        Me.CctForceOut1.MaxDropDownItems = 15
        Me.CctForceOut1.Name = "CctForceOut1"
        Me.CctForceOut1.Size = New System.Drawing.Size(65, 21)
        Me.CctForceOut1.TabIndex = 204
        Me.CctForceOut1.valrevexDisableText = False
        Me.CctForceOut1.valrevexDpAdditionalValue = "-"
        Me.CctForceOut1.valrevexDpMax = 0
        Me.CctForceOut1.valrevexDpMin = 0
        Me.CctForceOut1.valrevexDpName = "Cct Force"
        Me.CctForceOut1.valrevexGrpIndex = 1
        '
        'lblCctForceOut
        '
        Me.lblCctForceOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctForceOut.Location = New System.Drawing.Point(256, 9)
        Me.lblCctForceOut.Name = "lblCctForceOut"
        Me.lblCctForceOut.Size = New System.Drawing.Size(65, 16)
        Me.lblCctForceOut.TabIndex = 196
        Me.lblCctForceOut.Text = "Force"
        Me.lblCctForceOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctForceOut.valrevexDpName = "Cct Force"
        Me.lblCctForceOut.valrevexGrpIndex = 1
        '
        'OutputStatus3
        '
        Me.OutputStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus3.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus3.Location = New System.Drawing.Point(416, 71)
        Me.OutputStatus3.Name = "OutputStatus3"
        Me.OutputStatus3.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus3.TabIndex = 220
        Me.OutputStatus3.Text = "-"
        Me.OutputStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus3.valrevexDisableBackColor = False
        Me.OutputStatus3.valrevexDisableText = True
        Me.OutputStatus3.valrevexDpArrayIndex = 2
        Me.OutputStatus3.valrevexDpName = "Output Status 1 to 4"
        Me.OutputStatus3.valrevexGrpIndex = 1
        '
        'OutputStatus4
        '
        Me.OutputStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus4.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus4.Location = New System.Drawing.Point(416, 92)
        Me.OutputStatus4.Name = "OutputStatus4"
        Me.OutputStatus4.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus4.TabIndex = 227
        Me.OutputStatus4.Text = "-"
        Me.OutputStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus4.valrevexDisableBackColor = False
        Me.OutputStatus4.valrevexDisableText = True
        Me.OutputStatus4.valrevexDpArrayIndex = 3
        Me.OutputStatus4.valrevexDpName = "Output Status 1 to 4"
        Me.OutputStatus4.valrevexGrpIndex = 1
        '
        'OutputStatus5
        '
        Me.OutputStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus5.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus5.Location = New System.Drawing.Point(416, 117)
        Me.OutputStatus5.Name = "OutputStatus5"
        Me.OutputStatus5.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus5.TabIndex = 236
        Me.OutputStatus5.Text = "-"
        Me.OutputStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus5.valrevexDisableBackColor = False
        Me.OutputStatus5.valrevexDisableText = True
        Me.OutputStatus5.valrevexDpName = "Output Status 5 to 8"
        Me.OutputStatus5.valrevexGrpIndex = 1
        '
        'OutputStatus6
        '
        Me.OutputStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus6.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus6.FormatToType = valrevexLabel.FormatType.None
        Me.OutputStatus6.Location = New System.Drawing.Point(416, 138)
        Me.OutputStatus6.Name = "OutputStatus6"
        Me.OutputStatus6.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus6.TabIndex = 243
        Me.OutputStatus6.Text = "-"
        Me.OutputStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus6.valrevexDisableBackColor = False
        Me.OutputStatus6.valrevexDisableText = True
        Me.OutputStatus6.valrevexDpArrayIndex = 1
        Me.OutputStatus6.valrevexDpName = "Output Status 5 to 8"
        Me.OutputStatus6.valrevexGrpIndex = 1
        '
        'OutputStatus7
        '
        Me.OutputStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus7.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus7.FormatToType = valrevexLabel.FormatType.None
        Me.OutputStatus7.Location = New System.Drawing.Point(416, 159)
        Me.OutputStatus7.Name = "OutputStatus7"
        Me.OutputStatus7.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus7.TabIndex = 250
        Me.OutputStatus7.Text = "-"
        Me.OutputStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus7.valrevexDisableBackColor = False
        Me.OutputStatus7.valrevexDisableText = True
        Me.OutputStatus7.valrevexDpArrayIndex = 2
        Me.OutputStatus7.valrevexDpName = "Output Status 5 to 8"
        Me.OutputStatus7.valrevexGrpIndex = 1
        '
        'OutputStatus8
        '
        Me.OutputStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus8.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus8.Location = New System.Drawing.Point(416, 180)
        Me.OutputStatus8.Name = "OutputStatus8"
        Me.OutputStatus8.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus8.TabIndex = 257
        Me.OutputStatus8.Text = "-"
        Me.OutputStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus8.valrevexDisableBackColor = False
        Me.OutputStatus8.valrevexDisableText = True
        Me.OutputStatus8.valrevexDpArrayIndex = 3
        Me.OutputStatus8.valrevexDpName = "Output Status 5 to 8"
        Me.OutputStatus8.valrevexGrpIndex = 1
        '
        'OutputStatus9
        '
        Me.OutputStatus9.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus9.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus9.Location = New System.Drawing.Point(416, 205)
        Me.OutputStatus9.Name = "OutputStatus9"
        Me.OutputStatus9.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus9.TabIndex = 266
        Me.OutputStatus9.Text = "-"
        Me.OutputStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus9.valrevexDisableBackColor = False
        Me.OutputStatus9.valrevexDisableText = True
        Me.OutputStatus9.valrevexDpName = "Output Status 9 to 12"
        Me.OutputStatus9.valrevexGrpIndex = 1
        '
        'OutputStatus10
        '
        Me.OutputStatus10.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus10.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus10.Location = New System.Drawing.Point(416, 226)
        Me.OutputStatus10.Name = "OutputStatus10"
        Me.OutputStatus10.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus10.TabIndex = 273
        Me.OutputStatus10.Text = "-"
        Me.OutputStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus10.valrevexDisableBackColor = False
        Me.OutputStatus10.valrevexDisableText = True
        Me.OutputStatus10.valrevexDpArrayIndex = 1
        Me.OutputStatus10.valrevexDpName = "Output Status 9 to 12"
        Me.OutputStatus10.valrevexGrpIndex = 1
        '
        'OutputStatus11
        '
        Me.OutputStatus11.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus11.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus11.Location = New System.Drawing.Point(416, 247)
        Me.OutputStatus11.Name = "OutputStatus11"
        Me.OutputStatus11.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus11.TabIndex = 280
        Me.OutputStatus11.Text = "-"
        Me.OutputStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus11.valrevexDisableBackColor = False
        Me.OutputStatus11.valrevexDisableText = True
        Me.OutputStatus11.valrevexDpArrayIndex = 2
        Me.OutputStatus11.valrevexDpName = "Output Status 9 to 12"
        Me.OutputStatus11.valrevexGrpIndex = 1
        '
        'OutputStatus12
        '
        Me.OutputStatus12.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus12.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus12.FormatToType = valrevexLabel.FormatType.None
        Me.OutputStatus12.Location = New System.Drawing.Point(416, 268)
        Me.OutputStatus12.Name = "OutputStatus12"
        Me.OutputStatus12.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus12.TabIndex = 287
        Me.OutputStatus12.Text = "-"
        Me.OutputStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus12.valrevexDisableBackColor = False
        Me.OutputStatus12.valrevexDisableText = True
        Me.OutputStatus12.valrevexDpArrayIndex = 3
        Me.OutputStatus12.valrevexDpName = "Output Status 9 to 12"
        Me.OutputStatus12.valrevexGrpIndex = 1
        '
        'OutputStatus13
        '
        Me.OutputStatus13.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus13.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus13.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus13.Location = New System.Drawing.Point(416, 293)
        Me.OutputStatus13.Name = "OutputStatus13"
        Me.OutputStatus13.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus13.TabIndex = 296
        Me.OutputStatus13.Text = "-"
        Me.OutputStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus13.valrevexDisableBackColor = False
        Me.OutputStatus13.valrevexDisableText = True
        Me.OutputStatus13.valrevexDpName = "Output Status 13 to 16"
        Me.OutputStatus13.valrevexGrpIndex = 1
        '
        'OutputStatus14
        '
        Me.OutputStatus14.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus14.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus14.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus14.Location = New System.Drawing.Point(416, 314)
        Me.OutputStatus14.Name = "OutputStatus14"
        Me.OutputStatus14.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus14.TabIndex = 303
        Me.OutputStatus14.Text = "-"
        Me.OutputStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus14.valrevexDisableBackColor = False
        Me.OutputStatus14.valrevexDisableText = True
        Me.OutputStatus14.valrevexDpArrayIndex = 1
        Me.OutputStatus14.valrevexDpName = "Output Status 13 to 16"
        Me.OutputStatus14.valrevexGrpIndex = 1
        '
        'OutputStatus15
        '
        Me.OutputStatus15.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus15.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus15.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus15.Location = New System.Drawing.Point(416, 335)
        Me.OutputStatus15.Name = "OutputStatus15"
        Me.OutputStatus15.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus15.TabIndex = 310
        Me.OutputStatus15.Text = "-"
        Me.OutputStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus15.valrevexDisableBackColor = False
        Me.OutputStatus15.valrevexDisableText = True
        Me.OutputStatus15.valrevexDpArrayIndex = 2
        Me.OutputStatus15.valrevexDpName = "Output Status 13 to 16"
        Me.OutputStatus15.valrevexGrpIndex = 1
        '
        'OutputStatus16
        '
        Me.OutputStatus16.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus16.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus16.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus16.Location = New System.Drawing.Point(416, 356)
        Me.OutputStatus16.Name = "OutputStatus16"
        Me.OutputStatus16.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus16.TabIndex = 317
        Me.OutputStatus16.Text = "-"
        Me.OutputStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus16.valrevexDisableBackColor = False
        Me.OutputStatus16.valrevexDisableText = True
        Me.OutputStatus16.valrevexDpArrayIndex = 3
        Me.OutputStatus16.valrevexDpName = "Output Status 13 to 16"
        Me.OutputStatus16.valrevexGrpIndex = 1
        '
        'OutputStatus2
        '
        Me.OutputStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus2.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputStatus2.Location = New System.Drawing.Point(416, 50)
        Me.OutputStatus2.Name = "OutputStatus2"
        Me.OutputStatus2.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus2.TabIndex = 213
        Me.OutputStatus2.Text = "-"
        Me.OutputStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus2.valrevexDisableBackColor = False
        Me.OutputStatus2.valrevexDisableText = True
        Me.OutputStatus2.valrevexDpArrayIndex = 1
        Me.OutputStatus2.valrevexDpName = "Output Status 1 to 4"
        Me.OutputStatus2.valrevexGrpIndex = 1
        '
        'OutputStatus1
        '
        Me.OutputStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.OutputStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputStatus1.ForeColor = System.Drawing.Color.Black
        Me.OutputStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.OutputStatus1.Location = New System.Drawing.Point(416, 29)
        Me.OutputStatus1.Name = "OutputStatus1"
        Me.OutputStatus1.Size = New System.Drawing.Size(54, 21)
        Me.OutputStatus1.TabIndex = 206
        Me.OutputStatus1.Text = "-"
        Me.OutputStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputStatus1.valrevexDisableBackColor = False
        Me.OutputStatus1.valrevexDisableText = True
        Me.OutputStatus1.valrevexDpName = "Output Status 1 to 4"
        Me.OutputStatus1.valrevexGrpIndex = 1
        '
        'lblOutputStatus
        '
        Me.lblOutputStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputStatus.Location = New System.Drawing.Point(416, 9)
        Me.lblOutputStatus.Name = "lblOutputStatus"
        Me.lblOutputStatus.Size = New System.Drawing.Size(60, 16)
        Me.lblOutputStatus.TabIndex = 198
        Me.lblOutputStatus.Text = "Outputs"
        Me.lblOutputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblOutputStatus.valrevexDpName = "Output Status"
        Me.lblOutputStatus.valrevexGrpIndex = 1
        '
        'lblOutput2
        '
        Me.lblOutput2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput2.Location = New System.Drawing.Point(8, 50)
        Me.lblOutput2.Name = "lblOutput2"
        Me.lblOutput2.Size = New System.Drawing.Size(25, 21)
        Me.lblOutput2.TabIndex = 207
        Me.lblOutput2.Text = "2"
        Me.lblOutput2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOutput3
        '
        Me.lblOutput3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput3.Location = New System.Drawing.Point(8, 71)
        Me.lblOutput3.Name = "lblOutput3"
    End Sub

End Class
