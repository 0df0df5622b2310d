Partial Class Evolution
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart6()
        '
        'ValrevexLabel44
        '
        Me.ValrevexLabel44.Location = New System.Drawing.Point(233, 217)
        Me.ValrevexLabel44.Name = "ValrevexLabel44"
        Me.ValrevexLabel44.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel44.TabIndex = 437
        Me.ValrevexLabel44.Text = "-"
        Me.ValrevexLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel44.valrevexDisableBackColor = False
        Me.ValrevexLabel44.valrevexDisableText = False
        Me.ValrevexLabel44.valrevexDpName = "VtCbwStatusL25"
        Me.ValrevexLabel44.valrevexGrpIndex = 2
        '
        'ValrevexLabel43
        '
        Me.ValrevexLabel43.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel43.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel43.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel43.Location = New System.Drawing.Point(233, 237)
        Me.ValrevexLabel43.Name = "ValrevexLabel43"
        Me.ValrevexLabel43.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel43.TabIndex = 439
        Me.ValrevexLabel43.Text = "-"
        Me.ValrevexLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel43.valrevexDisableBackColor = False
        Me.ValrevexLabel43.valrevexDisableText = False
        Me.ValrevexLabel43.valrevexDpName = "VtCbwStatusL26"
        Me.ValrevexLabel43.valrevexGrpIndex = 2
        '
        'ValrevexLabel42
        '
        Me.ValrevexLabel42.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel42.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel42.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel42.Location = New System.Drawing.Point(193, 217)
        Me.ValrevexLabel42.Name = "ValrevexLabel42"
        Me.ValrevexLabel42.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel42.TabIndex = 436
        Me.ValrevexLabel42.Text = "-"
        Me.ValrevexLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel42.valrevexDisableBackColor = False
        Me.ValrevexLabel42.valrevexDisableText = False
        Me.ValrevexLabel42.valrevexDpName = "VtWanStatusL25"
        Me.ValrevexLabel42.valrevexGrpIndex = 2
        '
        'ValrevexLabel41
        '
        Me.ValrevexLabel41.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel41.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel41.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel41.Location = New System.Drawing.Point(193, 237)
        Me.ValrevexLabel41.Name = "ValrevexLabel41"
        Me.ValrevexLabel41.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel41.TabIndex = 438
        Me.ValrevexLabel41.Text = "-"
        Me.ValrevexLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel41.valrevexDisableBackColor = False
        Me.ValrevexLabel41.valrevexDisableText = False
        Me.ValrevexLabel41.valrevexDpName = "VtWanStatusL26"
        Me.ValrevexLabel41.valrevexGrpIndex = 2
        '
        'ValrevexLabel8
        '
        Me.ValrevexLabel8.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel8.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel8.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel8.Location = New System.Drawing.Point(233, 257)
        Me.ValrevexLabel8.Name = "ValrevexLabel8"
        Me.ValrevexLabel8.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel8.TabIndex = 441
        Me.ValrevexLabel8.Text = "-"
        Me.ValrevexLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel8.valrevexDisableBackColor = False
        Me.ValrevexLabel8.valrevexDisableText = False
        Me.ValrevexLabel8.valrevexDpName = "VtCbwStatusL27"
        Me.ValrevexLabel8.valrevexGrpIndex = 2
        '
        'ValrevexLabel7
        '
        Me.ValrevexLabel7.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel7.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel7.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel7.Location = New System.Drawing.Point(233, 277)
        Me.ValrevexLabel7.Name = "ValrevexLabel7"
        Me.ValrevexLabel7.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel7.TabIndex = 443
        Me.ValrevexLabel7.Text = "-"
        Me.ValrevexLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel7.valrevexDisableBackColor = False
        Me.ValrevexLabel7.valrevexDisableText = False
        Me.ValrevexLabel7.valrevexDpName = "VtCbwStatusL28"
        Me.ValrevexLabel7.valrevexGrpIndex = 2
        '
        'ValrevexLabel6
        '
        Me.ValrevexLabel6.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel6.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel6.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel6.Location = New System.Drawing.Point(193, 257)
        Me.ValrevexLabel6.Name = "ValrevexLabel6"
        Me.ValrevexLabel6.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel6.TabIndex = 440
        Me.ValrevexLabel6.Text = "-"
        Me.ValrevexLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel6.valrevexDisableBackColor = False
        Me.ValrevexLabel6.valrevexDisableText = False
        Me.ValrevexLabel6.valrevexDpName = "VtWanStatusL27"
        Me.ValrevexLabel6.valrevexGrpIndex = 2
        '
        'ValrevexLabel5
        '
        Me.ValrevexLabel5.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel5.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel5.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel5.Location = New System.Drawing.Point(193, 277)
        Me.ValrevexLabel5.Name = "ValrevexLabel5"
        Me.ValrevexLabel5.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel5.TabIndex = 442
        Me.ValrevexLabel5.Text = "-"
        Me.ValrevexLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel5.valrevexDisableBackColor = False
        Me.ValrevexLabel5.valrevexDisableText = False
        Me.ValrevexLabel5.valrevexDpName = "VtWanStatusL28"
        Me.ValrevexLabel5.valrevexGrpIndex = 2
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Black
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(634, 322)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(1, 14)
        Me.Label80.TabIndex = 548
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Black
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(301, 322)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(1, 14)
        Me.Label75.TabIndex = 548
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Black
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(353, 322)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(1, 14)
        Me.Label79.TabIndex = 548
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Black
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(20, 322)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(1, 14)
        Me.Label74.TabIndex = 548
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Black
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(545, 336)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(90, 1)
        Me.Label78.TabIndex = 302
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Black
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(212, 336)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(90, 1)
        Me.Label73.TabIndex = 302
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Black
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(353, 336)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(90, 1)
        Me.Label77.TabIndex = 302
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(20, 336)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(90, 1)
        Me.Label72.TabIndex = 302
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(444, 329)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(105, 14)
        Me.Label76.TabIndex = 211
        Me.Label76.Text = "CBW-R (1-28)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(111, 329)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(105, 14)
        Me.Label71.TabIndex = 211
        Me.Label71.Text = "CBW-L (1-28)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabTestSetup
        '
        Me.tabTestSetup.BackColor = System.Drawing.SystemColors.Control
        Me.tabTestSetup.Controls.Add(Me.lblCbwRPortDisabledTest)
        Me.tabTestSetup.Controls.Add(Me.lblCbwLPortDisabledTest)
        Me.tabTestSetup.Controls.Add(Me.pnlTestRight)
        Me.tabTestSetup.Controls.Add(Me.pnlTestLeft)
        Me.tabTestSetup.Controls.Add(Me.Label81)
        Me.tabTestSetup.Controls.Add(Me.Label82)
        Me.tabTestSetup.Controls.Add(Me.Label83)
        Me.tabTestSetup.Controls.Add(Me.Label84)
        Me.tabTestSetup.Controls.Add(Me.Label138)
        Me.tabTestSetup.Controls.Add(Me.Label139)
        Me.tabTestSetup.Controls.Add(Me.Label140)
        Me.tabTestSetup.Controls.Add(Me.Label141)
        Me.tabTestSetup.Controls.Add(Me.Label143)
        Me.tabTestSetup.Controls.Add(Me.Label144)
        Me.tabTestSetup.Location = New System.Drawing.Point(4, 22)
        Me.tabTestSetup.Name = "tabTestSetup"
        Me.tabTestSetup.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTestSetup.Size = New System.Drawing.Size(642, 353)
        Me.tabTestSetup.TabIndex = 1
        Me.tabTestSetup.Text = "Test Setup"
        '
        'lblCbwRPortDisabledTest
        '
        Me.lblCbwRPortDisabledTest.AutoSize = True
        Me.lblCbwRPortDisabledTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwRPortDisabledTest.Location = New System.Drawing.Point(434, 150)
        Me.lblCbwRPortDisabledTest.Name = "lblCbwRPortDisabledTest"
        Me.lblCbwRPortDisabledTest.Size = New System.Drawing.Size(147, 14)
        Me.lblCbwRPortDisabledTest.TabIndex = 743
        Me.lblCbwRPortDisabledTest.Text = "CBW-R Port is disabled"
        '
        'lblCbwLPortDisabledTest
        '
        Me.lblCbwLPortDisabledTest.AutoSize = True
        Me.lblCbwLPortDisabledTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwLPortDisabledTest.Location = New System.Drawing.Point(100, 150)
        Me.lblCbwLPortDisabledTest.Name = "lblCbwLPortDisabledTest"
        Me.lblCbwLPortDisabledTest.Size = New System.Drawing.Size(145, 14)
        Me.lblCbwLPortDisabledTest.TabIndex = 744
        Me.lblCbwLPortDisabledTest.Text = "CBW-L Port is disabled"
        '
        'pnlTestRight
        '
        Me.pnlTestRight.Controls.Add(Me.Label102)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox112)
        Me.pnlTestRight.Controls.Add(Me.Label120)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR28)
        Me.pnlTestRight.Controls.Add(Me.lblVt29)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox84)
        Me.pnlTestRight.Controls.Add(Me.lblVt30)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR14)
        Me.pnlTestRight.Controls.Add(Me.lblVt33)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox111)
        Me.pnlTestRight.Controls.Add(Me.lblVt39)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR26)
        Me.pnlTestRight.Controls.Add(Me.lblVt31)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox83)
        Me.pnlTestRight.Controls.Add(Me.lblVt37)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR12)
        Me.pnlTestRight.Controls.Add(Me.lblVt34)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox110)
        Me.pnlTestRight.Controls.Add(Me.lblVt40)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR20)
        Me.pnlTestRight.Controls.Add(Me.lblVt35)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox82)
        Me.pnlTestRight.Controls.Add(Me.lblVt41)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR6)
        Me.pnlTestRight.Controls.Add(Me.lblVt32)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox109)
        Me.pnlTestRight.Controls.Add(Me.lblVt38)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR27)
        Me.pnlTestRight.Controls.Add(Me.lblVt36)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox81)
        Me.pnlTestRight.Controls.Add(Me.lblVt42)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR13)
        Me.pnlTestRight.Controls.Add(Me.Label103)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox108)
        Me.pnlTestRight.Controls.Add(Me.Label101)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR25)
        Me.pnlTestRight.Controls.Add(Me.Label100)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox80)
        Me.pnlTestRight.Controls.Add(Me.Label99)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR11)
        Me.pnlTestRight.Controls.Add(Me.lblVt43)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox107)
        Me.pnlTestRight.Controls.Add(Me.lblVt44)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR19)
        Me.pnlTestRight.Controls.Add(Me.lblVt47)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox79)
        Me.pnlTestRight.Controls.Add(Me.lblVt53)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR5)
        Me.pnlTestRight.Controls.Add(Me.lblVt45)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox106)
        Me.pnlTestRight.Controls.Add(Me.lblVt51)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR24)
        Me.pnlTestRight.Controls.Add(Me.lblVt48)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox78)
        Me.pnlTestRight.Controls.Add(Me.lblVt54)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR10)
        Me.pnlTestRight.Controls.Add(Me.lblVt49)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox105)
        Me.pnlTestRight.Controls.Add(Me.lblVt55)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR23)
        Me.pnlTestRight.Controls.Add(Me.lblVt46)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox77)
        Me.pnlTestRight.Controls.Add(Me.lblVt52)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR9)
        Me.pnlTestRight.Controls.Add(Me.lblVt50)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox104)
        Me.pnlTestRight.Controls.Add(Me.lblVt56)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR18)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR1)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox76)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox71)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR4)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR15)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox103)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox99)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR22)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR2)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox75)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox72)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR8)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR16)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox102)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox100)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR17)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR7)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox74)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox73)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR3)
        Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR21)
        Me.pnlTestRight.Controls.Add(Me.ValrevexComboBox101)
        Me.pnlTestRight.Location = New System.Drawing.Point(352, 7)
        Me.pnlTestRight.Name = "pnlTestRight"
        Me.pnlTestRight.Size = New System.Drawing.Size(284, 308)
        Me.pnlTestRight.TabIndex = 742
        Me.pnlTestRight.Visible = False
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(11, 1)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(27, 14)
        Me.Label102.TabIndex = 665
        Me.Label102.Text = "VT"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexComboBox112
        '
        Me.ValrevexComboBox112.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox112.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox112.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox112.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox112.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox112.ItemHeight = 13
        Me.ValrevexComboBox112.Location = New System.Drawing.Point(232, 277)
        Me.ValrevexComboBox112.MaxDropDownItems = 15
        Me.ValrevexComboBox112.Name = "ValrevexComboBox112"
        Me.ValrevexComboBox112.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox112.TabIndex = 740
        Me.ValrevexComboBox112.ValuesToDiscard = Nothing
        Me.ValrevexComboBox112.ValuesToKeep = Nothing
        Me.ValrevexComboBox112.valrevexDisableText = False
        Me.ValrevexComboBox112.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox112.valrevexDpMax = 15
        Me.ValrevexComboBox112.valrevexDpMin = 1
        Me.ValrevexComboBox112.valrevexDpName = "VtCbwTestSetupR28"
        Me.ValrevexComboBox112.valrevexGrpIndex = 2
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(80, 1)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(41, 14)
        Me.Label120.TabIndex = 646
        Me.Label120.Text = "CBW"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtWanTestSetupR28
        '
        Me.VtWanTestSetupR28.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR28.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR28.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR28.ItemHeight = 13
        Me.VtWanTestSetupR28.Location = New System.Drawing.Point(192, 277)
        Me.VtWanTestSetupR28.MaxDropDownItems = 15
        Me.VtWanTestSetupR28.Name = "VtWanTestSetupR28"
        Me.VtWanTestSetupR28.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR28.TabIndex = 740
        Me.VtWanTestSetupR28.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR28.ValuesToKeep = Nothing
        Me.VtWanTestSetupR28.valrevexDisableText = False
        Me.VtWanTestSetupR28.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR28.valrevexDpMax = 15
        Me.VtWanTestSetupR28.valrevexDpMin = 1
        Me.VtWanTestSetupR28.valrevexDpName = "VtWanTestSetupR28"
        Me.VtWanTestSetupR28.valrevexGrpIndex = 2
        '
        'lblVt29
        '
        Me.lblVt29.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt29.Location = New System.Drawing.Point(1, 17)
        Me.lblVt29.Name = "lblVt29"
        Me.lblVt29.Size = New System.Drawing.Size(32, 20)
        Me.lblVt29.TabIndex = 647
        Me.lblVt29.Tag = "29"
        Me.lblVt29.Text = "#29"
        Me.lblVt29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox84
        '
        Me.ValrevexComboBox84.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox84.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox84.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox84.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox84.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox84.ItemHeight = 13
        Me.ValrevexComboBox84.Location = New System.Drawing.Point(80, 277)
        Me.ValrevexComboBox84.MaxDropDownItems = 15
        Me.ValrevexComboBox84.Name = "ValrevexComboBox84"
        Me.ValrevexComboBox84.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox84.TabIndex = 740
        Me.ValrevexComboBox84.ValuesToDiscard = Nothing
        Me.ValrevexComboBox84.ValuesToKeep = Nothing
        Me.ValrevexComboBox84.valrevexDisableText = False
        Me.ValrevexComboBox84.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox84.valrevexDpMax = 15
        Me.ValrevexComboBox84.valrevexDpMin = 1
        Me.ValrevexComboBox84.valrevexDpName = "VtCbwTestSetupR14"
        Me.ValrevexComboBox84.valrevexGrpIndex = 2
        '
        'lblVt30
        '
        Me.lblVt30.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt30.Location = New System.Drawing.Point(1, 37)
        Me.lblVt30.Name = "lblVt30"
        Me.lblVt30.Size = New System.Drawing.Size(32, 20)
        Me.lblVt30.TabIndex = 661
        Me.lblVt30.Tag = "30"
        Me.lblVt30.Text = "#30"
        Me.lblVt30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR14
        '
        Me.VtWanTestSetupR14.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR14.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR14.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR14.ItemHeight = 13
        Me.VtWanTestSetupR14.Location = New System.Drawing.Point(40, 277)
        Me.VtWanTestSetupR14.MaxDropDownItems = 15
        Me.VtWanTestSetupR14.Name = "VtWanTestSetupR14"
        Me.VtWanTestSetupR14.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR14.TabIndex = 740
        Me.VtWanTestSetupR14.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR14.ValuesToKeep = Nothing
        Me.VtWanTestSetupR14.valrevexDisableText = False
        Me.VtWanTestSetupR14.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR14.valrevexDpMax = 15
        Me.VtWanTestSetupR14.valrevexDpMin = 1
        Me.VtWanTestSetupR14.valrevexDpName = "VtWanTestSetupR14"
        Me.VtWanTestSetupR14.valrevexGrpIndex = 2
        '
        'lblVt33
        '
        Me.lblVt33.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt33.Location = New System.Drawing.Point(1, 97)
        Me.lblVt33.Name = "lblVt33"
        Me.lblVt33.Size = New System.Drawing.Size(32, 20)
        Me.lblVt33.TabIndex = 648
        Me.lblVt33.Tag = "33"
        Me.lblVt33.Text = "#33"
        Me.lblVt33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox111
        '
        Me.ValrevexComboBox111.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox111.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox111.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox111.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox111.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox111.ItemHeight = 13
        Me.ValrevexComboBox111.Location = New System.Drawing.Point(232, 237)
        Me.ValrevexComboBox111.MaxDropDownItems = 15
        Me.ValrevexComboBox111.Name = "ValrevexComboBox111"
        Me.ValrevexComboBox111.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox111.TabIndex = 740
        Me.ValrevexComboBox111.ValuesToDiscard = Nothing
        Me.ValrevexComboBox111.ValuesToKeep = Nothing
        Me.ValrevexComboBox111.valrevexDisableText = False
        Me.ValrevexComboBox111.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox111.valrevexDpMax = 15
        Me.ValrevexComboBox111.valrevexDpMin = 1
        Me.ValrevexComboBox111.valrevexDpName = "VtCbwTestSetupR26"
        Me.ValrevexComboBox111.valrevexGrpIndex = 2
        '
        'lblVt39
        '
        Me.lblVt39.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt39.Location = New System.Drawing.Point(1, 217)
        Me.lblVt39.Name = "lblVt39"
        Me.lblVt39.Size = New System.Drawing.Size(32, 20)
        Me.lblVt39.TabIndex = 649
        Me.lblVt39.Tag = "39"
        Me.lblVt39.Text = "#39"
        Me.lblVt39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR26
        '
        Me.VtWanTestSetupR26.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR26.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR26.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR26.ItemHeight = 13
        Me.VtWanTestSetupR26.Location = New System.Drawing.Point(192, 237)
        Me.VtWanTestSetupR26.MaxDropDownItems = 15
        Me.VtWanTestSetupR26.Name = "VtWanTestSetupR26"
        Me.VtWanTestSetupR26.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR26.TabIndex = 740
        Me.VtWanTestSetupR26.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR26.ValuesToKeep = Nothing
        Me.VtWanTestSetupR26.valrevexDisableText = False
        Me.VtWanTestSetupR26.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR26.valrevexDpMax = 15
        Me.VtWanTestSetupR26.valrevexDpMin = 1
        Me.VtWanTestSetupR26.valrevexDpName = "VtWanTestSetupR26"
        Me.VtWanTestSetupR26.valrevexGrpIndex = 2
        '
        'lblVt31
        '
        Me.lblVt31.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt31.Location = New System.Drawing.Point(1, 57)
        Me.lblVt31.Name = "lblVt31"
        Me.lblVt31.Size = New System.Drawing.Size(32, 20)
        Me.lblVt31.TabIndex = 650
        Me.lblVt31.Tag = "31"
        Me.lblVt31.Text = "#31"
        Me.lblVt31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox83
        '
        Me.ValrevexComboBox83.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox83.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox83.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox83.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox83.ItemHeight = 13
        Me.ValrevexComboBox83.Location = New System.Drawing.Point(80, 237)
        Me.ValrevexComboBox83.MaxDropDownItems = 15
        Me.ValrevexComboBox83.Name = "ValrevexComboBox83"
        Me.ValrevexComboBox83.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox83.TabIndex = 740
        Me.ValrevexComboBox83.ValuesToDiscard = Nothing
        Me.ValrevexComboBox83.ValuesToKeep = Nothing
        Me.ValrevexComboBox83.valrevexDisableText = False
        Me.ValrevexComboBox83.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox83.valrevexDpMax = 15
        Me.ValrevexComboBox83.valrevexDpMin = 1
        Me.ValrevexComboBox83.valrevexDpName = "VtCbwTestSetupR12"
        Me.ValrevexComboBox83.valrevexGrpIndex = 2
        '
        'lblVt37
        '
        Me.lblVt37.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt37.Location = New System.Drawing.Point(1, 177)
        Me.lblVt37.Name = "lblVt37"
        Me.lblVt37.Size = New System.Drawing.Size(32, 20)
        Me.lblVt37.TabIndex = 651
        Me.lblVt37.Tag = "37"
        Me.lblVt37.Text = "#37"
        Me.lblVt37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR12
        '
        Me.VtWanTestSetupR12.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR12.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR12.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR12.ItemHeight = 13
        Me.VtWanTestSetupR12.Location = New System.Drawing.Point(40, 237)
        Me.VtWanTestSetupR12.MaxDropDownItems = 15
        Me.VtWanTestSetupR12.Name = "VtWanTestSetupR12"
        Me.VtWanTestSetupR12.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR12.TabIndex = 740
        Me.VtWanTestSetupR12.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR12.ValuesToKeep = Nothing
        Me.VtWanTestSetupR12.valrevexDisableText = False
        Me.VtWanTestSetupR12.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR12.valrevexDpMax = 15
        Me.VtWanTestSetupR12.valrevexDpMin = 1
        Me.VtWanTestSetupR12.valrevexDpName = "VtWanTestSetupR12"
        Me.VtWanTestSetupR12.valrevexGrpIndex = 2
        '
        'lblVt34
        '
        Me.lblVt34.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt34.Location = New System.Drawing.Point(1, 117)
        Me.lblVt34.Name = "lblVt34"
        Me.lblVt34.Size = New System.Drawing.Size(32, 20)
        Me.lblVt34.TabIndex = 660
        Me.lblVt34.Tag = "34"
        Me.lblVt34.Text = "#34"
        Me.lblVt34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox110
        '
        Me.ValrevexComboBox110.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox110.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox110.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox110.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox110.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox110.ItemHeight = 13
        Me.ValrevexComboBox110.Location = New System.Drawing.Point(232, 117)
        Me.ValrevexComboBox110.MaxDropDownItems = 15
        Me.ValrevexComboBox110.Name = "ValrevexComboBox110"
        Me.ValrevexComboBox110.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox110.TabIndex = 740
        Me.ValrevexComboBox110.ValuesToDiscard = Nothing
        Me.ValrevexComboBox110.ValuesToKeep = Nothing
        Me.ValrevexComboBox110.valrevexDisableText = False
        Me.ValrevexComboBox110.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox110.valrevexDpMax = 15
        Me.ValrevexComboBox110.valrevexDpMin = 1
        Me.ValrevexComboBox110.valrevexDpName = "VtCbwTestSetupR20"
        Me.ValrevexComboBox110.valrevexGrpIndex = 2
        '
        'lblVt40
        '
        Me.lblVt40.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt40.Location = New System.Drawing.Point(1, 237)
        Me.lblVt40.Name = "lblVt40"
        Me.lblVt40.Size = New System.Drawing.Size(32, 20)
        Me.lblVt40.TabIndex = 659
        Me.lblVt40.Tag = "40"
        Me.lblVt40.Text = "#40"
        Me.lblVt40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR20
        '
        Me.VtWanTestSetupR20.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR20.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR20.FormatToType = valrevexComboBox.FormatType.None
        Me.VtWanTestSetupR20.ItemHeight = 13
        Me.VtWanTestSetupR20.Location = New System.Drawing.Point(192, 117)
        Me.VtWanTestSetupR20.MaxDropDownItems = 15
        Me.VtWanTestSetupR20.Name = "VtWanTestSetupR20"
        Me.VtWanTestSetupR20.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupR20.TabIndex = 740
        Me.VtWanTestSetupR20.ValuesToDiscard = Nothing
        Me.VtWanTestSetupR20.ValuesToKeep = Nothing
        Me.VtWanTestSetupR20.valrevexDisableText = False
        Me.VtWanTestSetupR20.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupR20.valrevexDpMax = 15
        Me.VtWanTestSetupR20.valrevexDpMin = 1
        Me.VtWanTestSetupR20.valrevexDpName = "VtWanTestSetupR20"
        Me.VtWanTestSetupR20.valrevexGrpIndex = 2
        '
        'lblVt35
        '
        Me.lblVt35.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt35.Location = New System.Drawing.Point(1, 137)
        Me.lblVt35.Name = "lblVt35"
        Me.lblVt35.Size = New System.Drawing.Size(32, 20)
        Me.lblVt35.TabIndex = 652
        Me.lblVt35.Tag = "35"
        Me.lblVt35.Text = "#35"
        Me.lblVt35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ValrevexComboBox82
        '
        Me.ValrevexComboBox82.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox82.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox82.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox82.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox82.ItemHeight = 13
        Me.ValrevexComboBox82.Location = New System.Drawing.Point(80, 117)
        Me.ValrevexComboBox82.MaxDropDownItems = 15
        Me.ValrevexComboBox82.Name = "ValrevexComboBox82"
        Me.ValrevexComboBox82.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox82.TabIndex = 740
        Me.ValrevexComboBox82.ValuesToDiscard = Nothing
        Me.ValrevexComboBox82.ValuesToKeep = Nothing
        Me.ValrevexComboBox82.valrevexDisableText = False
        Me.ValrevexComboBox82.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox82.valrevexDpMax = 15
        Me.ValrevexComboBox82.valrevexDpMin = 1
        Me.ValrevexComboBox82.valrevexDpName = "VtCbwTestSetupR6"
        Me.ValrevexComboBox82.valrevexGrpIndex = 2
        '
        'lblVt41
        '
        Me.lblVt41.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVt41.Location = New System.Drawing.Point(1, 257)
        Me.lblVt41.Name = "lblVt41"
        Me.lblVt41.Size = New System.Drawing.Size(32, 20)
        Me.lblVt41.TabIndex = 653
        Me.lblVt41.Tag = "41"
        Me.lblVt41.Text = "#41"
        Me.lblVt41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VtWanTestSetupR6
        '
        Me.VtWanTestSetupR6.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupR6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupR6.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupR6.FormatToType = valrevexComboBox.FormatType.None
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
        'ValrevexComboBox109
        '
        Me.ValrevexComboBox109.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox109.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox109.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox109.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox109.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox109.ItemHeight = 13
        Me.ValrevexComboBox109.Location = New System.Drawing.Point(232, 257)
        Me.ValrevexComboBox109.MaxDropDownItems = 15
        Me.ValrevexComboBox109.Name = "ValrevexComboBox109"
        Me.ValrevexComboBox109.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox109.TabIndex = 740
        Me.ValrevexComboBox109.ValuesToDiscard = Nothing
        Me.ValrevexComboBox109.ValuesToKeep = Nothing
        Me.ValrevexComboBox109.valrevexDisableText = False
        Me.ValrevexComboBox109.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox109.valrevexDpMax = 15
        Me.ValrevexComboBox109.valrevexDpMin = 1
        Me.ValrevexComboBox109.valrevexDpName = "VtCbwTestSetupR27"
        Me.ValrevexComboBox109.valrevexGrpIndex = 2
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
        Me.VtWanTestSetupR27.FormatToType = valrevexComboBox.FormatType.None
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
        'ValrevexComboBox81
        '
        Me.ValrevexComboBox81.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox81.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox81.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox81.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox81.ItemHeight = 13
        Me.ValrevexComboBox81.Location = New System.Drawing.Point(80, 257)
        Me.ValrevexComboBox81.MaxDropDownItems = 15
        Me.ValrevexComboBox81.Name = "ValrevexComboBox81"
    End Sub

End Class
