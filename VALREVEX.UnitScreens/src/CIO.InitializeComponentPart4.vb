Imports ValrevexControls.valrevexLabel
Imports ValrevexControls.valrevexComboBox

Partial Public Class CIO

    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        '
        'XmtStatus3
        '
        Me.XmtStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus3.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus3.Location = New System.Drawing.Point(384, 71)
        Me.XmtStatus3.Name = "XmtStatus3"
        Me.XmtStatus3.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus3.TabIndex = 82
        Me.XmtStatus3.Text = "-"
        Me.XmtStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus3.valrevexDisableBackColor = False
        Me.XmtStatus3.valrevexDisableText = True
        Me.XmtStatus3.valrevexDpArrayIndex = 2
        Me.XmtStatus3.valrevexDpName = "Xmt Status"
        Me.XmtStatus3.valrevexGrpIndex = 1
        '
        'XmtStatus4
        '
        Me.XmtStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus4.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus4.Location = New System.Drawing.Point(384, 92)
        Me.XmtStatus4.Name = "XmtStatus4"
        Me.XmtStatus4.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus4.TabIndex = 90
        Me.XmtStatus4.Text = "-"
        Me.XmtStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus4.valrevexDisableBackColor = False
        Me.XmtStatus4.valrevexDisableText = True
        Me.XmtStatus4.valrevexDpArrayIndex = 3
        Me.XmtStatus4.valrevexDpName = "Xmt Status"
        Me.XmtStatus4.valrevexGrpIndex = 1
        '
        'XmtStatus5
        '
        Me.XmtStatus5.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus5.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus5.Location = New System.Drawing.Point(384, 117)
        Me.XmtStatus5.Name = "XmtStatus5"
        Me.XmtStatus5.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus5.TabIndex = 99
        Me.XmtStatus5.Text = "-"
        Me.XmtStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus5.valrevexDisableBackColor = False
        Me.XmtStatus5.valrevexDisableText = True
        Me.XmtStatus5.valrevexDpArrayIndex = 4
        Me.XmtStatus5.valrevexDpName = "Xmt Status"
        Me.XmtStatus5.valrevexGrpIndex = 1
        '
        'XmtStatus6
        '
        Me.XmtStatus6.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus6.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus6.Location = New System.Drawing.Point(384, 138)
        Me.XmtStatus6.Name = "XmtStatus6"
        Me.XmtStatus6.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus6.TabIndex = 107
        Me.XmtStatus6.Text = "-"
        Me.XmtStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus6.valrevexDisableBackColor = False
        Me.XmtStatus6.valrevexDisableText = True
        Me.XmtStatus6.valrevexDpArrayIndex = 5
        Me.XmtStatus6.valrevexDpName = "Xmt Status"
        Me.XmtStatus6.valrevexGrpIndex = 1
        '
        'XmtStatus7
        '
        Me.XmtStatus7.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus7.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus7.Location = New System.Drawing.Point(384, 159)
        Me.XmtStatus7.Name = "XmtStatus7"
        Me.XmtStatus7.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus7.TabIndex = 115
        Me.XmtStatus7.Text = "-"
        Me.XmtStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus7.valrevexDisableBackColor = False
        Me.XmtStatus7.valrevexDisableText = True
        Me.XmtStatus7.valrevexDpArrayIndex = 6
        Me.XmtStatus7.valrevexDpName = "Xmt Status"
        Me.XmtStatus7.valrevexGrpIndex = 1
        '
        'XmtStatus8
        '
        Me.XmtStatus8.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus8.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus8.Location = New System.Drawing.Point(384, 180)
        Me.XmtStatus8.Name = "XmtStatus8"
        Me.XmtStatus8.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus8.TabIndex = 123
        Me.XmtStatus8.Text = "-"
        Me.XmtStatus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus8.valrevexDisableBackColor = False
        Me.XmtStatus8.valrevexDisableText = True
        Me.XmtStatus8.valrevexDpArrayIndex = 7
        Me.XmtStatus8.valrevexDpName = "Xmt Status"
        Me.XmtStatus8.valrevexGrpIndex = 1
        '
        'XmtStatus9
        '
        Me.XmtStatus9.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus9.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus9.Location = New System.Drawing.Point(384, 205)
        Me.XmtStatus9.Name = "XmtStatus9"
        Me.XmtStatus9.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus9.TabIndex = 132
        Me.XmtStatus9.Text = "-"
        Me.XmtStatus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus9.valrevexDisableBackColor = False
        Me.XmtStatus9.valrevexDisableText = True
        Me.XmtStatus9.valrevexDpArrayIndex = 8
        Me.XmtStatus9.valrevexDpName = "Xmt Status"
        Me.XmtStatus9.valrevexGrpIndex = 1
        '
        'XmtStatus10
        '
        Me.XmtStatus10.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus10.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus10.Location = New System.Drawing.Point(384, 226)
        Me.XmtStatus10.Name = "XmtStatus10"
        Me.XmtStatus10.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus10.TabIndex = 140
        Me.XmtStatus10.Text = "-"
        Me.XmtStatus10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus10.valrevexDisableBackColor = False
        Me.XmtStatus10.valrevexDisableText = True
        Me.XmtStatus10.valrevexDpArrayIndex = 9
        Me.XmtStatus10.valrevexDpName = "Xmt Status"
        Me.XmtStatus10.valrevexGrpIndex = 1
        '
        'XmtStatus11
        '
        Me.XmtStatus11.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus11.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus11.Location = New System.Drawing.Point(384, 247)
        Me.XmtStatus11.Name = "XmtStatus11"
        Me.XmtStatus11.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus11.TabIndex = 148
        Me.XmtStatus11.Text = "-"
        Me.XmtStatus11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus11.valrevexDisableBackColor = False
        Me.XmtStatus11.valrevexDisableText = True
        Me.XmtStatus11.valrevexDpArrayIndex = 10
        Me.XmtStatus11.valrevexDpName = "Xmt Status"
        Me.XmtStatus11.valrevexGrpIndex = 1
        '
        'XmtStatus12
        '
        Me.XmtStatus12.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus12.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus12.Location = New System.Drawing.Point(384, 268)
        Me.XmtStatus12.Name = "XmtStatus12"
        Me.XmtStatus12.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus12.TabIndex = 156
        Me.XmtStatus12.Text = "-"
        Me.XmtStatus12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus12.valrevexDisableBackColor = False
        Me.XmtStatus12.valrevexDisableText = True
        Me.XmtStatus12.valrevexDpArrayIndex = 11
        Me.XmtStatus12.valrevexDpName = "Xmt Status"
        Me.XmtStatus12.valrevexGrpIndex = 1
        '
        'XmtStatus13
        '
        Me.XmtStatus13.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus13.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus13.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus13.Location = New System.Drawing.Point(384, 293)
        Me.XmtStatus13.Name = "XmtStatus13"
        Me.XmtStatus13.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus13.TabIndex = 165
        Me.XmtStatus13.Text = "-"
        Me.XmtStatus13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus13.valrevexDisableBackColor = False
        Me.XmtStatus13.valrevexDisableText = True
        Me.XmtStatus13.valrevexDpArrayIndex = 12
        Me.XmtStatus13.valrevexDpName = "Xmt Status"
        Me.XmtStatus13.valrevexGrpIndex = 1
        '
        'XmtStatus14
        '
        Me.XmtStatus14.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus14.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus14.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus14.Location = New System.Drawing.Point(384, 314)
        Me.XmtStatus14.Name = "XmtStatus14"
        Me.XmtStatus14.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus14.TabIndex = 173
        Me.XmtStatus14.Text = "-"
        Me.XmtStatus14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus14.valrevexDisableBackColor = False
        Me.XmtStatus14.valrevexDisableText = True
        Me.XmtStatus14.valrevexDpArrayIndex = 13
        Me.XmtStatus14.valrevexDpName = "Xmt Status"
        Me.XmtStatus14.valrevexGrpIndex = 1
        '
        'XmtStatus15
        '
        Me.XmtStatus15.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus15.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus15.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus15.Location = New System.Drawing.Point(384, 335)
        Me.XmtStatus15.Name = "XmtStatus15"
        Me.XmtStatus15.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus15.TabIndex = 181
        Me.XmtStatus15.Text = "-"
        Me.XmtStatus15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus15.valrevexDisableBackColor = False
        Me.XmtStatus15.valrevexDisableText = True
        Me.XmtStatus15.valrevexDpArrayIndex = 14
        Me.XmtStatus15.valrevexDpName = "Xmt Status"
        Me.XmtStatus15.valrevexGrpIndex = 1
        '
        'XmtStatus16
        '
        Me.XmtStatus16.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus16.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus16.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus16.Location = New System.Drawing.Point(384, 356)
        Me.XmtStatus16.Name = "XmtStatus16"
        Me.XmtStatus16.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus16.TabIndex = 189
        Me.XmtStatus16.Text = "-"
        Me.XmtStatus16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus16.valrevexDisableBackColor = False
        Me.XmtStatus16.valrevexDisableText = True
        Me.XmtStatus16.valrevexDpArrayIndex = 15
        Me.XmtStatus16.valrevexDpName = "Xmt Status"
        Me.XmtStatus16.valrevexGrpIndex = 1
        '
        'XmtStatus2
        '
        Me.XmtStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus2.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus2.Location = New System.Drawing.Point(384, 50)
        Me.XmtStatus2.Name = "XmtStatus2"
        Me.XmtStatus2.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus2.TabIndex = 74
        Me.XmtStatus2.Text = "-"
        Me.XmtStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus2.valrevexDisableBackColor = False
        Me.XmtStatus2.valrevexDisableText = True
        Me.XmtStatus2.valrevexDpArrayIndex = 1
        Me.XmtStatus2.valrevexDpName = "Xmt Status"
        Me.XmtStatus2.valrevexGrpIndex = 1
        '
        'XmtStatus1
        '
        Me.XmtStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus1.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus1.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtStatus1.Location = New System.Drawing.Point(384, 29)
        Me.XmtStatus1.Name = "XmtStatus1"
        Me.XmtStatus1.Size = New System.Drawing.Size(54, 21)
        Me.XmtStatus1.TabIndex = 66
        Me.XmtStatus1.Text = "-"
        Me.XmtStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus1.valrevexDisableBackColor = False
        Me.XmtStatus1.valrevexDisableText = True
        Me.XmtStatus1.valrevexDpName = "Xmt Status"
        Me.XmtStatus1.valrevexGrpIndex = 1
        '
        'lblForeignAlarm
        '
        Me.lblForeignAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForeignAlarm.Location = New System.Drawing.Point(446, 9)
        Me.lblForeignAlarm.Name = "lblForeignAlarm"
        Me.lblForeignAlarm.Size = New System.Drawing.Size(40, 16)
        Me.lblForeignAlarm.TabIndex = 58
        Me.lblForeignAlarm.Text = "Alert"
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
        Me.CctForce16.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce16.ItemHeight = 13
        Me.CctForce16.Location = New System.Drawing.Point(120, 356)
        Me.CctForce16.MaxDropDownItems = 15
        Me.CctForce16.Name = "CctForce16"
        Me.CctForce16.Size = New System.Drawing.Size(65, 21)
        Me.CctForce16.TabIndex = 185
        Me.CctForce16.valrevexDisableText = False
        Me.CctForce16.valrevexDpAdditionalValue = "-"
        Me.CctForce16.valrevexDpArrayIndex = 15
        Me.CctForce16.valrevexDpMax = 0.0!
        Me.CctForce16.valrevexDpMin = 0.0!
        Me.CctForce16.valrevexDpName = "Cct Force"
        Me.CctForce16.valrevexGrpIndex = 1
        '
        'CctForce15
        '
        Me.CctForce15.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce15.ForeColor = System.Drawing.Color.Black
        Me.CctForce15.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce15.ItemHeight = 13
        Me.CctForce15.Location = New System.Drawing.Point(120, 335)
        Me.CctForce15.MaxDropDownItems = 15
        Me.CctForce15.Name = "CctForce15"
        Me.CctForce15.Size = New System.Drawing.Size(65, 21)
        Me.CctForce15.TabIndex = 177
        Me.CctForce15.valrevexDisableText = False
        Me.CctForce15.valrevexDpAdditionalValue = "-"
        Me.CctForce15.valrevexDpArrayIndex = 14
        Me.CctForce15.valrevexDpMax = 0.0!
        Me.CctForce15.valrevexDpMin = 0.0!
        Me.CctForce15.valrevexDpName = "Cct Force"
        Me.CctForce15.valrevexGrpIndex = 1
        '
        'CctForce14
        '
        Me.CctForce14.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce14.ForeColor = System.Drawing.Color.Black
        Me.CctForce14.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce14.ItemHeight = 13
        Me.CctForce14.Location = New System.Drawing.Point(120, 314)
        Me.CctForce14.MaxDropDownItems = 15
        Me.CctForce14.Name = "CctForce14"
        Me.CctForce14.Size = New System.Drawing.Size(65, 21)
        Me.CctForce14.TabIndex = 169
        Me.CctForce14.valrevexDisableText = False
        Me.CctForce14.valrevexDpAdditionalValue = "-"
        Me.CctForce14.valrevexDpArrayIndex = 13
        Me.CctForce14.valrevexDpMax = 0.0!
        Me.CctForce14.valrevexDpMin = 0.0!
        Me.CctForce14.valrevexDpName = "Cct Force"
        Me.CctForce14.valrevexGrpIndex = 1
        '
        'CctForce13
        '
        Me.CctForce13.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce13.ForeColor = System.Drawing.Color.Black
        Me.CctForce13.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce13.ItemHeight = 13
        Me.CctForce13.Location = New System.Drawing.Point(120, 293)
        Me.CctForce13.MaxDropDownItems = 15
        Me.CctForce13.Name = "CctForce13"
        Me.CctForce13.Size = New System.Drawing.Size(65, 21)
        Me.CctForce13.TabIndex = 161
        Me.CctForce13.valrevexDisableText = False
        Me.CctForce13.valrevexDpAdditionalValue = "-"
        Me.CctForce13.valrevexDpArrayIndex = 12
        Me.CctForce13.valrevexDpMax = 0.0!
        Me.CctForce13.valrevexDpMin = 0.0!
        Me.CctForce13.valrevexDpName = "Cct Force"
        Me.CctForce13.valrevexGrpIndex = 1
        '
        'CctForce12
        '
        Me.CctForce12.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce12.ForeColor = System.Drawing.Color.Black
        Me.CctForce12.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce12.ItemHeight = 13
        Me.CctForce12.Location = New System.Drawing.Point(120, 268)
        Me.CctForce12.MaxDropDownItems = 15
        Me.CctForce12.Name = "CctForce12"
        Me.CctForce12.Size = New System.Drawing.Size(65, 21)
        Me.CctForce12.TabIndex = 152
        Me.CctForce12.valrevexDisableText = False
        Me.CctForce12.valrevexDpAdditionalValue = "-"
        Me.CctForce12.valrevexDpArrayIndex = 11
        Me.CctForce12.valrevexDpMax = 0.0!
        Me.CctForce12.valrevexDpMin = 0.0!
        Me.CctForce12.valrevexDpName = "Cct Force"
        Me.CctForce12.valrevexGrpIndex = 1
        '
        'CctForce11
        '
        Me.CctForce11.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce11.ForeColor = System.Drawing.Color.Black
        Me.CctForce11.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce11.ItemHeight = 13
        Me.CctForce11.Location = New System.Drawing.Point(120, 247)
        Me.CctForce11.MaxDropDownItems = 15
        Me.CctForce11.Name = "CctForce11"
        Me.CctForce11.Size = New System.Drawing.Size(65, 21)
        Me.CctForce11.TabIndex = 144
        Me.CctForce11.valrevexDisableText = False
        Me.CctForce11.valrevexDpAdditionalValue = "-"
        Me.CctForce11.valrevexDpArrayIndex = 10
        Me.CctForce11.valrevexDpMax = 0.0!
        Me.CctForce11.valrevexDpMin = 0.0!
        Me.CctForce11.valrevexDpName = "Cct Force"
        Me.CctForce11.valrevexGrpIndex = 1
        '
        'CctForce10
        '
        Me.CctForce10.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce10.ForeColor = System.Drawing.Color.Black
        Me.CctForce10.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce10.ItemHeight = 13
        Me.CctForce10.Location = New System.Drawing.Point(120, 226)
        Me.CctForce10.MaxDropDownItems = 15
        Me.CctForce10.Name = "CctForce10"
        Me.CctForce10.Size = New System.Drawing.Size(65, 21)
        Me.CctForce10.TabIndex = 136
        Me.CctForce10.valrevexDisableText = False
        Me.CctForce10.valrevexDpAdditionalValue = "-"
        Me.CctForce10.valrevexDpArrayIndex = 9
        Me.CctForce10.valrevexDpMax = 0.0!
        Me.CctForce10.valrevexDpMin = 0.0!
        Me.CctForce10.valrevexDpName = "Cct Force"
        Me.CctForce10.valrevexGrpIndex = 1
        '
        'CctForce9
        '
        Me.CctForce9.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce9.ForeColor = System.Drawing.Color.Black
        Me.CctForce9.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce9.ItemHeight = 13
        Me.CctForce9.Location = New System.Drawing.Point(120, 205)
        Me.CctForce9.MaxDropDownItems = 15
        Me.CctForce9.Name = "CctForce9"
        Me.CctForce9.Size = New System.Drawing.Size(65, 21)
        Me.CctForce9.TabIndex = 128
        Me.CctForce9.valrevexDisableText = False
        Me.CctForce9.valrevexDpAdditionalValue = "-"
        Me.CctForce9.valrevexDpArrayIndex = 8
        Me.CctForce9.valrevexDpMax = 0.0!
        Me.CctForce9.valrevexDpMin = 0.0!
        Me.CctForce9.valrevexDpName = "Cct Force"
        Me.CctForce9.valrevexGrpIndex = 1
        '
        'CctForce8
        '
        Me.CctForce8.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce8.ForeColor = System.Drawing.Color.Black
        Me.CctForce8.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce8.ItemHeight = 13
        Me.CctForce8.Location = New System.Drawing.Point(120, 180)
        Me.CctForce8.MaxDropDownItems = 15
        Me.CctForce8.Name = "CctForce8"
        Me.CctForce8.Size = New System.Drawing.Size(65, 21)
        Me.CctForce8.TabIndex = 119
        Me.CctForce8.valrevexDisableText = False
        Me.CctForce8.valrevexDpAdditionalValue = "-"
        Me.CctForce8.valrevexDpArrayIndex = 7
        Me.CctForce8.valrevexDpMax = 0.0!
        Me.CctForce8.valrevexDpMin = 0.0!
        Me.CctForce8.valrevexDpName = "Cct Force"
        Me.CctForce8.valrevexGrpIndex = 1
        '
        'CctForce7
        '
        Me.CctForce7.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce7.ForeColor = System.Drawing.Color.Black
        Me.CctForce7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce7.ItemHeight = 13
        Me.CctForce7.Location = New System.Drawing.Point(120, 159)
        Me.CctForce7.MaxDropDownItems = 15
        Me.CctForce7.Name = "CctForce7"
        Me.CctForce7.Size = New System.Drawing.Size(65, 21)
        Me.CctForce7.TabIndex = 111
        Me.CctForce7.valrevexDisableText = False
        Me.CctForce7.valrevexDpAdditionalValue = "-"
        Me.CctForce7.valrevexDpArrayIndex = 6
        Me.CctForce7.valrevexDpMax = 0.0!
        Me.CctForce7.valrevexDpMin = 0.0!
        Me.CctForce7.valrevexDpName = "Cct Force"
        Me.CctForce7.valrevexGrpIndex = 1
        '
        'CctForce6
        '
        Me.CctForce6.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce6.ForeColor = System.Drawing.Color.Black
        Me.CctForce6.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce6.ItemHeight = 13
        Me.CctForce6.Location = New System.Drawing.Point(120, 138)
        Me.CctForce6.MaxDropDownItems = 15
        Me.CctForce6.Name = "CctForce6"
        Me.CctForce6.Size = New System.Drawing.Size(65, 21)
        Me.CctForce6.TabIndex = 103
        Me.CctForce6.valrevexDisableText = False
        Me.CctForce6.valrevexDpAdditionalValue = "-"
        Me.CctForce6.valrevexDpArrayIndex = 5
        Me.CctForce6.valrevexDpMax = 0.0!
        Me.CctForce6.valrevexDpMin = 0.0!
        Me.CctForce6.valrevexDpName = "Cct Force"
        Me.CctForce6.valrevexGrpIndex = 1
        '
        'CctForce5
        '
        Me.CctForce5.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce5.ForeColor = System.Drawing.Color.Black
        Me.CctForce5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce5.ItemHeight = 13
        Me.CctForce5.Location = New System.Drawing.Point(120, 117)
        Me.CctForce5.MaxDropDownItems = 15
        Me.CctForce5.Name = "CctForce5"
        Me.CctForce5.Size = New System.Drawing.Size(65, 21)
        Me.CctForce5.TabIndex = 95
        Me.CctForce5.valrevexDisableText = False
        Me.CctForce5.valrevexDpAdditionalValue = "-"
        Me.CctForce5.valrevexDpArrayIndex = 4
        Me.CctForce5.valrevexDpMax = 0.0!
        Me.CctForce5.valrevexDpMin = 0.0!
        Me.CctForce5.valrevexDpName = "Cct Force"
        Me.CctForce5.valrevexGrpIndex = 1
        '
        'CctForce4
        '
        Me.CctForce4.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce4.ForeColor = System.Drawing.Color.Black
        Me.CctForce4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce4.ItemHeight = 13
        Me.CctForce4.Location = New System.Drawing.Point(120, 92)
        Me.CctForce4.MaxDropDownItems = 15
        Me.CctForce4.Name = "CctForce4"
        Me.CctForce4.Size = New System.Drawing.Size(65, 21)
        Me.CctForce4.TabIndex = 86
        Me.CctForce4.valrevexDisableText = False
        Me.CctForce4.valrevexDpAdditionalValue = "-"
        Me.CctForce4.valrevexDpArrayIndex = 3
        Me.CctForce4.valrevexDpMax = 0.0!
        Me.CctForce4.valrevexDpMin = 0.0!
        Me.CctForce4.valrevexDpName = "Cct Force"
        Me.CctForce4.valrevexGrpIndex = 1
        '
        'CctForce3
        '
        Me.CctForce3.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce3.ForeColor = System.Drawing.Color.Black
        Me.CctForce3.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce3.ItemHeight = 13
        Me.CctForce3.Location = New System.Drawing.Point(120, 71)
        Me.CctForce3.MaxDropDownItems = 15
        Me.CctForce3.Name = "CctForce3"
        Me.CctForce3.Size = New System.Drawing.Size(65, 21)
        Me.CctForce3.TabIndex = 78
        Me.CctForce3.valrevexDisableText = False
        Me.CctForce3.valrevexDpAdditionalValue = "-"
        Me.CctForce3.valrevexDpArrayIndex = 2
        Me.CctForce3.valrevexDpMax = 0.0!
        Me.CctForce3.valrevexDpMin = 0.0!
        Me.CctForce3.valrevexDpName = "Cct Force"
        Me.CctForce3.valrevexGrpIndex = 1
        '
        'CctForce2
        '
        Me.CctForce2.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce2.ForeColor = System.Drawing.Color.Black
        Me.CctForce2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce2.ItemHeight = 13
        Me.CctForce2.Location = New System.Drawing.Point(120, 50)
        Me.CctForce2.MaxDropDownItems = 15
        Me.CctForce2.Name = "CctForce2"
        Me.CctForce2.Size = New System.Drawing.Size(65, 21)
        Me.CctForce2.TabIndex = 70
        Me.CctForce2.valrevexDisableText = False
        Me.CctForce2.valrevexDpAdditionalValue = "-"
        Me.CctForce2.valrevexDpArrayIndex = 1
        Me.CctForce2.valrevexDpMax = 0.0!
        Me.CctForce2.valrevexDpMin = 0.0!
        Me.CctForce2.valrevexDpName = "Cct Force"
        Me.CctForce2.valrevexGrpIndex = 1
        '
        'CctForce1
        '
        Me.CctForce1.BackColor = System.Drawing.SystemColors.Window
        Me.CctForce1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CctForce1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctForce1.ForeColor = System.Drawing.Color.Black
        Me.CctForce1.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.CctForce1.ItemHeight = 13
        Me.CctForce1.Location = New System.Drawing.Point(120, 29)
        Me.CctForce1.MaxDropDownItems = 15
        Me.CctForce1.Name = "CctForce1"
        Me.CctForce1.Size = New System.Drawing.Size(65, 21)
        Me.CctForce1.TabIndex = 62
        Me.CctForce1.valrevexDisableText = False
        Me.CctForce1.valrevexDpAdditionalValue = "-"
        Me.CctForce1.valrevexDpMax = 0.0!
        Me.CctForce1.valrevexDpMin = 0.0!
        Me.CctForce1.valrevexDpName = "Cct Force"
        Me.CctForce1.valrevexGrpIndex = 1
        '
        'lblCctForce
        '
        Me.lblCctForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctForce.Location = New System.Drawing.Point(120, 9)
        Me.lblCctForce.Name = "lblCctForce"
        Me.lblCctForce.Size = New System.Drawing.Size(65, 16)
        Me.lblCctForce.TabIndex = 53
        Me.lblCctForce.Text = "Force"
        Me.lblCctForce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCctForce.valrevexDpName = "Cct Force"
        Me.lblCctForce.valrevexGrpIndex = 1
        '
        'ExtInput3
        '
        Me.ExtInput3.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput3.ForeColor = System.Drawing.Color.Black
        Me.ExtInput3.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput3.Location = New System.Drawing.Point(56, 71)
        Me.ExtInput3.Name = "ExtInput3"
        Me.ExtInput3.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput3.TabIndex = 77
        Me.ExtInput3.Text = "-"
        Me.ExtInput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput3.valrevexDisableBackColor = False
        Me.ExtInput3.valrevexDisableText = True
        Me.ExtInput3.valrevexDpArrayIndex = 2
        Me.ExtInput3.valrevexDpName = "Ext Input"
        Me.ExtInput3.valrevexGrpIndex = 1
        '
        'ExtInput4
        '
        Me.ExtInput4.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput4.ForeColor = System.Drawing.Color.Black
        Me.ExtInput4.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput4.Location = New System.Drawing.Point(56, 92)
        Me.ExtInput4.Name = "ExtInput4"
        Me.ExtInput4.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput4.TabIndex = 85
        Me.ExtInput4.Text = "-"
        Me.ExtInput4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput4.valrevexDisableBackColor = False
        Me.ExtInput4.valrevexDisableText = True
        Me.ExtInput4.valrevexDpArrayIndex = 3
        Me.ExtInput4.valrevexDpName = "Ext Input"
        Me.ExtInput4.valrevexGrpIndex = 1
        '
        'ExtInput5
        '
        Me.ExtInput5.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput5.ForeColor = System.Drawing.Color.Black
        Me.ExtInput5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput5.Location = New System.Drawing.Point(56, 117)
        Me.ExtInput5.Name = "ExtInput5"
        Me.ExtInput5.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput5.TabIndex = 94
        Me.ExtInput5.Text = "-"
        Me.ExtInput5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput5.valrevexDisableBackColor = False
        Me.ExtInput5.valrevexDisableText = True
        Me.ExtInput5.valrevexDpArrayIndex = 4
        Me.ExtInput5.valrevexDpName = "Ext Input"
        Me.ExtInput5.valrevexGrpIndex = 1
        '
        'ExtInput6
        '
        Me.ExtInput6.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput6.ForeColor = System.Drawing.Color.Black
        Me.ExtInput6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput6.Location = New System.Drawing.Point(56, 138)
        Me.ExtInput6.Name = "ExtInput6"
        Me.ExtInput6.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput6.TabIndex = 102
        Me.ExtInput6.Text = "-"
        Me.ExtInput6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput6.valrevexDisableBackColor = False
        Me.ExtInput6.valrevexDisableText = True
        Me.ExtInput6.valrevexDpArrayIndex = 5
        Me.ExtInput6.valrevexDpName = "Ext Input"
        Me.ExtInput6.valrevexGrpIndex = 1
        '
        'ExtInput7
        '
        Me.ExtInput7.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput7.ForeColor = System.Drawing.Color.Black
        Me.ExtInput7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput7.Location = New System.Drawing.Point(56, 159)
        Me.ExtInput7.Name = "ExtInput7"
        Me.ExtInput7.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput7.TabIndex = 110
        Me.ExtInput7.Text = "-"
        Me.ExtInput7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput7.valrevexDisableBackColor = False
        Me.ExtInput7.valrevexDisableText = True
        Me.ExtInput7.valrevexDpArrayIndex = 6
        Me.ExtInput7.valrevexDpName = "Ext Input"
        Me.ExtInput7.valrevexGrpIndex = 1
        '
        'ExtInput8
        '
        Me.ExtInput8.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput8.ForeColor = System.Drawing.Color.Black
        Me.ExtInput8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput8.Location = New System.Drawing.Point(56, 180)
        Me.ExtInput8.Name = "ExtInput8"
        Me.ExtInput8.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput8.TabIndex = 118
        Me.ExtInput8.Text = "-"
        Me.ExtInput8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput8.valrevexDisableBackColor = False
        Me.ExtInput8.valrevexDisableText = True
        Me.ExtInput8.valrevexDpArrayIndex = 7
        Me.ExtInput8.valrevexDpName = "Ext Input"
        Me.ExtInput8.valrevexGrpIndex = 1
        '
        'ExtInput9
        '
        Me.ExtInput9.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput9.ForeColor = System.Drawing.Color.Black
        Me.ExtInput9.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput9.Location = New System.Drawing.Point(56, 205)
        Me.ExtInput9.Name = "ExtInput9"
        Me.ExtInput9.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput9.TabIndex = 127
        Me.ExtInput9.Text = "-"
        Me.ExtInput9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput9.valrevexDisableBackColor = False
        Me.ExtInput9.valrevexDisableText = True
        Me.ExtInput9.valrevexDpArrayIndex = 8
        Me.ExtInput9.valrevexDpName = "Ext Input"
        Me.ExtInput9.valrevexGrpIndex = 1
        '
        'ExtInput10
        '
        Me.ExtInput10.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput10.ForeColor = System.Drawing.Color.Black
        Me.ExtInput10.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput10.Location = New System.Drawing.Point(56, 226)
        Me.ExtInput10.Name = "ExtInput10"
        Me.ExtInput10.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput10.TabIndex = 135
        Me.ExtInput10.Text = "-"
        Me.ExtInput10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput10.valrevexDisableBackColor = False
        Me.ExtInput10.valrevexDisableText = True
        Me.ExtInput10.valrevexDpArrayIndex = 9
        Me.ExtInput10.valrevexDpName = "Ext Input"
        Me.ExtInput10.valrevexGrpIndex = 1
        '
        'ExtInput11
        '
        Me.ExtInput11.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput11.ForeColor = System.Drawing.Color.Black
        Me.ExtInput11.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ExtInput11.Location = New System.Drawing.Point(56, 247)
        Me.ExtInput11.Name = "ExtInput11"
        Me.ExtInput11.Size = New System.Drawing.Size(54, 21)
        Me.ExtInput11.TabIndex = 143
        Me.ExtInput11.Text = "-"
        Me.ExtInput11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput11.valrevexDisableBackColor = False
        Me.ExtInput11.valrevexDisableText = True
        Me.ExtInput11.valrevexDpArrayIndex = 10
        Me.ExtInput11.valrevexDpName = "Ext Input"
        Me.ExtInput11.valrevexGrpIndex = 1
        '
        'ExtInput12
        '
        Me.ExtInput12.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput12.ForeColor = System.Drawing.Color.Black
        Me.ExtInput12.FormatToType = ValrevexControls.valrevexLabel.FormatType.None

    End Sub

End Class
