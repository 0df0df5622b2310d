Partial Public Class Evolution
    Inherits ValrevexBaseUnit.UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.lblLanGoodFramesIn1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanGoodFramesIn1.Location = New System.Drawing.Point(6, 25)
        Me.lblLanGoodFramesIn1.Name = "lblLanGoodFramesIn1"
        Me.lblLanGoodFramesIn1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanGoodFramesIn1.TabIndex = 89
        Me.lblLanGoodFramesIn1.Text = "Good Frames IN"
        Me.lblLanGoodFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanGoodFramesIn1.valrevexDpName = "LanGoodFramesIn"
        Me.lblLanGoodFramesIn1.valrevexGrpIndex = 1
        '
        'LanGoodFramesOut1
        '
        Me.LanGoodFramesOut1.BackColor = System.Drawing.SystemColors.Control
        Me.LanGoodFramesOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanGoodFramesOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanGoodFramesOut1.ForeColor = System.Drawing.Color.Black
        Me.LanGoodFramesOut1.FormatToType = valrevexLabel.FormatType.None
        Me.LanGoodFramesOut1.Location = New System.Drawing.Point(169, 71)
        Me.LanGoodFramesOut1.Name = "LanGoodFramesOut1"
        Me.LanGoodFramesOut1.Size = New System.Drawing.Size(112, 21)
        Me.LanGoodFramesOut1.TabIndex = 40
        Me.LanGoodFramesOut1.Text = "-"
        Me.LanGoodFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanGoodFramesOut1.valrevexDisableBackColor = False
        Me.LanGoodFramesOut1.valrevexDisableText = False
        Me.LanGoodFramesOut1.valrevexDpName = "LanGoodFramesOut"
        Me.LanGoodFramesOut1.valrevexGrpIndex = 1
        '
        'lblLanDiscardedFramesIn1
        '
        Me.lblLanDiscardedFramesIn1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDiscardedFramesIn1.Location = New System.Drawing.Point(6, 48)
        Me.lblLanDiscardedFramesIn1.Name = "lblLanDiscardedFramesIn1"
        Me.lblLanDiscardedFramesIn1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDiscardedFramesIn1.TabIndex = 89
        Me.lblLanDiscardedFramesIn1.Text = "Discarded Frames IN"
        Me.lblLanDiscardedFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDiscardedFramesIn1.valrevexDpName = "LanDiscardedFramesIn"
        Me.lblLanDiscardedFramesIn1.valrevexGrpIndex = 1
        '
        'LanDiscardedFramesOut1
        '
        Me.LanDiscardedFramesOut1.BackColor = System.Drawing.SystemColors.Control
        Me.LanDiscardedFramesOut1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanDiscardedFramesOut1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDiscardedFramesOut1.ForeColor = System.Drawing.Color.Black
        Me.LanDiscardedFramesOut1.FormatToType = valrevexLabel.FormatType.None
        Me.LanDiscardedFramesOut1.Location = New System.Drawing.Point(169, 94)
        Me.LanDiscardedFramesOut1.Name = "LanDiscardedFramesOut1"
        Me.LanDiscardedFramesOut1.Size = New System.Drawing.Size(112, 21)
        Me.LanDiscardedFramesOut1.TabIndex = 40
        Me.LanDiscardedFramesOut1.Text = "-"
        Me.LanDiscardedFramesOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanDiscardedFramesOut1.valrevexDisableBackColor = False
        Me.LanDiscardedFramesOut1.valrevexDisableText = False
        Me.LanDiscardedFramesOut1.valrevexDpName = "LanDiscardedFramesOut"
        Me.LanDiscardedFramesOut1.valrevexGrpIndex = 1
        '
        'LanGoodFramesIn1
        '
        Me.LanGoodFramesIn1.BackColor = System.Drawing.SystemColors.Control
        Me.LanGoodFramesIn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanGoodFramesIn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanGoodFramesIn1.ForeColor = System.Drawing.Color.Black
        Me.LanGoodFramesIn1.FormatToType = valrevexLabel.FormatType.None
        Me.LanGoodFramesIn1.Location = New System.Drawing.Point(169, 25)
        Me.LanGoodFramesIn1.Name = "LanGoodFramesIn1"
        Me.LanGoodFramesIn1.Size = New System.Drawing.Size(112, 21)
        Me.LanGoodFramesIn1.TabIndex = 40
        Me.LanGoodFramesIn1.Text = "-"
        Me.LanGoodFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanGoodFramesIn1.valrevexDisableBackColor = False
        Me.LanGoodFramesIn1.valrevexDisableText = False
        Me.LanGoodFramesIn1.valrevexDpName = "LanGoodFramesIn"
        Me.LanGoodFramesIn1.valrevexGrpIndex = 1
        '
        'LanDiscardedFramesIn1
        '
        Me.LanDiscardedFramesIn1.BackColor = System.Drawing.SystemColors.Control
        Me.LanDiscardedFramesIn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanDiscardedFramesIn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDiscardedFramesIn1.ForeColor = System.Drawing.Color.Black
        Me.LanDiscardedFramesIn1.FormatToType = valrevexLabel.FormatType.None
        Me.LanDiscardedFramesIn1.Location = New System.Drawing.Point(169, 48)
        Me.LanDiscardedFramesIn1.Name = "LanDiscardedFramesIn1"
        Me.LanDiscardedFramesIn1.Size = New System.Drawing.Size(112, 21)
        Me.LanDiscardedFramesIn1.TabIndex = 40
        Me.LanDiscardedFramesIn1.Text = "-"
        Me.LanDiscardedFramesIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanDiscardedFramesIn1.valrevexDisableBackColor = False
        Me.LanDiscardedFramesIn1.valrevexDisableText = False
        Me.LanDiscardedFramesIn1.valrevexDpName = "LanDiscardedFramesIn"
        Me.LanDiscardedFramesIn1.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LanInputTaggingLan1)
        Me.GroupBox1.Controls.Add(Me.LanDefaultVlanID1)
        Me.GroupBox1.Controls.Add(Me.LanOutputTagging1)
        Me.GroupBox1.Controls.Add(Me.lblLanDefaultVlanID1)
        Me.GroupBox1.Controls.Add(Me.lblLanOutputTagging1)
        Me.GroupBox1.Controls.Add(Me.lblLanInputTaggingLan1)
        Me.GroupBox1.Controls.Add(Me.LanTrunkModeEnable1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(9, 237)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 152)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VLANs"
        '
        'LanInputTaggingLan1
        '
        Me.LanInputTaggingLan1.BackColor = System.Drawing.SystemColors.Control
        Me.LanInputTaggingLan1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanInputTaggingLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanInputTaggingLan1.ForeColor = System.Drawing.Color.Black
        Me.LanInputTaggingLan1.FormatToType = valrevexLabel.FormatType.None
        Me.LanInputTaggingLan1.Location = New System.Drawing.Point(151, 77)
        Me.LanInputTaggingLan1.Name = "LanInputTaggingLan1"
        Me.LanInputTaggingLan1.Size = New System.Drawing.Size(155, 21)
        Me.LanInputTaggingLan1.TabIndex = 845
        Me.LanInputTaggingLan1.Text = "-"
        Me.LanInputTaggingLan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanInputTaggingLan1.valrevexDisableBackColor = False
        Me.LanInputTaggingLan1.valrevexDisableText = False
        Me.LanInputTaggingLan1.valrevexDpName = "LanInputTagging"
        Me.LanInputTaggingLan1.valrevexGrpIndex = 1
        '
        'LanDefaultVlanID1
        '
        Me.LanDefaultVlanID1.BackColor = System.Drawing.SystemColors.Window
        Me.LanDefaultVlanID1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDefaultVlanID1.ForeColor = System.Drawing.Color.Black
        Me.LanDefaultVlanID1.Location = New System.Drawing.Point(151, 51)
        Me.LanDefaultVlanID1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.LanDefaultVlanID1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.LanDefaultVlanID1.Name = "LanDefaultVlanID1"
        Me.LanDefaultVlanID1.Size = New System.Drawing.Size(155, 21)
        Me.LanDefaultVlanID1.TabIndex = 844
        Me.LanDefaultVlanID1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LanDefaultVlanID1.valrevexDpMax = 4000
        Me.LanDefaultVlanID1.valrevexDpMin = 1
        Me.LanDefaultVlanID1.valrevexDpName = "LanDefaultVlanID"
        Me.LanDefaultVlanID1.valrevexGrpIndex = 1
        '
        'LanOutputTagging1
        '
        Me.LanOutputTagging1.BackColor = System.Drawing.SystemColors.Window
        Me.LanOutputTagging1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanOutputTagging1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanOutputTagging1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanOutputTagging1.ForeColor = System.Drawing.Color.Black
        Me.LanOutputTagging1.FormatToType = valrevexComboBox.FormatType.None
        Me.LanOutputTagging1.ItemHeight = 13
        Me.LanOutputTagging1.Location = New System.Drawing.Point(151, 102)
        Me.LanOutputTagging1.Name = "LanOutputTagging1"
        Me.LanOutputTagging1.Size = New System.Drawing.Size(155, 21)
        Me.LanOutputTagging1.TabIndex = 843
        Me.LanOutputTagging1.ValuesToDiscard = Nothing
        Me.LanOutputTagging1.ValuesToKeep = Nothing
        Me.LanOutputTagging1.valrevexDisableText = False
        Me.LanOutputTagging1.valrevexDpAdditionalValue = Nothing
        Me.LanOutputTagging1.valrevexDpMax = 0
        Me.LanOutputTagging1.valrevexDpMin = 0
        Me.LanOutputTagging1.valrevexDpName = "LanOutputTagging"
        Me.LanOutputTagging1.valrevexGrpIndex = 1
        '
        'lblLanDefaultVlanID1
        '
        Me.lblLanDefaultVlanID1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDefaultVlanID1.Location = New System.Drawing.Point(8, 51)
        Me.lblLanDefaultVlanID1.Name = "lblLanDefaultVlanID1"
        Me.lblLanDefaultVlanID1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDefaultVlanID1.TabIndex = 89
        Me.lblLanDefaultVlanID1.Text = "Default VLAN ID"
        Me.lblLanDefaultVlanID1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDefaultVlanID1.valrevexDpName = "LanDefaultVlanID"
        Me.lblLanDefaultVlanID1.valrevexGrpIndex = 1
        '
        'lblLanOutputTagging1
        '
        Me.lblLanOutputTagging1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanOutputTagging1.Location = New System.Drawing.Point(8, 102)
        Me.lblLanOutputTagging1.Name = "lblLanOutputTagging1"
        Me.lblLanOutputTagging1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanOutputTagging1.TabIndex = 89
        Me.lblLanOutputTagging1.Text = "Output Tagging"
        Me.lblLanOutputTagging1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanOutputTagging1.valrevexDpName = "LanOutputTagging"
        Me.lblLanOutputTagging1.valrevexGrpIndex = 1
        '
        'lblLanInputTaggingLan1
        '
        Me.lblLanInputTaggingLan1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanInputTaggingLan1.Location = New System.Drawing.Point(8, 77)
        Me.lblLanInputTaggingLan1.Name = "lblLanInputTaggingLan1"
        Me.lblLanInputTaggingLan1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanInputTaggingLan1.TabIndex = 89
        Me.lblLanInputTaggingLan1.Text = "Input Tagging"
        Me.lblLanInputTaggingLan1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanInputTaggingLan1.valrevexDpName = "LanInputTagging"
        Me.lblLanInputTaggingLan1.valrevexGrpIndex = 1
        '
        'LanTrunkModeEnable1
        '
        Me.LanTrunkModeEnable1.BackColor = System.Drawing.SystemColors.Window
        Me.LanTrunkModeEnable1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanTrunkModeEnable1.Checked = True
        Me.LanTrunkModeEnable1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LanTrunkModeEnable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanTrunkModeEnable1.Location = New System.Drawing.Point(8, 24)
        Me.LanTrunkModeEnable1.Name = "LanTrunkModeEnable1"
        Me.LanTrunkModeEnable1.Size = New System.Drawing.Size(158, 21)
        Me.LanTrunkModeEnable1.TabIndex = 88
        Me.LanTrunkModeEnable1.Text = "Trunk Mode"
        Me.LanTrunkModeEnable1.UseVisualStyleBackColor = False
        Me.LanTrunkModeEnable1.valrevexAllowCheckedWhenDisabled = False
        Me.LanTrunkModeEnable1.valrevexDisableBackColor = False
        Me.LanTrunkModeEnable1.valrevexDisableText = False
        Me.LanTrunkModeEnable1.valrevexDpName = "LanTrunkModeEnable"
        Me.LanTrunkModeEnable1.valrevexGrpIndex = 1
        '
        'grbPriorityLan1
        '
        Me.grbPriorityLan1.Controls.Add(Me.LanForcePriority1)
        Me.grbPriorityLan1.Controls.Add(Me.LanDefaultPriority1)
        Me.grbPriorityLan1.Controls.Add(Me.lblLanDefaultPriority1)
        Me.grbPriorityLan1.Controls.Add(Me.lblLanForcePriority1)
        Me.grbPriorityLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPriorityLan1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPriorityLan1.Location = New System.Drawing.Point(9, 129)
        Me.grbPriorityLan1.Name = "grbPriorityLan1"
        Me.grbPriorityLan1.Size = New System.Drawing.Size(319, 87)
        Me.grbPriorityLan1.TabIndex = 40
        Me.grbPriorityLan1.TabStop = False
        Me.grbPriorityLan1.Text = "Priority"
        '
        'LanForcePriority1
        '
        Me.LanForcePriority1.BackColor = System.Drawing.SystemColors.Window
        Me.LanForcePriority1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanForcePriority1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanForcePriority1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanForcePriority1.ForeColor = System.Drawing.Color.Black
        Me.LanForcePriority1.FormatToType = valrevexComboBox.FormatType.None
        Me.LanForcePriority1.ItemHeight = 13
        Me.LanForcePriority1.Location = New System.Drawing.Point(172, 47)
        Me.LanForcePriority1.Name = "LanForcePriority1"
        Me.LanForcePriority1.Size = New System.Drawing.Size(134, 21)
        Me.LanForcePriority1.TabIndex = 843
        Me.LanForcePriority1.ValuesToDiscard = Nothing
        Me.LanForcePriority1.ValuesToKeep = Nothing
        Me.LanForcePriority1.valrevexDisableText = False
        Me.LanForcePriority1.valrevexDpAdditionalValue = Nothing
        Me.LanForcePriority1.valrevexDpMax = 0
        Me.LanForcePriority1.valrevexDpMin = 0
        Me.LanForcePriority1.valrevexDpName = "LanForcePriority"
        Me.LanForcePriority1.valrevexGrpIndex = 1
        '
        'LanDefaultPriority1
        '
        Me.LanDefaultPriority1.BackColor = System.Drawing.SystemColors.Window
        Me.LanDefaultPriority1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanDefaultPriority1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanDefaultPriority1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDefaultPriority1.ForeColor = System.Drawing.Color.Black
        Me.LanDefaultPriority1.FormatToType = valrevexComboBox.FormatType.None
        Me.LanDefaultPriority1.ItemHeight = 13
        Me.LanDefaultPriority1.Location = New System.Drawing.Point(172, 23)
        Me.LanDefaultPriority1.Name = "LanDefaultPriority1"
        Me.LanDefaultPriority1.Size = New System.Drawing.Size(134, 21)
        Me.LanDefaultPriority1.TabIndex = 843
        Me.LanDefaultPriority1.ValuesToDiscard = Nothing
        Me.LanDefaultPriority1.ValuesToKeep = Nothing
        Me.LanDefaultPriority1.valrevexDisableText = False
        Me.LanDefaultPriority1.valrevexDpAdditionalValue = Nothing
        Me.LanDefaultPriority1.valrevexDpMax = 0
        Me.LanDefaultPriority1.valrevexDpMin = 0
        Me.LanDefaultPriority1.valrevexDpName = "LanDefaultPriority"
        Me.LanDefaultPriority1.valrevexGrpIndex = 1
        '
        'lblLanDefaultPriority1
        '
        Me.lblLanDefaultPriority1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDefaultPriority1.Location = New System.Drawing.Point(6, 23)
        Me.lblLanDefaultPriority1.Name = "lblLanDefaultPriority1"
        Me.lblLanDefaultPriority1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDefaultPriority1.TabIndex = 89
        Me.lblLanDefaultPriority1.Text = "Default Priority"
        Me.lblLanDefaultPriority1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDefaultPriority1.valrevexDpName = "LanDefaultPriority"
        Me.lblLanDefaultPriority1.valrevexGrpIndex = 1
        '
        'lblLanForcePriority1
        '
        Me.lblLanForcePriority1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanForcePriority1.Location = New System.Drawing.Point(6, 47)
        Me.lblLanForcePriority1.Name = "lblLanForcePriority1"
        Me.lblLanForcePriority1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanForcePriority1.TabIndex = 89
        Me.lblLanForcePriority1.Text = "Force Priority"
        Me.lblLanForcePriority1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanForcePriority1.valrevexDpName = "LanForcePriority"
        Me.lblLanForcePriority1.valrevexGrpIndex = 1
        '
        'grbBasicLan1
        '
        Me.grbBasicLan1.Controls.Add(Me.LanRateSet1)
        Me.grbBasicLan1.Controls.Add(Me.Label161)
        Me.grbBasicLan1.Controls.Add(Me.lblInUse)
        Me.grbBasicLan1.Controls.Add(Me.LanRateInUse1)
        Me.grbBasicLan1.Controls.Add(Me.lblLanRateSet1)
        Me.grbBasicLan1.Controls.Add(Me.LanPortEnableLan1)
        Me.grbBasicLan1.Controls.Add(Me.LanPortStatusLan1)
        Me.grbBasicLan1.Controls.Add(Me.lblLanPortStatusLan1)
        Me.grbBasicLan1.Controls.Add(Me.lblLanPortEnableLan1)
        Me.grbBasicLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicLan1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbBasicLan1.Location = New System.Drawing.Point(8, 10)
        Me.grbBasicLan1.Name = "grbBasicLan1"
        Me.grbBasicLan1.Size = New System.Drawing.Size(319, 101)
        Me.grbBasicLan1.TabIndex = 40
        Me.grbBasicLan1.TabStop = False
        Me.grbBasicLan1.Text = "Basic"
        '
        'LanRateSet1
        '
        Me.LanRateSet1.BackColor = System.Drawing.SystemColors.Window
        Me.LanRateSet1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanRateSet1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanRateSet1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanRateSet1.ForeColor = System.Drawing.Color.Black
        Me.LanRateSet1.FormatToType = valrevexComboBox.FormatType.None
        Me.LanRateSet1.ItemHeight = 13
        Me.LanRateSet1.Location = New System.Drawing.Point(102, 66)
        Me.LanRateSet1.Name = "LanRateSet1"
        Me.LanRateSet1.Size = New System.Drawing.Size(101, 21)
        Me.LanRateSet1.TabIndex = 843
        Me.LanRateSet1.ValuesToDiscard = Nothing
        Me.LanRateSet1.ValuesToKeep = Nothing
        Me.LanRateSet1.valrevexDisableText = False
        Me.LanRateSet1.valrevexDpAdditionalValue = Nothing
        Me.LanRateSet1.valrevexDpMax = 0
        Me.LanRateSet1.valrevexDpMin = 0
        Me.LanRateSet1.valrevexDpName = "LanRateSet"
        Me.LanRateSet1.valrevexGrpIndex = 1
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(102, 49)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(97, 16)
        Me.Label161.TabIndex = 840
        Me.Label161.Text = "Set"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInUse
        '
        Me.lblInUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInUse.Location = New System.Drawing.Point(208, 49)
        Me.lblInUse.Name = "lblInUse"
        Me.lblInUse.Size = New System.Drawing.Size(98, 16)
        Me.lblInUse.TabIndex = 840
        Me.lblInUse.Text = "In Use"
        Me.lblInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LanRateInUse1
        '
        Me.LanRateInUse1.BackColor = System.Drawing.SystemColors.Control
        Me.LanRateInUse1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanRateInUse1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanRateInUse1.ForeColor = System.Drawing.Color.Black
        Me.LanRateInUse1.FormatToType = valrevexLabel.FormatType.None
        Me.LanRateInUse1.Location = New System.Drawing.Point(208, 66)
        Me.LanRateInUse1.Name = "LanRateInUse1"
        Me.LanRateInUse1.Size = New System.Drawing.Size(101, 21)
        Me.LanRateInUse1.TabIndex = 839
        Me.LanRateInUse1.Text = "-"
        Me.LanRateInUse1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanRateInUse1.valrevexDisableBackColor = False
        Me.LanRateInUse1.valrevexDisableText = False
        Me.LanRateInUse1.valrevexDpName = "LanRateInUse"
        Me.LanRateInUse1.valrevexGrpIndex = 1
        '
        'lblLanRateSet1
        '
        Me.lblLanRateSet1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanRateSet1.Location = New System.Drawing.Point(6, 66)
        Me.lblLanRateSet1.Name = "lblLanRateSet1"
        Me.lblLanRateSet1.Size = New System.Drawing.Size(137, 21)
        Me.lblLanRateSet1.TabIndex = 89
        Me.lblLanRateSet1.Text = "Rate"
        Me.lblLanRateSet1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanRateSet1.valrevexDpName = "LanRateSet"
        Me.lblLanRateSet1.valrevexGrpIndex = 1
        '
        'LanPortEnableLan1
        '
        Me.LanPortEnableLan1.BackColor = System.Drawing.SystemColors.Window
        Me.LanPortEnableLan1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanPortEnableLan1.Checked = True
        Me.LanPortEnableLan1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LanPortEnableLan1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanPortEnableLan1.Location = New System.Drawing.Point(154, 16)
        Me.LanPortEnableLan1.Name = "LanPortEnableLan1"
        Me.LanPortEnableLan1.Size = New System.Drawing.Size(20, 21)
        Me.LanPortEnableLan1.TabIndex = 88
        Me.LanPortEnableLan1.UseVisualStyleBackColor = False
        Me.LanPortEnableLan1.valrevexAllowCheckedWhenDisabled = False
        Me.LanPortEnableLan1.valrevexDisableBackColor = False
        Me.LanPortEnableLan1.valrevexDisableText = False
        Me.LanPortEnableLan1.valrevexDpName = "LanPortEnable"
        Me.LanPortEnableLan1.valrevexGrpIndex = 1
        '
        'LanPortStatusLan1
        '
        Me.LanPortStatusLan1.BackColor = System.Drawing.SystemColors.Control
        Me.LanPortStatusLan1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanPortStatusLan1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanPortStatusLan1.ForeColor = System.Drawing.Color.Black
        Me.LanPortStatusLan1.FormatToType = valrevexLabel.FormatType.None
        Me.LanPortStatusLan1.Location = New System.Drawing.Point(179, 17)
        Me.LanPortStatusLan1.Name = "LanPortStatusLan1"
        Me.LanPortStatusLan1.Size = New System.Drawing.Size(130, 21)
        Me.LanPortStatusLan1.TabIndex = 40
        Me.LanPortStatusLan1.Text = "-"
        Me.LanPortStatusLan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanPortStatusLan1.valrevexDisableBackColor = False
        Me.LanPortStatusLan1.valrevexDisableText = False
        Me.LanPortStatusLan1.valrevexDpName = "LanPortStatus"
        Me.LanPortStatusLan1.valrevexGrpIndex = 1
        '
        'lblLanPortStatusLan1
        '
        Me.lblLanPortStatusLan1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanPortStatusLan1.Location = New System.Drawing.Point(85, 17)
        Me.lblLanPortStatusLan1.Name = "lblLanPortStatusLan1"
        Me.lblLanPortStatusLan1.Size = New System.Drawing.Size(87, 21)
        Me.lblLanPortStatusLan1.TabIndex = 89
        Me.lblLanPortStatusLan1.Text = "Status"
        Me.lblLanPortStatusLan1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanPortStatusLan1.valrevexDpName = "LanPortStatus"
        Me.lblLanPortStatusLan1.valrevexGrpIndex = 1
        '
        'lblLanPortEnableLan1
        '
        Me.lblLanPortEnableLan1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanPortEnableLan1.Location = New System.Drawing.Point(8, 18)
        Me.lblLanPortEnableLan1.Name = "lblLanPortEnableLan1"
        Me.lblLanPortEnableLan1.Size = New System.Drawing.Size(87, 21)
        Me.lblLanPortEnableLan1.TabIndex = 89
        Me.lblLanPortEnableLan1.Text = "Port Enable /"
        Me.lblLanPortEnableLan1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanPortEnableLan1.valrevexDpName = "LanPortEnable"
        Me.lblLanPortEnableLan1.valrevexGrpIndex = 1
        '
        'tabLan2
        '
        Me.tabLan2.BackColor = System.Drawing.SystemColors.Control
        Me.tabLan2.Controls.Add(Me.grbPortSecurityLan2)
        Me.tabLan2.Controls.Add(Me.GroupBox4)
        Me.tabLan2.Controls.Add(Me.GroupBox5)
        Me.tabLan2.Controls.Add(Me.GroupBox6)
        Me.tabLan2.Controls.Add(Me.GroupBox7)
        Me.tabLan2.Controls.Add(Me.grbBasicLan2)
        Me.tabLan2.Location = New System.Drawing.Point(4, 22)
        Me.tabLan2.Name = "tabLan2"
        Me.tabLan2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLan2.Size = New System.Drawing.Size(637, 451)
        Me.tabLan2.TabIndex = 1
        Me.tabLan2.Text = "LAN 2"
        '
        'grbPortSecurityLan2
        '
        Me.grbPortSecurityLan2.Controls.Add(Me.LanOffOnDisconnectEnable2)
        Me.grbPortSecurityLan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSecurityLan2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPortSecurityLan2.Location = New System.Drawing.Point(338, 10)
        Me.grbPortSecurityLan2.Name = "grbPortSecurityLan2"
        Me.grbPortSecurityLan2.Size = New System.Drawing.Size(296, 101)
        Me.grbPortSecurityLan2.TabIndex = 41
        Me.grbPortSecurityLan2.TabStop = False
        Me.grbPortSecurityLan2.Text = "Port Security"
        '
        'LanOffOnDisconnectEnable2
        '
        Me.LanOffOnDisconnectEnable2.BackColor = System.Drawing.SystemColors.Window
        Me.LanOffOnDisconnectEnable2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanOffOnDisconnectEnable2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanOffOnDisconnectEnable2.Location = New System.Drawing.Point(8, 20)
        Me.LanOffOnDisconnectEnable2.Name = "LanOffOnDisconnectEnable2"
        Me.LanOffOnDisconnectEnable2.Size = New System.Drawing.Size(177, 21)
        Me.LanOffOnDisconnectEnable2.TabIndex = 89
        Me.LanOffOnDisconnectEnable2.Text = "Off on Disconnect"
        Me.LanOffOnDisconnectEnable2.UseVisualStyleBackColor = False
        Me.LanOffOnDisconnectEnable2.valrevexAllowCheckedWhenDisabled = False
        Me.LanOffOnDisconnectEnable2.valrevexDisableBackColor = False
        Me.LanOffOnDisconnectEnable2.valrevexDisableText = False
        Me.LanOffOnDisconnectEnable2.valrevexDpArrayIndex = 1
        Me.LanOffOnDisconnectEnable2.valrevexDpName = "LanOffOnDisconnectEnable"
        Me.LanOffOnDisconnectEnable2.valrevexGrpIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LanOutputRateLimit)
        Me.GroupBox4.Controls.Add(Me.LanInputRateLimit2)
        Me.GroupBox4.Controls.Add(Me.lblLanInputRateLimit2)
        Me.GroupBox4.Controls.Add(Me.lblLanOutputRateLimit)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox4.Location = New System.Drawing.Point(338, 129)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(296, 87)
        Me.GroupBox4.TabIndex = 42
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Rate Limiting"
        '
        'LanOutputRateLimit
        '
        Me.LanOutputRateLimit.BackColor = System.Drawing.SystemColors.Window
        Me.LanOutputRateLimit.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanOutputRateLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanOutputRateLimit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanOutputRateLimit.ForeColor = System.Drawing.Color.Black
        Me.LanOutputRateLimit.FormatToType = valrevexComboBox.FormatType.None
        Me.LanOutputRateLimit.ItemHeight = 13
        Me.LanOutputRateLimit.Location = New System.Drawing.Point(172, 47)
        Me.LanOutputRateLimit.Name = "LanOutputRateLimit"
        Me.LanOutputRateLimit.Size = New System.Drawing.Size(112, 21)
        Me.LanOutputRateLimit.TabIndex = 843
        Me.LanOutputRateLimit.ValuesToDiscard = Nothing
        Me.LanOutputRateLimit.ValuesToKeep = Nothing
        Me.LanOutputRateLimit.valrevexDisableText = False
        Me.LanOutputRateLimit.valrevexDpAdditionalValue = Nothing
        Me.LanOutputRateLimit.valrevexDpArrayIndex = 1
        Me.LanOutputRateLimit.valrevexDpMax = 0
        Me.LanOutputRateLimit.valrevexDpMin = 0
        Me.LanOutputRateLimit.valrevexDpName = "LanOutputRateLimit"
        Me.LanOutputRateLimit.valrevexGrpIndex = 1
        '
        'LanInputRateLimit2
        '
        Me.LanInputRateLimit2.BackColor = System.Drawing.SystemColors.Window
        Me.LanInputRateLimit2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanInputRateLimit2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanInputRateLimit2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanInputRateLimit2.ForeColor = System.Drawing.Color.Black
        Me.LanInputRateLimit2.FormatToType = valrevexComboBox.FormatType.None
        Me.LanInputRateLimit2.ItemHeight = 13
        Me.LanInputRateLimit2.Location = New System.Drawing.Point(172, 23)
        Me.LanInputRateLimit2.Name = "LanInputRateLimit2"
        Me.LanInputRateLimit2.Size = New System.Drawing.Size(112, 21)
        Me.LanInputRateLimit2.TabIndex = 843
        Me.LanInputRateLimit2.ValuesToDiscard = Nothing
        Me.LanInputRateLimit2.ValuesToKeep = Nothing
        Me.LanInputRateLimit2.valrevexDisableText = False
        Me.LanInputRateLimit2.valrevexDpAdditionalValue = Nothing
        Me.LanInputRateLimit2.valrevexDpArrayIndex = 1
        Me.LanInputRateLimit2.valrevexDpMax = 0
        Me.LanInputRateLimit2.valrevexDpMin = 0
        Me.LanInputRateLimit2.valrevexDpName = "LanInputRateLimit"
        Me.LanInputRateLimit2.valrevexGrpIndex = 1
        '
        'lblLanInputRateLimit2
        '
        Me.lblLanInputRateLimit2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanInputRateLimit2.Location = New System.Drawing.Point(6, 23)
        Me.lblLanInputRateLimit2.Name = "lblLanInputRateLimit2"
        Me.lblLanInputRateLimit2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanInputRateLimit2.TabIndex = 89
        Me.lblLanInputRateLimit2.Text = "Input Rate Limit"
        Me.lblLanInputRateLimit2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanInputRateLimit2.valrevexDpArrayIndex = 1
        Me.lblLanInputRateLimit2.valrevexDpName = "LanInputRateLimit"
        Me.lblLanInputRateLimit2.valrevexGrpIndex = 1
        '
        'lblLanOutputRateLimit
        '
        Me.lblLanOutputRateLimit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanOutputRateLimit.Location = New System.Drawing.Point(6, 47)
        Me.lblLanOutputRateLimit.Name = "lblLanOutputRateLimit"
        Me.lblLanOutputRateLimit.Size = New System.Drawing.Size(137, 21)
        Me.lblLanOutputRateLimit.TabIndex = 89
        Me.lblLanOutputRateLimit.Text = "Output Rate Limit"
        Me.lblLanOutputRateLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanOutputRateLimit.valrevexDpArrayIndex = 1
        Me.lblLanOutputRateLimit.valrevexDpName = "LanOutputRateLimit"
        Me.lblLanOutputRateLimit.valrevexGrpIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ValrevexCheckBox2)
        Me.GroupBox5.Controls.Add(Me.lblLanGoodFramesOut2)
        Me.GroupBox5.Controls.Add(Me.lblLanDiscardedFramesOut2)
        Me.GroupBox5.Controls.Add(Me.lblLanGoodFramesIn2)
        Me.GroupBox5.Controls.Add(Me.LanGoodFramesOut2)
        Me.GroupBox5.Controls.Add(Me.lblLanDiscardedFramesIn2)
        Me.GroupBox5.Controls.Add(Me.LanDiscardedFramesOut2)
        Me.GroupBox5.Controls.Add(Me.LanGoodFramesIn2)
        Me.GroupBox5.Controls.Add(Me.LanDiscardedFramesIn2)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox5.Location = New System.Drawing.Point(338, 237)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(291, 152)
        Me.GroupBox5.TabIndex = 43
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Statistics"
        '
        'ValrevexCheckBox2
        '
        Me.ValrevexCheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox2.Location = New System.Drawing.Point(84, 121)
        Me.ValrevexCheckBox2.Name = "ValrevexCheckBox2"
        Me.ValrevexCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox2.Size = New System.Drawing.Size(122, 22)
        Me.ValrevexCheckBox2.TabIndex = 349
        Me.ValrevexCheckBox2.Text = "Clear Counters"
        Me.ValrevexCheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox2.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox2.valrevexAllowCheckedWhenDisabled = False
        Me.ValrevexCheckBox2.valrevexDisableBackColor = True
        Me.ValrevexCheckBox2.valrevexDisableText = False
        Me.ValrevexCheckBox2.valrevexDpArrayIndex = 1
        Me.ValrevexCheckBox2.valrevexDpName = "ClearStatCounters"
        Me.ValrevexCheckBox2.valrevexGrpIndex = 1
        '
        'lblLanGoodFramesOut2
        '
        Me.lblLanGoodFramesOut2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanGoodFramesOut2.Location = New System.Drawing.Point(6, 71)
        Me.lblLanGoodFramesOut2.Name = "lblLanGoodFramesOut2"
        Me.lblLanGoodFramesOut2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanGoodFramesOut2.TabIndex = 89
        Me.lblLanGoodFramesOut2.Text = "Good Frames OUT"
        Me.lblLanGoodFramesOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanGoodFramesOut2.valrevexDpArrayIndex = 1
        Me.lblLanGoodFramesOut2.valrevexDpName = "LanGoodFramesOut"
        Me.lblLanGoodFramesOut2.valrevexGrpIndex = 1
        '
        'lblLanDiscardedFramesOut2
        '
        Me.lblLanDiscardedFramesOut2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDiscardedFramesOut2.Location = New System.Drawing.Point(6, 94)
        Me.lblLanDiscardedFramesOut2.Name = "lblLanDiscardedFramesOut2"
        Me.lblLanDiscardedFramesOut2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDiscardedFramesOut2.TabIndex = 89
        Me.lblLanDiscardedFramesOut2.Text = "Discarded Frames OUT"
        Me.lblLanDiscardedFramesOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDiscardedFramesOut2.valrevexDpArrayIndex = 1
        Me.lblLanDiscardedFramesOut2.valrevexDpName = "LanDiscardedFramesOut"
        Me.lblLanDiscardedFramesOut2.valrevexGrpIndex = 1
        '
        'lblLanGoodFramesIn2
        '
        Me.lblLanGoodFramesIn2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanGoodFramesIn2.Location = New System.Drawing.Point(6, 25)
        Me.lblLanGoodFramesIn2.Name = "lblLanGoodFramesIn2"
        Me.lblLanGoodFramesIn2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanGoodFramesIn2.TabIndex = 89
        Me.lblLanGoodFramesIn2.Text = "Good Frames IN"
        Me.lblLanGoodFramesIn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanGoodFramesIn2.valrevexDpArrayIndex = 1
        Me.lblLanGoodFramesIn2.valrevexDpName = "LanGoodFramesIn"
        Me.lblLanGoodFramesIn2.valrevexGrpIndex = 1
        '
        'LanGoodFramesOut2
        '
        Me.LanGoodFramesOut2.BackColor = System.Drawing.SystemColors.Control
        Me.LanGoodFramesOut2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanGoodFramesOut2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanGoodFramesOut2.ForeColor = System.Drawing.Color.Black
        Me.LanGoodFramesOut2.FormatToType = valrevexLabel.FormatType.None
        Me.LanGoodFramesOut2.Location = New System.Drawing.Point(169, 71)
        Me.LanGoodFramesOut2.Name = "LanGoodFramesOut2"
        Me.LanGoodFramesOut2.Size = New System.Drawing.Size(112, 21)
        Me.LanGoodFramesOut2.TabIndex = 40
        Me.LanGoodFramesOut2.Text = "-"
        Me.LanGoodFramesOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanGoodFramesOut2.valrevexDisableBackColor = False
        Me.LanGoodFramesOut2.valrevexDisableText = False
        Me.LanGoodFramesOut2.valrevexDpArrayIndex = 1
        Me.LanGoodFramesOut2.valrevexDpName = "LanGoodFramesOut"
        Me.LanGoodFramesOut2.valrevexGrpIndex = 1
        '
        'lblLanDiscardedFramesIn2
        '
        Me.lblLanDiscardedFramesIn2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDiscardedFramesIn2.Location = New System.Drawing.Point(6, 48)
        Me.lblLanDiscardedFramesIn2.Name = "lblLanDiscardedFramesIn2"
        Me.lblLanDiscardedFramesIn2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDiscardedFramesIn2.TabIndex = 89
        Me.lblLanDiscardedFramesIn2.Text = "Discarded Frames IN"
        Me.lblLanDiscardedFramesIn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDiscardedFramesIn2.valrevexDpArrayIndex = 1
        Me.lblLanDiscardedFramesIn2.valrevexDpName = "LanDiscardedFramesIn"
        Me.lblLanDiscardedFramesIn2.valrevexGrpIndex = 1
        '
        'LanDiscardedFramesOut2
        '
        Me.LanDiscardedFramesOut2.BackColor = System.Drawing.SystemColors.Control
        Me.LanDiscardedFramesOut2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanDiscardedFramesOut2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDiscardedFramesOut2.ForeColor = System.Drawing.Color.Black
        Me.LanDiscardedFramesOut2.FormatToType = valrevexLabel.FormatType.None
        Me.LanDiscardedFramesOut2.Location = New System.Drawing.Point(169, 94)
        Me.LanDiscardedFramesOut2.Name = "LanDiscardedFramesOut2"
        Me.LanDiscardedFramesOut2.Size = New System.Drawing.Size(112, 21)
        Me.LanDiscardedFramesOut2.TabIndex = 40
        Me.LanDiscardedFramesOut2.Text = "-"
        Me.LanDiscardedFramesOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanDiscardedFramesOut2.valrevexDisableBackColor = False
        Me.LanDiscardedFramesOut2.valrevexDisableText = False
        Me.LanDiscardedFramesOut2.valrevexDpArrayIndex = 1
        Me.LanDiscardedFramesOut2.valrevexDpName = "LanDiscardedFramesOut"
        Me.LanDiscardedFramesOut2.valrevexGrpIndex = 1
        '
        'LanGoodFramesIn2
        '
        Me.LanGoodFramesIn2.BackColor = System.Drawing.SystemColors.Control
        Me.LanGoodFramesIn2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanGoodFramesIn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanGoodFramesIn2.ForeColor = System.Drawing.Color.Black
        Me.LanGoodFramesIn2.FormatToType = valrevexLabel.FormatType.None
        Me.LanGoodFramesIn2.Location = New System.Drawing.Point(169, 25)
        Me.LanGoodFramesIn2.Name = "LanGoodFramesIn2"
        Me.LanGoodFramesIn2.Size = New System.Drawing.Size(112, 21)
        Me.LanGoodFramesIn2.TabIndex = 40
        Me.LanGoodFramesIn2.Text = "-"
        Me.LanGoodFramesIn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanGoodFramesIn2.valrevexDisableBackColor = False
        Me.LanGoodFramesIn2.valrevexDisableText = False
        Me.LanGoodFramesIn2.valrevexDpArrayIndex = 1
        Me.LanGoodFramesIn2.valrevexDpName = "LanGoodFramesIn"
        Me.LanGoodFramesIn2.valrevexGrpIndex = 1
        '
        'LanDiscardedFramesIn2
        '
        Me.LanDiscardedFramesIn2.BackColor = System.Drawing.SystemColors.Control
        Me.LanDiscardedFramesIn2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanDiscardedFramesIn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDiscardedFramesIn2.ForeColor = System.Drawing.Color.Black
        Me.LanDiscardedFramesIn2.FormatToType = valrevexLabel.FormatType.None
        Me.LanDiscardedFramesIn2.Location = New System.Drawing.Point(169, 48)
        Me.LanDiscardedFramesIn2.Name = "LanDiscardedFramesIn2"
        Me.LanDiscardedFramesIn2.Size = New System.Drawing.Size(112, 21)
        Me.LanDiscardedFramesIn2.TabIndex = 40
    End Sub

End Class
