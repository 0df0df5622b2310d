Imports ValrevexControls.valrevexLabel
Imports ValrevexControls.valrevexCheckBox
Imports ValrevexControls.valrevexTextBox
Imports ValrevexControls.valrevexComboBox
Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        'XmtStatus7
        '
        Me.XmtStatus7.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus7.TabIndex = 126
        Me.XmtStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus7.valrevexDisableBackColor = False
        Me.XmtStatus7.valrevexDisableText = False
        Me.XmtStatus7.valrevexDpArrayIndex = 6
        Me.XmtStatus7.valrevexDpName = "Xmt Status"
        Me.XmtStatus7.valrevexGrpIndex = 1
        '
        'XmtStatus8
        '
        Me.XmtStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus8.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus8.FormatToType = 0
        Me.XmtStatus8.Location = New System.Drawing.Point(355, 177)
        Me.XmtStatus8.Name = "XmtStatus8"
        Me.XmtStatus8.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus8.TabIndex = 125
        Me.XmtStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus8.valrevexDisableBackColor = False
        Me.XmtStatus8.valrevexDisableText = False
        Me.XmtStatus8.valrevexDpArrayIndex = 7
        Me.XmtStatus8.valrevexDpName = "Xmt Status"
        Me.XmtStatus8.valrevexGrpIndex = 1
        '
        'XmtStatus9
        '
        Me.XmtStatus9.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus9.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus9.FormatToType = 0
        Me.XmtStatus9.Location = New System.Drawing.Point(355, 202)
        Me.XmtStatus9.Name = "XmtStatus9"
        Me.XmtStatus9.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus9.TabIndex = 124
        Me.XmtStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus9.valrevexDisableBackColor = False
        Me.XmtStatus9.valrevexDisableText = False
        Me.XmtStatus9.valrevexDpArrayIndex = 8
        Me.XmtStatus9.valrevexDpName = "Xmt Status"
        Me.XmtStatus9.valrevexGrpIndex = 1
        '
        'XmtStatus10
        '
        Me.XmtStatus10.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus10.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus10.FormatToType = 0
        Me.XmtStatus10.Location = New System.Drawing.Point(355, 223)
        Me.XmtStatus10.Name = "XmtStatus10"
        Me.XmtStatus10.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus10.TabIndex = 123
        Me.XmtStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus10.valrevexDisableBackColor = False
        Me.XmtStatus10.valrevexDisableText = False
        Me.XmtStatus10.valrevexDpArrayIndex = 9
        Me.XmtStatus10.valrevexDpName = "Xmt Status"
        Me.XmtStatus10.valrevexGrpIndex = 1
        '
        'XmtStatus11
        '
        Me.XmtStatus11.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus11.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus11.FormatToType = 0
        Me.XmtStatus11.Location = New System.Drawing.Point(355, 244)
        Me.XmtStatus11.Name = "XmtStatus11"
        Me.XmtStatus11.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus11.TabIndex = 122
        Me.XmtStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus11.valrevexDisableBackColor = False
        Me.XmtStatus11.valrevexDisableText = False
        Me.XmtStatus11.valrevexDpArrayIndex = 10
        Me.XmtStatus11.valrevexDpName = "Xmt Status"
        Me.XmtStatus11.valrevexGrpIndex = 1
        '
        'XmtStatus12
        '
        Me.XmtStatus12.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus12.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus12.FormatToType = 0
        Me.XmtStatus12.Location = New System.Drawing.Point(355, 265)
        Me.XmtStatus12.Name = "XmtStatus12"
        Me.XmtStatus12.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus12.TabIndex = 121
        Me.XmtStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus12.valrevexDisableBackColor = False
        Me.XmtStatus12.valrevexDisableText = False
        Me.XmtStatus12.valrevexDpArrayIndex = 11
        Me.XmtStatus12.valrevexDpName = "Xmt Status"
        Me.XmtStatus12.valrevexGrpIndex = 1
        '
        'XmtStatus13
        '
        Me.XmtStatus13.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus13.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus13.FormatToType = 0
        Me.XmtStatus13.Location = New System.Drawing.Point(355, 290)
        Me.XmtStatus13.Name = "XmtStatus13"
        Me.XmtStatus13.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus13.TabIndex = 120
        Me.XmtStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus13.valrevexDisableBackColor = False
        Me.XmtStatus13.valrevexDisableText = False
        Me.XmtStatus13.valrevexDpArrayIndex = 12
        Me.XmtStatus13.valrevexDpName = "Xmt Status"
        Me.XmtStatus13.valrevexGrpIndex = 1
        '
        'XmtStatus14
        '
        Me.XmtStatus14.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus14.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus14.FormatToType = 0
        Me.XmtStatus14.Location = New System.Drawing.Point(355, 311)
        Me.XmtStatus14.Name = "XmtStatus14"
        Me.XmtStatus14.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus14.TabIndex = 119
        Me.XmtStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus14.valrevexDisableBackColor = False
        Me.XmtStatus14.valrevexDisableText = False
        Me.XmtStatus14.valrevexDpArrayIndex = 13
        Me.XmtStatus14.valrevexDpName = "Xmt Status"
        Me.XmtStatus14.valrevexGrpIndex = 1
        '
        'XmtStatus15
        '
        Me.XmtStatus15.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus15.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus15.FormatToType = 0
        Me.XmtStatus15.Location = New System.Drawing.Point(355, 332)
        Me.XmtStatus15.Name = "XmtStatus15"
        Me.XmtStatus15.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus15.TabIndex = 118
        Me.XmtStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus15.valrevexDisableBackColor = False
        Me.XmtStatus15.valrevexDisableText = False
        Me.XmtStatus15.valrevexDpArrayIndex = 14
        Me.XmtStatus15.valrevexDpName = "Xmt Status"
        Me.XmtStatus15.valrevexGrpIndex = 1
        '
        'XmtStatus16
        '
        Me.XmtStatus16.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus16.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus16.FormatToType = 0
        Me.XmtStatus16.Location = New System.Drawing.Point(355, 353)
        Me.XmtStatus16.Name = "XmtStatus16"
        Me.XmtStatus16.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus16.TabIndex = 117
        Me.XmtStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus16.valrevexDisableBackColor = False
        Me.XmtStatus16.valrevexDisableText = False
        Me.XmtStatus16.valrevexDpArrayIndex = 15
        Me.XmtStatus16.valrevexDpName = "Xmt Status"
        Me.XmtStatus16.valrevexGrpIndex = 1
        '
        'XmtStatus2
        '
        Me.XmtStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus2.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus2.FormatToType = 0
        Me.XmtStatus2.Location = New System.Drawing.Point(355, 47)
        Me.XmtStatus2.Name = "XmtStatus2"
        Me.XmtStatus2.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus2.TabIndex = 116
        Me.XmtStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus2.valrevexDisableBackColor = False
        Me.XmtStatus2.valrevexDisableText = False
        Me.XmtStatus2.valrevexDpArrayIndex = 1
        Me.XmtStatus2.valrevexDpName = "Xmt Status"
        Me.XmtStatus2.valrevexGrpIndex = 1
        '
        'XmtStatus1
        '
        Me.XmtStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus1.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus1.FormatToType = 0
        Me.XmtStatus1.Location = New System.Drawing.Point(355, 26)
        Me.XmtStatus1.Name = "XmtStatus1"
        Me.XmtStatus1.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus1.TabIndex = 115
        Me.XmtStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus1.valrevexDisableBackColor = False
        Me.XmtStatus1.valrevexDisableText = False
        Me.XmtStatus1.valrevexDpName = "Xmt Status"
        Me.XmtStatus1.valrevexGrpIndex = 1
        '
        'lblForeignAlarm
        '
        Me.lblForeignAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForeignAlarm.Location = New System.Drawing.Point(413, 9)
        Me.lblForeignAlarm.Name = "lblForeignAlarm"
        Me.lblForeignAlarm.Size = New System.Drawing.Size(72, 16)
        Me.lblForeignAlarm.TabIndex = 114
        Me.lblForeignAlarm.Text = "Farend Alert"
        Me.lblForeignAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblForeignAlarm.valrevexDpName = "Alert Enabled"
        Me.lblForeignAlarm.valrevexGrpIndex = 1
        '
        'CctForce16
        '
        Me.CctForce16.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce16.ForeColor = System.Drawing.Color.Black
        Me.CctForce16.FormatToType = 0
        Me.CctForce16.ItemHeight = 13
        Me.CctForce16.Location = New System.Drawing.Point(106, 353)
        Me.CctForce16.MaxDropDownItems = 15
        Me.CctForce16.Name = "CctForce16"
        Me.CctForce16.Size = New System.Drawing.Size(65, 21)
        Me.CctForce16.TabIndex = 113
        Me.CctForce16.valrevexDisableText = False
        Me.CctForce16.valrevexDpAdditionalValue = "-"
        Me.CctForce16.valrevexDpArrayIndex = 15
        Me.CctForce16.valrevexDpMax = 0
        Me.CctForce16.valrevexDpMin = 0
        Me.CctForce16.valrevexDpName = "Cct Force"
        Me.CctForce16.valrevexGrpIndex = 1
        '
        'CctForce15
        '
        Me.CctForce15.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce15.ForeColor = System.Drawing.Color.Black
        Me.CctForce15.FormatToType = 0
        Me.CctForce15.ItemHeight = 13
        Me.CctForce15.Location = New System.Drawing.Point(106, 332)
        Me.CctForce15.MaxDropDownItems = 15
        Me.CctForce15.Name = "CctForce15"
        Me.CctForce15.Size = New System.Drawing.Size(65, 21)
        Me.CctForce15.TabIndex = 112
        Me.CctForce15.valrevexDisableText = False
        Me.CctForce15.valrevexDpAdditionalValue = "-"
        Me.CctForce15.valrevexDpArrayIndex = 14
        Me.CctForce15.valrevexDpMax = 0
        Me.CctForce15.valrevexDpMin = 0
        Me.CctForce15.valrevexDpName = "Cct Force"
        Me.CctForce15.valrevexGrpIndex = 1
        '
        'CctForce14
        '
        Me.CctForce14.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce14.ForeColor = System.Drawing.Color.Black
        Me.CctForce14.FormatToType = 0
        Me.CctForce14.ItemHeight = 13
        Me.CctForce14.Location = New System.Drawing.Point(106, 311)
        Me.CctForce14.MaxDropDownItems = 15
        Me.CctForce14.Name = "CctForce14"
        Me.CctForce14.Size = New System.Drawing.Size(65, 21)
        Me.CctForce14.TabIndex = 111
        Me.CctForce14.valrevexDisableText = False
        Me.CctForce14.valrevexDpAdditionalValue = "-"
        Me.CctForce14.valrevexDpArrayIndex = 13
        Me.CctForce14.valrevexDpMax = 0
        Me.CctForce14.valrevexDpMin = 0
        Me.CctForce14.valrevexDpName = "Cct Force"
        Me.CctForce14.valrevexGrpIndex = 1
        '
        'CctForce13
        '
        Me.CctForce13.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce13.ForeColor = System.Drawing.Color.Black
        Me.CctForce13.FormatToType = 0
        Me.CctForce13.ItemHeight = 13
        Me.CctForce13.Location = New System.Drawing.Point(106, 290)
        Me.CctForce13.MaxDropDownItems = 15
        Me.CctForce13.Name = "CctForce13"
        Me.CctForce13.Size = New System.Drawing.Size(65, 21)
        Me.CctForce13.TabIndex = 110
        Me.CctForce13.valrevexDisableText = False
        Me.CctForce13.valrevexDpAdditionalValue = "-"
        Me.CctForce13.valrevexDpArrayIndex = 12
        Me.CctForce13.valrevexDpMax = 0
        Me.CctForce13.valrevexDpMin = 0
        Me.CctForce13.valrevexDpName = "Cct Force"
        Me.CctForce13.valrevexGrpIndex = 1
        '
        'CctForce12
        '
        Me.CctForce12.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce12.ForeColor = System.Drawing.Color.Black
        Me.CctForce12.FormatToType = 0
        Me.CctForce12.ItemHeight = 13
        Me.CctForce12.Location = New System.Drawing.Point(106, 265)
        Me.CctForce12.MaxDropDownItems = 15
        Me.CctForce12.Name = "CctForce12"
        Me.CctForce12.Size = New System.Drawing.Size(65, 21)
        Me.CctForce12.TabIndex = 109
        Me.CctForce12.valrevexDisableText = False
        Me.CctForce12.valrevexDpAdditionalValue = "-"
        Me.CctForce12.valrevexDpArrayIndex = 11
        Me.CctForce12.valrevexDpMax = 0
        Me.CctForce12.valrevexDpMin = 0
        Me.CctForce12.valrevexDpName = "Cct Force"
        Me.CctForce12.valrevexGrpIndex = 1
        '
        'CctForce11
        '
        Me.CctForce11.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce11.ForeColor = System.Drawing.Color.Black
        Me.CctForce11.FormatToType = 0
        Me.CctForce11.ItemHeight = 13
        Me.CctForce11.Location = New System.Drawing.Point(106, 244)
        Me.CctForce11.MaxDropDownItems = 15
        Me.CctForce11.Name = "CctForce11"
        Me.CctForce11.Size = New System.Drawing.Size(65, 21)
        Me.CctForce11.TabIndex = 108
        Me.CctForce11.valrevexDisableText = False
        Me.CctForce11.valrevexDpAdditionalValue = "-"
        Me.CctForce11.valrevexDpArrayIndex = 10
        Me.CctForce11.valrevexDpMax = 0
        Me.CctForce11.valrevexDpMin = 0
        Me.CctForce11.valrevexDpName = "Cct Force"
        Me.CctForce11.valrevexGrpIndex = 1
        '
        'CctForce10
        '
        Me.CctForce10.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce10.ForeColor = System.Drawing.Color.Black
        Me.CctForce10.FormatToType = 0
        Me.CctForce10.ItemHeight = 13
        Me.CctForce10.Location = New System.Drawing.Point(106, 223)
        Me.CctForce10.MaxDropDownItems = 15
        Me.CctForce10.Name = "CctForce10"
        Me.CctForce10.Size = New System.Drawing.Size(65, 21)
        Me.CctForce10.TabIndex = 107
        Me.CctForce10.valrevexDisableText = False
        Me.CctForce10.valrevexDpAdditionalValue = "-"
        Me.CctForce10.valrevexDpArrayIndex = 9
        Me.CctForce10.valrevexDpMax = 0
        Me.CctForce10.valrevexDpMin = 0
        Me.CctForce10.valrevexDpName = "Cct Force"
        Me.CctForce10.valrevexGrpIndex = 1
        '
        'CctForce9
        '
        Me.CctForce9.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce9.ForeColor = System.Drawing.Color.Black
        Me.CctForce9.FormatToType = 0
        Me.CctForce9.ItemHeight = 13
        Me.CctForce9.Location = New System.Drawing.Point(106, 202)
        Me.CctForce9.MaxDropDownItems = 15
        Me.CctForce9.Name = "CctForce9"
        Me.CctForce9.Size = New System.Drawing.Size(65, 21)
        Me.CctForce9.TabIndex = 106
        Me.CctForce9.valrevexDisableText = False
        Me.CctForce9.valrevexDpAdditionalValue = "-"
        Me.CctForce9.valrevexDpArrayIndex = 8
        Me.CctForce9.valrevexDpMax = 0
        Me.CctForce9.valrevexDpMin = 0
        Me.CctForce9.valrevexDpName = "Cct Force"
        Me.CctForce9.valrevexGrpIndex = 1
        '
        'CctForce8
        '
        Me.CctForce8.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce8.ForeColor = System.Drawing.Color.Black
        Me.CctForce8.FormatToType = 0
        Me.CctForce8.ItemHeight = 13
        Me.CctForce8.Location = New System.Drawing.Point(106, 177)
        Me.CctForce8.MaxDropDownItems = 15
        Me.CctForce8.Name = "CctForce8"
        Me.CctForce8.Size = New System.Drawing.Size(65, 21)
        Me.CctForce8.TabIndex = 105
        Me.CctForce8.valrevexDisableText = False
        Me.CctForce8.valrevexDpAdditionalValue = "-"
        Me.CctForce8.valrevexDpArrayIndex = 7
        Me.CctForce8.valrevexDpMax = 0
        Me.CctForce8.valrevexDpMin = 0
        Me.CctForce8.valrevexDpName = "Cct Force"
        Me.CctForce8.valrevexGrpIndex = 1
        '
        'CctForce7
        '
        Me.CctForce7.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce7.ForeColor = System.Drawing.Color.Black
        Me.CctForce7.FormatToType = 0
        Me.CctForce7.ItemHeight = 13
        Me.CctForce7.Location = New System.Drawing.Point(106, 156)
        Me.CctForce7.MaxDropDownItems = 15
        Me.CctForce7.Name = "CctForce7"
        Me.CctForce7.Size = New System.Drawing.Size(65, 21)
        Me.CctForce7.TabIndex = 104
        Me.CctForce7.valrevexDisableText = False
        Me.CctForce7.valrevexDpAdditionalValue = "-"
        Me.CctForce7.valrevexDpArrayIndex = 6
        Me.CctForce7.valrevexDpMax = 0
        Me.CctForce7.valrevexDpMin = 0
        Me.CctForce7.valrevexDpName = "Cct Force"
        Me.CctForce7.valrevexGrpIndex = 1
        '
        'CctForce6
        '
        Me.CctForce6.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce6.ForeColor = System.Drawing.Color.Black
        Me.CctForce6.FormatToType = 0
        Me.CctForce6.ItemHeight = 13
        Me.CctForce6.Location = New System.Drawing.Point(106, 135)
        Me.CctForce6.MaxDropDownItems = 15
        Me.CctForce6.Name = "CctForce6"
        Me.CctForce6.Size = New System.Drawing.Size(65, 21)
        Me.CctForce6.TabIndex = 103
        Me.CctForce6.valrevexDisableText = False
        Me.CctForce6.valrevexDpAdditionalValue = "-"
        Me.CctForce6.valrevexDpArrayIndex = 5
        Me.CctForce6.valrevexDpMax = 0
        Me.CctForce6.valrevexDpMin = 0
        Me.CctForce6.valrevexDpName = "Cct Force"
        Me.CctForce6.valrevexGrpIndex = 1
        '
        'CctForce5
        '
        Me.CctForce5.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce5.ForeColor = System.Drawing.Color.Black
        Me.CctForce5.FormatToType = 0
        Me.CctForce5.ItemHeight = 13
        Me.CctForce5.Location = New System.Drawing.Point(106, 114)
        Me.CctForce5.MaxDropDownItems = 15
        Me.CctForce5.Name = "CctForce5"
        Me.CctForce5.Size = New System.Drawing.Size(65, 21)
        Me.CctForce5.TabIndex = 102
        Me.CctForce5.valrevexDisableText = False
        Me.CctForce5.valrevexDpAdditionalValue = "-"
        Me.CctForce5.valrevexDpArrayIndex = 4
        Me.CctForce5.valrevexDpMax = 0
        Me.CctForce5.valrevexDpMin = 0
        Me.CctForce5.valrevexDpName = "Cct Force"
        Me.CctForce5.valrevexGrpIndex = 1
        '
        'CctForce4
        '
        Me.CctForce4.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce4.ForeColor = System.Drawing.Color.Black
        Me.CctForce4.FormatToType = 0
        Me.CctForce4.ItemHeight = 13
        Me.CctForce4.Location = New System.Drawing.Point(106, 89)
        Me.CctForce4.MaxDropDownItems = 15
        Me.CctForce4.Name = "CctForce4"
        Me.CctForce4.Size = New System.Drawing.Size(65, 21)
        Me.CctForce4.TabIndex = 101
        Me.CctForce4.valrevexDisableText = False
        Me.CctForce4.valrevexDpAdditionalValue = "-"
        Me.CctForce4.valrevexDpArrayIndex = 3
        Me.CctForce4.valrevexDpMax = 0
        Me.CctForce4.valrevexDpMin = 0
        Me.CctForce4.valrevexDpName = "Cct Force"
        Me.CctForce4.valrevexGrpIndex = 1
        '
        'CctForce3
        '
        Me.CctForce3.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce3.ForeColor = System.Drawing.Color.Black
        Me.CctForce3.FormatToType = 0
        Me.CctForce3.ItemHeight = 13
        Me.CctForce3.Location = New System.Drawing.Point(106, 68)
        Me.CctForce3.MaxDropDownItems = 15
        Me.CctForce3.Name = "CctForce3"
        Me.CctForce3.Size = New System.Drawing.Size(65, 21)
        Me.CctForce3.TabIndex = 100
        Me.CctForce3.valrevexDisableText = False
        Me.CctForce3.valrevexDpAdditionalValue = "-"
        Me.CctForce3.valrevexDpArrayIndex = 2
        Me.CctForce3.valrevexDpMax = 0
        Me.CctForce3.valrevexDpMin = 0
        Me.CctForce3.valrevexDpName = "Cct Force"
        Me.CctForce3.valrevexGrpIndex = 1
        '
        'CctForce2
        '
        Me.CctForce2.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce2.ForeColor = System.Drawing.Color.Black
        Me.CctForce2.FormatToType = 0
        Me.CctForce2.ItemHeight = 13
        Me.CctForce2.Location = New System.Drawing.Point(106, 47)
        Me.CctForce2.MaxDropDownItems = 15
        Me.CctForce2.Name = "CctForce2"
        Me.CctForce2.Size = New System.Drawing.Size(65, 21)
        Me.CctForce2.TabIndex = 99
        Me.CctForce2.valrevexDisableText = False
        Me.CctForce2.valrevexDpAdditionalValue = "-"
        Me.CctForce2.valrevexDpArrayIndex = 1
        Me.CctForce2.valrevexDpMax = 0
        Me.CctForce2.valrevexDpMin = 0
        Me.CctForce2.valrevexDpName = "Cct Force"
        Me.CctForce2.valrevexGrpIndex = 1
        '
        'CctForce1
        '
        Me.CctForce1.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce1.ForeColor = System.Drawing.Color.Black
        Me.CctForce1.FormatToType = 0
        Me.CctForce1.ItemHeight = 13
        Me.CctForce1.Location = New System.Drawing.Point(106, 26)
        Me.CctForce1.MaxDropDownItems = 15
        Me.CctForce1.Name = "CctForce1"
        Me.CctForce1.Size = New System.Drawing.Size(65, 21)
        Me.CctForce1.TabIndex = 98
        Me.CctForce1.valrevexDisableText = False
        Me.CctForce1.valrevexDpAdditionalValue = "-"
        Me.CctForce1.valrevexDpMax = 0
        Me.CctForce1.valrevexDpMin = 0
        Me.CctForce1.valrevexDpName = "Cct Force"
        Me.CctForce1.valrevexGrpIndex = 1
        '
        'lblCctForce
        '
        Me.lblCctForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctForce.Location = New System.Drawing.Point(106, 9)
        Me.lblCctForce.Name = "lblCctForce"
        Me.lblCctForce.Size = New System.Drawing.Size(65, 16)
        Me.lblCctForce.TabIndex = 97
        Me.lblCctForce.Text = "Force"
        Me.lblCctForce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctForce.valrevexDpName = "Cct Force"
        Me.lblCctForce.valrevexGrpIndex = 1
        '
        'ForeignAlarm3
        '
        Me.ForeignAlarm3.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm3.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm3.FormatToType = 0
        Me.ForeignAlarm3.Location = New System.Drawing.Point(413, 68)
        Me.ForeignAlarm3.Name = "ForeignAlarm3"
        Me.ForeignAlarm3.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm3.TabIndex = 96
        Me.ForeignAlarm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm3.valrevexDisableBackColor = False
        Me.ForeignAlarm3.valrevexDisableText = False
        Me.ForeignAlarm3.valrevexDpArrayIndex = 2
        Me.ForeignAlarm3.valrevexDpName = "Far End Status"
        Me.ForeignAlarm3.valrevexGrpIndex = 1
        '
        'ForeignAlarm4
        '
        Me.ForeignAlarm4.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm4.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm4.FormatToType = 0
        Me.ForeignAlarm4.Location = New System.Drawing.Point(413, 89)
        Me.ForeignAlarm4.Name = "ForeignAlarm4"
        Me.ForeignAlarm4.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm4.TabIndex = 95
        Me.ForeignAlarm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm4.valrevexDisableBackColor = False
        Me.ForeignAlarm4.valrevexDisableText = False
        Me.ForeignAlarm4.valrevexDpArrayIndex = 3
        Me.ForeignAlarm4.valrevexDpName = "Far End Status"
        Me.ForeignAlarm4.valrevexGrpIndex = 1
        '
        'ForeignAlarm5
        '
        Me.ForeignAlarm5.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm5.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm5.FormatToType = 0
        Me.ForeignAlarm5.Location = New System.Drawing.Point(413, 114)
        Me.ForeignAlarm5.Name = "ForeignAlarm5"
        Me.ForeignAlarm5.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm5.TabIndex = 94
        Me.ForeignAlarm5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm5.valrevexDisableBackColor = False
        Me.ForeignAlarm5.valrevexDisableText = False
        Me.ForeignAlarm5.valrevexDpArrayIndex = 4
        Me.ForeignAlarm5.valrevexDpName = "Far End Status"
        Me.ForeignAlarm5.valrevexGrpIndex = 1
        '
        'ForeignAlarm6
        '
        Me.ForeignAlarm6.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm6.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm6.FormatToType = 0
        Me.ForeignAlarm6.Location = New System.Drawing.Point(413, 135)
        Me.ForeignAlarm6.Name = "ForeignAlarm6"
        Me.ForeignAlarm6.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm6.TabIndex = 93
        Me.ForeignAlarm6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm6.valrevexDisableBackColor = False
        Me.ForeignAlarm6.valrevexDisableText = False
        Me.ForeignAlarm6.valrevexDpArrayIndex = 5
        Me.ForeignAlarm6.valrevexDpName = "Far End Status"
        Me.ForeignAlarm6.valrevexGrpIndex = 1
        '
        'ForeignAlarm7
        '
        Me.ForeignAlarm7.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm7.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm7.FormatToType = 0
        Me.ForeignAlarm7.Location = New System.Drawing.Point(413, 156)
        Me.ForeignAlarm7.Name = "ForeignAlarm7"
        Me.ForeignAlarm7.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm7.TabIndex = 92
        Me.ForeignAlarm7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm7.valrevexDisableBackColor = False
        Me.ForeignAlarm7.valrevexDisableText = False
        Me.ForeignAlarm7.valrevexDpArrayIndex = 6
        Me.ForeignAlarm7.valrevexDpName = "Far End Status"
        Me.ForeignAlarm7.valrevexGrpIndex = 1
        '
        'ForeignAlarm8
        '
        Me.ForeignAlarm8.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm8.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm8.FormatToType = 0
        Me.ForeignAlarm8.Location = New System.Drawing.Point(413, 177)
        Me.ForeignAlarm8.Name = "ForeignAlarm8"
        Me.ForeignAlarm8.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm8.TabIndex = 91
        Me.ForeignAlarm8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm8.valrevexDisableBackColor = False
        Me.ForeignAlarm8.valrevexDisableText = False
        Me.ForeignAlarm8.valrevexDpArrayIndex = 7
        Me.ForeignAlarm8.valrevexDpName = "Far End Status"
        Me.ForeignAlarm8.valrevexGrpIndex = 1
        '
        'ForeignAlarm9
        '
        Me.ForeignAlarm9.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm9.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm9.FormatToType = 0
        Me.ForeignAlarm9.Location = New System.Drawing.Point(413, 202)
        Me.ForeignAlarm9.Name = "ForeignAlarm9"
        Me.ForeignAlarm9.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm9.TabIndex = 90
        Me.ForeignAlarm9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm9.valrevexDisableBackColor = False
        Me.ForeignAlarm9.valrevexDisableText = False
        Me.ForeignAlarm9.valrevexDpArrayIndex = 8
        Me.ForeignAlarm9.valrevexDpName = "Far End Status"
        Me.ForeignAlarm9.valrevexGrpIndex = 1
        '
        'ForeignAlarm10
        '
        Me.ForeignAlarm10.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm10.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm10.FormatToType = 0
        Me.ForeignAlarm10.Location = New System.Drawing.Point(413, 223)
        Me.ForeignAlarm10.Name = "ForeignAlarm10"
        Me.ForeignAlarm10.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm10.TabIndex = 89
        Me.ForeignAlarm10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm10.valrevexDisableBackColor = False
        Me.ForeignAlarm10.valrevexDisableText = False
        Me.ForeignAlarm10.valrevexDpArrayIndex = 9
        Me.ForeignAlarm10.valrevexDpName = "Far End Status"
        Me.ForeignAlarm10.valrevexGrpIndex = 1
        '
        'ForeignAlarm11
        '
        Me.ForeignAlarm11.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm11.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm11.FormatToType = 0
        Me.ForeignAlarm11.Location = New System.Drawing.Point(413, 244)
        Me.ForeignAlarm11.Name = "ForeignAlarm11"
        Me.ForeignAlarm11.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm11.TabIndex = 88
        Me.ForeignAlarm11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm11.valrevexDisableBackColor = False
        Me.ForeignAlarm11.valrevexDisableText = False
        Me.ForeignAlarm11.valrevexDpArrayIndex = 10
        Me.ForeignAlarm11.valrevexDpName = "Far End Status"
        Me.ForeignAlarm11.valrevexGrpIndex = 1
        '
        'ForeignAlarm12
        '
        Me.ForeignAlarm12.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm12.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm12.FormatToType = 0
        Me.ForeignAlarm12.Location = New System.Drawing.Point(413, 265)
        Me.ForeignAlarm12.Name = "ForeignAlarm12"
        Me.ForeignAlarm12.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm12.TabIndex = 87
        Me.ForeignAlarm12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm12.valrevexDisableBackColor = False
        Me.ForeignAlarm12.valrevexDisableText = False
        Me.ForeignAlarm12.valrevexDpArrayIndex = 11
        Me.ForeignAlarm12.valrevexDpName = "Far End Status"
        Me.ForeignAlarm12.valrevexGrpIndex = 1
        '
        'ForeignAlarm13
        '
        Me.ForeignAlarm13.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm13.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm13.FormatToType = 0
        Me.ForeignAlarm13.Location = New System.Drawing.Point(413, 290)
        Me.ForeignAlarm13.Name = "ForeignAlarm13"
        Me.ForeignAlarm13.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm13.TabIndex = 86
        Me.ForeignAlarm13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm13.valrevexDisableBackColor = False
        Me.ForeignAlarm13.valrevexDisableText = False
        Me.ForeignAlarm13.valrevexDpArrayIndex = 12
        Me.ForeignAlarm13.valrevexDpName = "Far End Status"
        Me.ForeignAlarm13.valrevexGrpIndex = 1
        '
        'ForeignAlarm14
        '
        Me.ForeignAlarm14.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm14.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm14.FormatToType = 0
        Me.ForeignAlarm14.Location = New System.Drawing.Point(413, 311)
        Me.ForeignAlarm14.Name = "ForeignAlarm14"
        Me.ForeignAlarm14.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm14.TabIndex = 85
        Me.ForeignAlarm14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm14.valrevexDisableBackColor = False
        Me.ForeignAlarm14.valrevexDisableText = False
        Me.ForeignAlarm14.valrevexDpArrayIndex = 13
        Me.ForeignAlarm14.valrevexDpName = "Far End Status"
        Me.ForeignAlarm14.valrevexGrpIndex = 1
        '
        'ForeignAlarm15
        '
        Me.ForeignAlarm15.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm15.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm15.FormatToType = 0
        Me.ForeignAlarm15.Location = New System.Drawing.Point(413, 332)
        Me.ForeignAlarm15.Name = "ForeignAlarm15"
        Me.ForeignAlarm15.Size = New System.Drawing.Size(54, 21)
        Me.ForeignAlarm15.TabIndex = 84
        Me.ForeignAlarm15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlarm15.valrevexDisableBackColor = False
        Me.ForeignAlarm15.valrevexDisableText = False
        Me.ForeignAlarm15.valrevexDpArrayIndex = 14
        Me.ForeignAlarm15.valrevexDpName = "Far End Status"
        Me.ForeignAlarm15.valrevexGrpIndex = 1
        '
        'ForeignAlarm16
        '
        Me.ForeignAlarm16.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlarm16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlarm16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlarm16.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlarm16.FormatToType = 0
    End Sub
End Class
