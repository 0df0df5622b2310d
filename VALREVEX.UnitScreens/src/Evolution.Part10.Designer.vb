Partial Public Class Evolution
    Inherits UnitBaseControl

    ''' <summary>
    ''' The piece of the designer's chain that InitializeComponent calls and no file held: the left CBW
    ''' test-setup column's combos that no other piece sets up, each set up as its right-hand twin in
    ''' pnlTestRight is (datapoint VtCbw/VtWanTestSetupLn of group 2); the LAN 1 page of the LAN ports tab,
    ''' each of its groups and controls set up as its LAN 2 twin is (item 0 of the datapoints LAN 2 shows
    ''' as item 1); the tabTestSetup labels; the WIS diagnostics group of tabWis; the LAN ports tab.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'ValrevexComboBox20
        '
        Me.ValrevexComboBox20.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox20.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox20.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox20.ItemHeight = 13
        Me.ValrevexComboBox20.Location = New System.Drawing.Point(80, 77)
        Me.ValrevexComboBox20.MaxDropDownItems = 15
        Me.ValrevexComboBox20.Name = "ValrevexComboBox20"
        Me.ValrevexComboBox20.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox20.ValuesToDiscard = Nothing
        Me.ValrevexComboBox20.ValuesToKeep = Nothing
        Me.ValrevexComboBox20.valrevexDisableText = False
        Me.ValrevexComboBox20.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox20.valrevexDpMax = 15
        Me.ValrevexComboBox20.valrevexDpMin = 1
        Me.ValrevexComboBox20.valrevexDpName = "VtCbwTestSetupL4"
        Me.ValrevexComboBox20.valrevexGrpIndex = 2
        '
        'ValrevexComboBox21
        '
        Me.ValrevexComboBox21.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox21.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox21.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox21.ItemHeight = 13
        Me.ValrevexComboBox21.Location = New System.Drawing.Point(80, 177)
        Me.ValrevexComboBox21.MaxDropDownItems = 15
        Me.ValrevexComboBox21.Name = "ValrevexComboBox21"
        Me.ValrevexComboBox21.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox21.ValuesToDiscard = Nothing
        Me.ValrevexComboBox21.ValuesToKeep = Nothing
        Me.ValrevexComboBox21.valrevexDisableText = False
        Me.ValrevexComboBox21.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox21.valrevexDpMax = 15
        Me.ValrevexComboBox21.valrevexDpMin = 1
        Me.ValrevexComboBox21.valrevexDpName = "VtCbwTestSetupL9"
        Me.ValrevexComboBox21.valrevexGrpIndex = 2
        '
        'ValrevexComboBox22
        '
        Me.ValrevexComboBox22.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox22.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox22.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox22.ItemHeight = 13
        Me.ValrevexComboBox22.Location = New System.Drawing.Point(80, 197)
        Me.ValrevexComboBox22.MaxDropDownItems = 15
        Me.ValrevexComboBox22.Name = "ValrevexComboBox22"
        Me.ValrevexComboBox22.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox22.ValuesToDiscard = Nothing
        Me.ValrevexComboBox22.ValuesToKeep = Nothing
        Me.ValrevexComboBox22.valrevexDisableText = False
        Me.ValrevexComboBox22.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox22.valrevexDpMax = 15
        Me.ValrevexComboBox22.valrevexDpMin = 1
        Me.ValrevexComboBox22.valrevexDpName = "VtCbwTestSetupL10"
        Me.ValrevexComboBox22.valrevexGrpIndex = 2
        '
        'ValrevexComboBox47
        '
        Me.ValrevexComboBox47.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox47.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox47.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox47.ItemHeight = 13
        Me.ValrevexComboBox47.Location = New System.Drawing.Point(233, 157)
        Me.ValrevexComboBox47.MaxDropDownItems = 15
        Me.ValrevexComboBox47.Name = "ValrevexComboBox47"
        Me.ValrevexComboBox47.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox47.ValuesToDiscard = Nothing
        Me.ValrevexComboBox47.ValuesToKeep = Nothing
        Me.ValrevexComboBox47.valrevexDisableText = False
        Me.ValrevexComboBox47.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox47.valrevexDpMax = 15
        Me.ValrevexComboBox47.valrevexDpMin = 1
        Me.ValrevexComboBox47.valrevexDpName = "VtCbwTestSetupL22"
        Me.ValrevexComboBox47.valrevexGrpIndex = 2
        '
        'ValrevexComboBox48
        '
        Me.ValrevexComboBox48.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox48.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox48.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox48.ItemHeight = 13
        Me.ValrevexComboBox48.Location = New System.Drawing.Point(233, 77)
        Me.ValrevexComboBox48.MaxDropDownItems = 15
        Me.ValrevexComboBox48.Name = "ValrevexComboBox48"
        Me.ValrevexComboBox48.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox48.ValuesToDiscard = Nothing
        Me.ValrevexComboBox48.ValuesToKeep = Nothing
        Me.ValrevexComboBox48.valrevexDisableText = False
        Me.ValrevexComboBox48.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox48.valrevexDpMax = 15
        Me.ValrevexComboBox48.valrevexDpMin = 1
        Me.ValrevexComboBox48.valrevexDpName = "VtCbwTestSetupL18"
        Me.ValrevexComboBox48.valrevexGrpIndex = 2
        '
        'ValrevexComboBox49
        '
        Me.ValrevexComboBox49.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox49.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox49.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ValrevexComboBox49.ItemHeight = 13
        Me.ValrevexComboBox49.Location = New System.Drawing.Point(233, 177)
        Me.ValrevexComboBox49.MaxDropDownItems = 15
        Me.ValrevexComboBox49.Name = "ValrevexComboBox49"
        Me.ValrevexComboBox49.Size = New System.Drawing.Size(41, 20)
        Me.ValrevexComboBox49.ValuesToDiscard = Nothing
        Me.ValrevexComboBox49.ValuesToKeep = Nothing
        Me.ValrevexComboBox49.valrevexDisableText = False
        Me.ValrevexComboBox49.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox49.valrevexDpMax = 15
        Me.ValrevexComboBox49.valrevexDpMin = 1
        Me.ValrevexComboBox49.valrevexDpName = "VtCbwTestSetupL23"
        Me.ValrevexComboBox49.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL24
        '
        Me.VtWanTestSetupL24.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL24.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL24.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL24.ItemHeight = 13
        Me.VtWanTestSetupL24.Location = New System.Drawing.Point(192, 197)
        Me.VtWanTestSetupL24.MaxDropDownItems = 15
        Me.VtWanTestSetupL24.Name = "VtWanTestSetupL24"
        Me.VtWanTestSetupL24.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL24.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL24.ValuesToKeep = Nothing
        Me.VtWanTestSetupL24.valrevexDisableText = False
        Me.VtWanTestSetupL24.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL24.valrevexDpMax = 15
        Me.VtWanTestSetupL24.valrevexDpMin = 1
        Me.VtWanTestSetupL24.valrevexDpName = "VtWanTestSetupL24"
        Me.VtWanTestSetupL24.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL4
        '
        Me.VtWanTestSetupL4.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL4.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL4.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL4.ItemHeight = 13
        Me.VtWanTestSetupL4.Location = New System.Drawing.Point(40, 77)
        Me.VtWanTestSetupL4.MaxDropDownItems = 15
        Me.VtWanTestSetupL4.Name = "VtWanTestSetupL4"
        Me.VtWanTestSetupL4.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL4.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL4.ValuesToKeep = Nothing
        Me.VtWanTestSetupL4.valrevexDisableText = False
        Me.VtWanTestSetupL4.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL4.valrevexDpMax = 15
        Me.VtWanTestSetupL4.valrevexDpMin = 1
        Me.VtWanTestSetupL4.valrevexDpName = "VtWanTestSetupL4"
        Me.VtWanTestSetupL4.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL10
        '
        Me.VtWanTestSetupL10.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL10.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL10.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL10.ItemHeight = 13
        Me.VtWanTestSetupL10.Location = New System.Drawing.Point(40, 197)
        Me.VtWanTestSetupL10.MaxDropDownItems = 15
        Me.VtWanTestSetupL10.Name = "VtWanTestSetupL10"
        Me.VtWanTestSetupL10.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL10.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL10.ValuesToKeep = Nothing
        Me.VtWanTestSetupL10.valrevexDisableText = False
        Me.VtWanTestSetupL10.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL10.valrevexDpMax = 15
        Me.VtWanTestSetupL10.valrevexDpMin = 1
        Me.VtWanTestSetupL10.valrevexDpName = "VtWanTestSetupL10"
        Me.VtWanTestSetupL10.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL18
        '
        Me.VtWanTestSetupL18.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL18.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL18.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL18.ItemHeight = 13
        Me.VtWanTestSetupL18.Location = New System.Drawing.Point(192, 77)
        Me.VtWanTestSetupL18.MaxDropDownItems = 15
        Me.VtWanTestSetupL18.Name = "VtWanTestSetupL18"
        Me.VtWanTestSetupL18.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL18.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL18.ValuesToKeep = Nothing
        Me.VtWanTestSetupL18.valrevexDisableText = False
        Me.VtWanTestSetupL18.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL18.valrevexDpMax = 15
        Me.VtWanTestSetupL18.valrevexDpMin = 1
        Me.VtWanTestSetupL18.valrevexDpName = "VtWanTestSetupL18"
        Me.VtWanTestSetupL18.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL9
        '
        Me.VtWanTestSetupL9.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL9.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL9.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL9.ItemHeight = 13
        Me.VtWanTestSetupL9.Location = New System.Drawing.Point(40, 177)
        Me.VtWanTestSetupL9.MaxDropDownItems = 15
        Me.VtWanTestSetupL9.Name = "VtWanTestSetupL9"
        Me.VtWanTestSetupL9.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL9.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL9.ValuesToKeep = Nothing
        Me.VtWanTestSetupL9.valrevexDisableText = False
        Me.VtWanTestSetupL9.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL9.valrevexDpMax = 15
        Me.VtWanTestSetupL9.valrevexDpMin = 1
        Me.VtWanTestSetupL9.valrevexDpName = "VtWanTestSetupL9"
        Me.VtWanTestSetupL9.valrevexGrpIndex = 2
        '
        'VtWanTestSetupL23
        '
        Me.VtWanTestSetupL23.BackColor = System.Drawing.SystemColors.Window
        Me.VtWanTestSetupL23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VtWanTestSetupL23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtWanTestSetupL23.ForeColor = System.Drawing.Color.Black
        Me.VtWanTestSetupL23.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.VtWanTestSetupL23.ItemHeight = 13
        Me.VtWanTestSetupL23.Location = New System.Drawing.Point(192, 177)
        Me.VtWanTestSetupL23.MaxDropDownItems = 15
        Me.VtWanTestSetupL23.Name = "VtWanTestSetupL23"
        Me.VtWanTestSetupL23.Size = New System.Drawing.Size(41, 20)
        Me.VtWanTestSetupL23.ValuesToDiscard = Nothing
        Me.VtWanTestSetupL23.ValuesToKeep = Nothing
        Me.VtWanTestSetupL23.valrevexDisableText = False
        Me.VtWanTestSetupL23.valrevexDpAdditionalValue = "-"
        Me.VtWanTestSetupL23.valrevexDpMax = 15
        Me.VtWanTestSetupL23.valrevexDpMin = 1
        Me.VtWanTestSetupL23.valrevexDpName = "VtWanTestSetupL23"
        Me.VtWanTestSetupL23.valrevexGrpIndex = 2
        '
        'grbPortSecurityLan1
        '
        Me.grbPortSecurityLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSecurityLan1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPortSecurityLan1.Location = New System.Drawing.Point(338, 10)
        Me.grbPortSecurityLan1.Name = "grbPortSecurityLan1"
        Me.grbPortSecurityLan1.Size = New System.Drawing.Size(296, 101)
        Me.grbPortSecurityLan1.TabStop = False
        Me.grbPortSecurityLan1.Text = "Port Security"
        '
        'LanOffOnDisconnectEnable
        '
        Me.LanOffOnDisconnectEnable.BackColor = System.Drawing.SystemColors.Window
        Me.LanOffOnDisconnectEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanOffOnDisconnectEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanOffOnDisconnectEnable.Location = New System.Drawing.Point(8, 20)
        Me.LanOffOnDisconnectEnable.Name = "LanOffOnDisconnectEnable"
        Me.LanOffOnDisconnectEnable.Size = New System.Drawing.Size(177, 21)
        Me.LanOffOnDisconnectEnable.Text = "Off on Disconnect"
        Me.LanOffOnDisconnectEnable.UseVisualStyleBackColor = False
        Me.LanOffOnDisconnectEnable.valrevexAllowCheckedWhenDisabled = False
        Me.LanOffOnDisconnectEnable.valrevexDisableBackColor = False
        Me.LanOffOnDisconnectEnable.valrevexDisableText = False
        Me.LanOffOnDisconnectEnable.valrevexDpArrayIndex = 0
        Me.LanOffOnDisconnectEnable.valrevexDpName = "LanOffOnDisconnectEnable"
        Me.LanOffOnDisconnectEnable.valrevexGrpIndex = 1
        '
        'grbRateLimitingLan1
        '
        Me.grbRateLimitingLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbRateLimitingLan1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbRateLimitingLan1.Location = New System.Drawing.Point(338, 129)
        Me.grbRateLimitingLan1.Name = "grbRateLimitingLan1"
        Me.grbRateLimitingLan1.Size = New System.Drawing.Size(296, 87)
        Me.grbRateLimitingLan1.TabStop = False
        Me.grbRateLimitingLan1.Text = "Rate Limiting"
        '
        'LanOutputRateLimit1
        '
        Me.LanOutputRateLimit1.BackColor = System.Drawing.SystemColors.Window
        Me.LanOutputRateLimit1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanOutputRateLimit1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanOutputRateLimit1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanOutputRateLimit1.ForeColor = System.Drawing.Color.Black
        Me.LanOutputRateLimit1.FormatToType = valrevexComboBox.FormatType.None
        Me.LanOutputRateLimit1.ItemHeight = 13
        Me.LanOutputRateLimit1.Location = New System.Drawing.Point(172, 47)
        Me.LanOutputRateLimit1.Name = "LanOutputRateLimit1"
        Me.LanOutputRateLimit1.Size = New System.Drawing.Size(112, 21)
        Me.LanOutputRateLimit1.ValuesToDiscard = Nothing
        Me.LanOutputRateLimit1.ValuesToKeep = Nothing
        Me.LanOutputRateLimit1.valrevexDisableText = False
        Me.LanOutputRateLimit1.valrevexDpAdditionalValue = Nothing
        Me.LanOutputRateLimit1.valrevexDpArrayIndex = 0
        Me.LanOutputRateLimit1.valrevexDpMax = 0
        Me.LanOutputRateLimit1.valrevexDpMin = 0
        Me.LanOutputRateLimit1.valrevexDpName = "LanOutputRateLimit"
        Me.LanOutputRateLimit1.valrevexGrpIndex = 1
        '
        'LanInputRateLimit1
        '
        Me.LanInputRateLimit1.BackColor = System.Drawing.SystemColors.Window
        Me.LanInputRateLimit1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanInputRateLimit1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanInputRateLimit1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanInputRateLimit1.ForeColor = System.Drawing.Color.Black
        Me.LanInputRateLimit1.FormatToType = valrevexComboBox.FormatType.None
        Me.LanInputRateLimit1.ItemHeight = 13
        Me.LanInputRateLimit1.Location = New System.Drawing.Point(172, 23)
        Me.LanInputRateLimit1.Name = "LanInputRateLimit1"
        Me.LanInputRateLimit1.Size = New System.Drawing.Size(112, 21)
        Me.LanInputRateLimit1.ValuesToDiscard = Nothing
        Me.LanInputRateLimit1.ValuesToKeep = Nothing
        Me.LanInputRateLimit1.valrevexDisableText = False
        Me.LanInputRateLimit1.valrevexDpAdditionalValue = Nothing
        Me.LanInputRateLimit1.valrevexDpArrayIndex = 0
        Me.LanInputRateLimit1.valrevexDpMax = 0
        Me.LanInputRateLimit1.valrevexDpMin = 0
        Me.LanInputRateLimit1.valrevexDpName = "LanInputRateLimit"
        Me.LanInputRateLimit1.valrevexGrpIndex = 1
        '
        'lblLanInputRateLimit1
        '
        Me.lblLanInputRateLimit1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanInputRateLimit1.Location = New System.Drawing.Point(6, 23)
        Me.lblLanInputRateLimit1.Name = "lblLanInputRateLimit1"
        Me.lblLanInputRateLimit1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanInputRateLimit1.Text = "Input Rate Limit"
        Me.lblLanInputRateLimit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanInputRateLimit1.valrevexDpArrayIndex = 0
        Me.lblLanInputRateLimit1.valrevexDpName = "LanInputRateLimit"
        Me.lblLanInputRateLimit1.valrevexGrpIndex = 1
        '
        'lblLanOutputRateLimit1
        '
        Me.lblLanOutputRateLimit1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanOutputRateLimit1.Location = New System.Drawing.Point(6, 47)
        Me.lblLanOutputRateLimit1.Name = "lblLanOutputRateLimit1"
        Me.lblLanOutputRateLimit1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanOutputRateLimit1.Text = "Output Rate Limit"
        Me.lblLanOutputRateLimit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanOutputRateLimit1.valrevexDpArrayIndex = 0
        Me.lblLanOutputRateLimit1.valrevexDpName = "LanOutputRateLimit"
        Me.lblLanOutputRateLimit1.valrevexGrpIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox3.Location = New System.Drawing.Point(338, 237)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(291, 152)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Statistics"
        '
        'ValrevexCheckBox1
        '
        Me.ValrevexCheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox1.Location = New System.Drawing.Point(84, 121)
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox1.Size = New System.Drawing.Size(122, 22)
        Me.ValrevexCheckBox1.Text = "Clear Counters"
        Me.ValrevexCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox1.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox1.valrevexAllowCheckedWhenDisabled = False
        Me.ValrevexCheckBox1.valrevexDisableBackColor = True
        Me.ValrevexCheckBox1.valrevexDisableText = False
        Me.ValrevexCheckBox1.valrevexDpArrayIndex = 0
        Me.ValrevexCheckBox1.valrevexDpName = "ClearStatCounters"
        Me.ValrevexCheckBox1.valrevexGrpIndex = 1
        '
        'lblLanGoodFramesOut1
        '
        Me.lblLanGoodFramesOut1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanGoodFramesOut1.Location = New System.Drawing.Point(6, 71)
        Me.lblLanGoodFramesOut1.Name = "lblLanGoodFramesOut1"
        Me.lblLanGoodFramesOut1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanGoodFramesOut1.Text = "Good Frames OUT"
        Me.lblLanGoodFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanGoodFramesOut1.valrevexDpArrayIndex = 0
        Me.lblLanGoodFramesOut1.valrevexDpName = "LanGoodFramesOut"
        Me.lblLanGoodFramesOut1.valrevexGrpIndex = 1
        '
        'lblLanDiscardedFramesOut1
        '
        Me.lblLanDiscardedFramesOut1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDiscardedFramesOut1.Location = New System.Drawing.Point(6, 94)
        Me.lblLanDiscardedFramesOut1.Name = "lblLanDiscardedFramesOut1"
        Me.lblLanDiscardedFramesOut1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDiscardedFramesOut1.Text = "Discarded Frames OUT"
        Me.lblLanDiscardedFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDiscardedFramesOut1.valrevexDpArrayIndex = 0
        Me.lblLanDiscardedFramesOut1.valrevexDpName = "LanDiscardedFramesOut"
        Me.lblLanDiscardedFramesOut1.valrevexGrpIndex = 1
        '
        'tabLan1
        '
        Me.tabLan1.BackColor = System.Drawing.SystemColors.Control
        Me.tabLan1.Location = New System.Drawing.Point(4, 22)
        Me.tabLan1.Name = "tabLan1"
        Me.tabLan1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLan1.Size = New System.Drawing.Size(637, 451)
        Me.tabLan1.Text = "LAN 1"
        Me.tabLan1.Controls.Add(Me.grbPortSecurityLan1)
        Me.tabLan1.Controls.Add(Me.grbRateLimitingLan1)
        Me.tabLan1.Controls.Add(Me.GroupBox3)
        Me.tabLan1.Controls.Add(Me.GroupBox1)
        Me.tabLan1.Controls.Add(Me.grbPriorityLan1)
        Me.tabLan1.Controls.Add(Me.grbBasicLan1)
        Me.grbPortSecurityLan1.Controls.Add(Me.LanOffOnDisconnectEnable)
        Me.grbRateLimitingLan1.Controls.Add(Me.LanOutputRateLimit1)
        Me.grbRateLimitingLan1.Controls.Add(Me.LanInputRateLimit1)
        Me.grbRateLimitingLan1.Controls.Add(Me.lblLanInputRateLimit1)
        Me.grbRateLimitingLan1.Controls.Add(Me.lblLanOutputRateLimit1)
        Me.GroupBox3.Controls.Add(Me.ValrevexCheckBox1)
        Me.GroupBox3.Controls.Add(Me.lblLanGoodFramesOut1)
        Me.GroupBox3.Controls.Add(Me.lblLanDiscardedFramesOut1)
        Me.GroupBox3.Controls.Add(Me.lblLanGoodFramesIn1)
        Me.GroupBox3.Controls.Add(Me.LanGoodFramesOut1)
        Me.GroupBox3.Controls.Add(Me.lblLanDiscardedFramesIn1)
        Me.GroupBox3.Controls.Add(Me.LanDiscardedFramesOut1)
        Me.GroupBox3.Controls.Add(Me.LanGoodFramesIn1)
        Me.GroupBox3.Controls.Add(Me.LanDiscardedFramesIn1)
        '
        'Label81..Label84, Label138..Label141, Label143, Label144 (tabTestSetup)
        '
        Me.Label81.Name = "Label81"
        Me.Label81.AutoSize = True
        Me.Label82.Name = "Label82"
        Me.Label82.AutoSize = True
        Me.Label83.Name = "Label83"
        Me.Label83.AutoSize = True
        Me.Label84.Name = "Label84"
        Me.Label84.AutoSize = True
        Me.Label138.Name = "Label138"
        Me.Label138.AutoSize = True
        Me.Label139.Name = "Label139"
        Me.Label139.AutoSize = True
        Me.Label140.Name = "Label140"
        Me.Label140.AutoSize = True
        Me.Label141.Name = "Label141"
        Me.Label141.AutoSize = True
        Me.Label143.Name = "Label143"
        Me.Label143.AutoSize = True
        Me.Label144.Name = "Label144"
        Me.Label144.AutoSize = True
        '
        'grbWisDiagnostics (line and section rows: status, BER, CV; the B3 BER threshold; clear CV counters)
        '
        Me.grbWisDiagnostics.Controls.Add(Me.Label22)
        Me.grbWisDiagnostics.Controls.Add(Me.Label14)
        Me.grbWisDiagnostics.Controls.Add(Me.Label15)
        Me.grbWisDiagnostics.Controls.Add(Me.Label107)
        Me.grbWisDiagnostics.Controls.Add(Me.Label108)
        Me.grbWisDiagnostics.Controls.Add(Me.StsLine)
        Me.grbWisDiagnostics.Controls.Add(Me.BerL)
        Me.grbWisDiagnostics.Controls.Add(Me.CvL)
        Me.grbWisDiagnostics.Controls.Add(Me.StsSection)
        Me.grbWisDiagnostics.Controls.Add(Me.BerS)
        Me.grbWisDiagnostics.Controls.Add(Me.CvS)
        Me.grbWisDiagnostics.Controls.Add(Me.lblB3BerThreshold)
        Me.grbWisDiagnostics.Controls.Add(Me.ValrevexComboBox1)
        Me.grbWisDiagnostics.Controls.Add(Me.ClearCvCounters)
        Me.grbWisDiagnostics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbWisDiagnostics.Location = New System.Drawing.Point(8, 3)
        Me.grbWisDiagnostics.Name = "grbWisDiagnostics"
        Me.grbWisDiagnostics.Size = New System.Drawing.Size(633, 103)
        Me.grbWisDiagnostics.TabStop = False
        Me.grbWisDiagnostics.Text = "WIS Diagnostics"
        Me.Label22.Location = New System.Drawing.Point(90, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.Text = "Status"
        Me.Label14.Location = New System.Drawing.Point(196, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 16)
        Me.Label14.Text = "BER"
        Me.Label15.Location = New System.Drawing.Point(302, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 16)
        Me.Label15.Text = "CV"
        Me.Label107.Location = New System.Drawing.Point(8, 36)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(80, 20)
        Me.Label107.Text = "Line"
        Me.Label108.Location = New System.Drawing.Point(8, 60)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(80, 20)
        Me.Label108.Text = "Section"
        Me.StsLine.Location = New System.Drawing.Point(90, 36)
        Me.StsLine.Name = "StsLine"
        Me.StsLine.Size = New System.Drawing.Size(100, 20)
        Me.StsLine.Text = "-"
        Me.StsLine.valrevexDpName = "StsLine"
        Me.StsLine.valrevexGrpIndex = 1
        Me.BerL.Location = New System.Drawing.Point(196, 36)
        Me.BerL.Name = "BerL"
        Me.BerL.Size = New System.Drawing.Size(100, 20)
        Me.BerL.Text = "-"
        Me.BerL.valrevexDpName = "BerL"
        Me.BerL.valrevexGrpIndex = 1
        Me.CvL.Location = New System.Drawing.Point(302, 36)
        Me.CvL.Name = "CvL"
        Me.CvL.Size = New System.Drawing.Size(100, 20)
        Me.CvL.Text = "-"
        Me.CvL.valrevexDpName = "CvL"
        Me.CvL.valrevexGrpIndex = 1
        Me.StsSection.Location = New System.Drawing.Point(90, 60)
        Me.StsSection.Name = "StsSection"
        Me.StsSection.Size = New System.Drawing.Size(100, 20)
        Me.StsSection.Text = "-"
        Me.StsSection.valrevexDpName = "StsSection"
        Me.StsSection.valrevexGrpIndex = 1
        Me.BerS.Location = New System.Drawing.Point(196, 60)
        Me.BerS.Name = "BerS"
        Me.BerS.Size = New System.Drawing.Size(100, 20)
        Me.BerS.Text = "-"
        Me.BerS.valrevexDpName = "BerS"
        Me.BerS.valrevexGrpIndex = 1
        Me.CvS.Location = New System.Drawing.Point(302, 60)
        Me.CvS.Name = "CvS"
        Me.CvS.Size = New System.Drawing.Size(100, 20)
        Me.CvS.Text = "-"
        Me.CvS.valrevexDpName = "CvS"
        Me.CvS.valrevexGrpIndex = 1
        Me.lblB3BerThreshold.Location = New System.Drawing.Point(420, 36)
        Me.lblB3BerThreshold.Name = "lblB3BerThreshold"
        Me.lblB3BerThreshold.Size = New System.Drawing.Size(120, 20)
        Me.lblB3BerThreshold.Text = "B3 BER Threshold"
        Me.lblB3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.lblB3BerThreshold.valrevexGrpIndex = 1
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(546, 36)
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(80, 20)
        Me.ValrevexComboBox1.valrevexDpName = "B3BerThreshold"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        Me.ClearCvCounters.Location = New System.Drawing.Point(420, 60)
        Me.ClearCvCounters.Name = "ClearCvCounters"
        Me.ClearCvCounters.Size = New System.Drawing.Size(206, 20)
        Me.ClearCvCounters.Text = "Clear CV Counters"
        Me.ClearCvCounters.valrevexDpName = "ClearCvCounters"
        Me.ClearCvCounters.valrevexGrpIndex = 1
        '
        'tabLanPorts
        '
        Me.tabLanPorts.BackColor = System.Drawing.SystemColors.Control
        Me.tabLanPorts.Controls.Add(Me.TabLans)
        Me.tabLanPorts.Location = New System.Drawing.Point(4, 23)
        Me.tabLanPorts.Name = "tabLanPorts"
        Me.tabLanPorts.Size = New System.Drawing.Size(656, 492)
        Me.tabLanPorts.TabIndex = 3
        Me.tabLanPorts.Text = "LAN Ports"
        '
        'TabLans
        '
        Me.TabLans.Controls.Add(Me.tabLan1)
        Me.TabLans.Controls.Add(Me.tabLan2)
        Me.TabLans.Location = New System.Drawing.Point(4, 6)
        Me.TabLans.Name = "TabLans"
        Me.TabLans.SelectedIndex = 0
        Me.TabLans.Size = New System.Drawing.Size(645, 477)
    End Sub

End Class
