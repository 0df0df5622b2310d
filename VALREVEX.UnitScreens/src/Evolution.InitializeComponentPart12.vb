Imports ValrevexControls

Partial Public Class Evolution
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'LanDiscardedFramesIn2
        '
        Me.LanDiscardedFramesIn2.TabIndex = 40
        Me.LanDiscardedFramesIn2.Text = "-"
        Me.LanDiscardedFramesIn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanDiscardedFramesIn2.valrevexDisableBackColor = False
        Me.LanDiscardedFramesIn2.valrevexDisableText = False
        Me.LanDiscardedFramesIn2.valrevexDpArrayIndex = 1
        Me.LanDiscardedFramesIn2.valrevexDpName = "LanDiscardedFramesIn"
        Me.LanDiscardedFramesIn2.valrevexGrpIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LanInputTaggingLan2)
        Me.GroupBox6.Controls.Add(Me.LanDefaultVlanID2)
        Me.GroupBox6.Controls.Add(Me.LanOutputTagging2)
        Me.GroupBox6.Controls.Add(Me.lblLanDefaultVlanID2)
        Me.GroupBox6.Controls.Add(Me.lblLanOutputTagging2)
        Me.GroupBox6.Controls.Add(Me.lblLanInputTaggingLan2)
        Me.GroupBox6.Controls.Add(Me.LanTrunkModeEnable2)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox6.Location = New System.Drawing.Point(9, 237)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(319, 152)
        Me.GroupBox6.TabIndex = 44
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "VLANs"
        '
        'LanInputTaggingLan2
        '
        Me.LanInputTaggingLan2.BackColor = System.Drawing.SystemColors.Control
        Me.LanInputTaggingLan2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanInputTaggingLan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanInputTaggingLan2.ForeColor = System.Drawing.Color.Black
        Me.LanInputTaggingLan2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LanInputTaggingLan2.Location = New System.Drawing.Point(151, 77)
        Me.LanInputTaggingLan2.Name = "LanInputTaggingLan2"
        Me.LanInputTaggingLan2.Size = New System.Drawing.Size(155, 21)
        Me.LanInputTaggingLan2.TabIndex = 846
        Me.LanInputTaggingLan2.Text = "-"
        Me.LanInputTaggingLan2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanInputTaggingLan2.valrevexDisableBackColor = False
        Me.LanInputTaggingLan2.valrevexDisableText = False
        Me.LanInputTaggingLan2.valrevexDpName = "LanInputTagging"
        Me.LanInputTaggingLan2.valrevexGrpIndex = 1
        '
        'LanDefaultVlanID2
        '
        Me.LanDefaultVlanID2.BackColor = System.Drawing.SystemColors.Window
        Me.LanDefaultVlanID2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDefaultVlanID2.ForeColor = System.Drawing.Color.Black
        Me.LanDefaultVlanID2.Location = New System.Drawing.Point(151, 51)
        Me.LanDefaultVlanID2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.LanDefaultVlanID2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.LanDefaultVlanID2.Name = "LanDefaultVlanID2"
        Me.LanDefaultVlanID2.Size = New System.Drawing.Size(155, 21)
        Me.LanDefaultVlanID2.TabIndex = 845
        Me.LanDefaultVlanID2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LanDefaultVlanID2.valrevexDpArrayIndex = 1
        Me.LanDefaultVlanID2.valrevexDpMax = 4000
        Me.LanDefaultVlanID2.valrevexDpMin = 1
        Me.LanDefaultVlanID2.valrevexDpName = "LanDefaultVlanID"
        Me.LanDefaultVlanID2.valrevexGrpIndex = 1
        '
        'LanOutputTagging2
        '
        Me.LanOutputTagging2.BackColor = System.Drawing.SystemColors.Window
        Me.LanOutputTagging2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanOutputTagging2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanOutputTagging2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanOutputTagging2.ForeColor = System.Drawing.Color.Black
        Me.LanOutputTagging2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LanOutputTagging2.ItemHeight = 13
        Me.LanOutputTagging2.Location = New System.Drawing.Point(151, 102)
        Me.LanOutputTagging2.Name = "LanOutputTagging2"
        Me.LanOutputTagging2.Size = New System.Drawing.Size(155, 21)
        Me.LanOutputTagging2.TabIndex = 843
        Me.LanOutputTagging2.ValuesToDiscard = Nothing
        Me.LanOutputTagging2.ValuesToKeep = Nothing
        Me.LanOutputTagging2.valrevexDisableText = False
        Me.LanOutputTagging2.valrevexDpAdditionalValue = Nothing
        Me.LanOutputTagging2.valrevexDpArrayIndex = 1
        Me.LanOutputTagging2.valrevexDpMax = 0
        Me.LanOutputTagging2.valrevexDpMin = 0
        Me.LanOutputTagging2.valrevexDpName = "LanOutputTagging"
        Me.LanOutputTagging2.valrevexGrpIndex = 1
        '
        'lblLanDefaultVlanID2
        '
        Me.lblLanDefaultVlanID2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDefaultVlanID2.Location = New System.Drawing.Point(8, 51)
        Me.lblLanDefaultVlanID2.Name = "lblLanDefaultVlanID2"
        Me.lblLanDefaultVlanID2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDefaultVlanID2.TabIndex = 89
        Me.lblLanDefaultVlanID2.Text = "Default VLAN ID"
        Me.lblLanDefaultVlanID2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDefaultVlanID2.valrevexDpArrayIndex = 1
        Me.lblLanDefaultVlanID2.valrevexDpName = "LanDefaultVlanID"
        Me.lblLanDefaultVlanID2.valrevexGrpIndex = 1
        '
        'lblLanOutputTagging2
        '
        Me.lblLanOutputTagging2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanOutputTagging2.Location = New System.Drawing.Point(8, 102)
        Me.lblLanOutputTagging2.Name = "lblLanOutputTagging2"
        Me.lblLanOutputTagging2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanOutputTagging2.TabIndex = 89
        Me.lblLanOutputTagging2.Text = "Output Tagging"
        Me.lblLanOutputTagging2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanOutputTagging2.valrevexDpArrayIndex = 1
        Me.lblLanOutputTagging2.valrevexDpName = "LanOutputTagging"
        Me.lblLanOutputTagging2.valrevexGrpIndex = 1
        '
        'lblLanInputTaggingLan2
        '
        Me.lblLanInputTaggingLan2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanInputTaggingLan2.Location = New System.Drawing.Point(8, 77)
        Me.lblLanInputTaggingLan2.Name = "lblLanInputTaggingLan2"
        Me.lblLanInputTaggingLan2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanInputTaggingLan2.TabIndex = 89
        Me.lblLanInputTaggingLan2.Text = "Input Tagging"
        Me.lblLanInputTaggingLan2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanInputTaggingLan2.valrevexDpName = "LanInputTagging"
        Me.lblLanInputTaggingLan2.valrevexGrpIndex = 1
        '
        'LanTrunkModeEnable2
        '
        Me.LanTrunkModeEnable2.BackColor = System.Drawing.SystemColors.Window
        Me.LanTrunkModeEnable2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanTrunkModeEnable2.Checked = True
        Me.LanTrunkModeEnable2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LanTrunkModeEnable2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanTrunkModeEnable2.Location = New System.Drawing.Point(8, 24)
        Me.LanTrunkModeEnable2.Name = "LanTrunkModeEnable2"
        Me.LanTrunkModeEnable2.Size = New System.Drawing.Size(158, 21)
        Me.LanTrunkModeEnable2.TabIndex = 88
        Me.LanTrunkModeEnable2.Text = "Trunk Mode"
        Me.LanTrunkModeEnable2.UseVisualStyleBackColor = False
        Me.LanTrunkModeEnable2.valrevexAllowCheckedWhenDisabled = False
        Me.LanTrunkModeEnable2.valrevexDisableBackColor = False
        Me.LanTrunkModeEnable2.valrevexDisableText = False
        Me.LanTrunkModeEnable2.valrevexDpArrayIndex = 1
        Me.LanTrunkModeEnable2.valrevexDpName = "LanTrunkModeEnable"
        Me.LanTrunkModeEnable2.valrevexGrpIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LanForcePriority2)
        Me.GroupBox7.Controls.Add(Me.LanDefaultPriority2)
        Me.GroupBox7.Controls.Add(Me.lblLanDefaultPriority2)
        Me.GroupBox7.Controls.Add(Me.lblLanForcePriority2)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox7.Location = New System.Drawing.Point(9, 129)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(319, 87)
        Me.GroupBox7.TabIndex = 45
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Priority"
        '
        'LanForcePriority2
        '
        Me.LanForcePriority2.BackColor = System.Drawing.SystemColors.Window
        Me.LanForcePriority2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanForcePriority2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanForcePriority2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanForcePriority2.ForeColor = System.Drawing.Color.Black
        Me.LanForcePriority2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LanForcePriority2.ItemHeight = 13
        Me.LanForcePriority2.Location = New System.Drawing.Point(172, 47)
        Me.LanForcePriority2.Name = "LanForcePriority2"
        Me.LanForcePriority2.Size = New System.Drawing.Size(134, 21)
        Me.LanForcePriority2.TabIndex = 843
        Me.LanForcePriority2.ValuesToDiscard = Nothing
        Me.LanForcePriority2.ValuesToKeep = Nothing
        Me.LanForcePriority2.valrevexDisableText = False
        Me.LanForcePriority2.valrevexDpAdditionalValue = Nothing
        Me.LanForcePriority2.valrevexDpArrayIndex = 1
        Me.LanForcePriority2.valrevexDpMax = 0
        Me.LanForcePriority2.valrevexDpMin = 0
        Me.LanForcePriority2.valrevexDpName = "LanForcePriority"
        Me.LanForcePriority2.valrevexGrpIndex = 1
        '
        'LanDefaultPriority2
        '
        Me.LanDefaultPriority2.BackColor = System.Drawing.SystemColors.Window
        Me.LanDefaultPriority2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanDefaultPriority2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanDefaultPriority2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanDefaultPriority2.ForeColor = System.Drawing.Color.Black
        Me.LanDefaultPriority2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LanDefaultPriority2.ItemHeight = 13
        Me.LanDefaultPriority2.Location = New System.Drawing.Point(172, 23)
        Me.LanDefaultPriority2.Name = "LanDefaultPriority2"
        Me.LanDefaultPriority2.Size = New System.Drawing.Size(134, 21)
        Me.LanDefaultPriority2.TabIndex = 843
        Me.LanDefaultPriority2.ValuesToDiscard = Nothing
        Me.LanDefaultPriority2.ValuesToKeep = Nothing
        Me.LanDefaultPriority2.valrevexDisableText = False
        Me.LanDefaultPriority2.valrevexDpAdditionalValue = Nothing
        Me.LanDefaultPriority2.valrevexDpArrayIndex = 1
        Me.LanDefaultPriority2.valrevexDpMax = 0
        Me.LanDefaultPriority2.valrevexDpMin = 0
        Me.LanDefaultPriority2.valrevexDpName = "LanDefaultPriority"
        Me.LanDefaultPriority2.valrevexGrpIndex = 1
        '
        'lblLanDefaultPriority2
        '
        Me.lblLanDefaultPriority2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanDefaultPriority2.Location = New System.Drawing.Point(6, 23)
        Me.lblLanDefaultPriority2.Name = "lblLanDefaultPriority2"
        Me.lblLanDefaultPriority2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanDefaultPriority2.TabIndex = 89
        Me.lblLanDefaultPriority2.Text = "Default Priority"
        Me.lblLanDefaultPriority2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanDefaultPriority2.valrevexDpArrayIndex = 1
        Me.lblLanDefaultPriority2.valrevexDpName = "LanDefaultPriority"
        Me.lblLanDefaultPriority2.valrevexGrpIndex = 1
        '
        'lblLanForcePriority2
        '
        Me.lblLanForcePriority2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanForcePriority2.Location = New System.Drawing.Point(6, 47)
        Me.lblLanForcePriority2.Name = "lblLanForcePriority2"
        Me.lblLanForcePriority2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanForcePriority2.TabIndex = 89
        Me.lblLanForcePriority2.Text = "Force Priority"
        Me.lblLanForcePriority2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanForcePriority2.valrevexDpArrayIndex = 1
        Me.lblLanForcePriority2.valrevexDpName = "LanForcePriority"
        Me.lblLanForcePriority2.valrevexGrpIndex = 1
        '
        'grbBasicLan2
        '
        Me.grbBasicLan2.Controls.Add(Me.LanRateSet2)
        Me.grbBasicLan2.Controls.Add(Me.Label162)
        Me.grbBasicLan2.Controls.Add(Me.Label163)
        Me.grbBasicLan2.Controls.Add(Me.LanRateInUse2)
        Me.grbBasicLan2.Controls.Add(Me.lblLanRateSet2)
        Me.grbBasicLan2.Controls.Add(Me.LanPortEnableLan2)
        Me.grbBasicLan2.Controls.Add(Me.LanPortStatusLan2)
        Me.grbBasicLan2.Controls.Add(Me.lblLanPortStatusLan2)
        Me.grbBasicLan2.Controls.Add(Me.lblLanPortEnableLan2)
        Me.grbBasicLan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBasicLan2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbBasicLan2.Location = New System.Drawing.Point(8, 10)
        Me.grbBasicLan2.Name = "grbBasicLan2"
        Me.grbBasicLan2.Size = New System.Drawing.Size(319, 101)
        Me.grbBasicLan2.TabIndex = 46
        Me.grbBasicLan2.TabStop = False
        Me.grbBasicLan2.Text = "Basic"
        '
        'LanRateSet2
        '
        Me.LanRateSet2.BackColor = System.Drawing.SystemColors.Window
        Me.LanRateSet2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LanRateSet2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LanRateSet2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanRateSet2.ForeColor = System.Drawing.Color.Black
        Me.LanRateSet2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LanRateSet2.ItemHeight = 13
        Me.LanRateSet2.Location = New System.Drawing.Point(102, 66)
        Me.LanRateSet2.Name = "LanRateSet2"
        Me.LanRateSet2.Size = New System.Drawing.Size(101, 21)
        Me.LanRateSet2.TabIndex = 843
        Me.LanRateSet2.ValuesToDiscard = Nothing
        Me.LanRateSet2.ValuesToKeep = Nothing
        Me.LanRateSet2.valrevexDisableText = False
        Me.LanRateSet2.valrevexDpAdditionalValue = Nothing
        Me.LanRateSet2.valrevexDpArrayIndex = 1
        Me.LanRateSet2.valrevexDpMax = 0
        Me.LanRateSet2.valrevexDpMin = 0
        Me.LanRateSet2.valrevexDpName = "LanRateSet"
        Me.LanRateSet2.valrevexGrpIndex = 1
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(102, 49)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(97, 16)
        Me.Label162.TabIndex = 840
        Me.Label162.Text = "Set"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(208, 49)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(98, 16)
        Me.Label163.TabIndex = 840
        Me.Label163.Text = "In Use"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LanRateInUse2
        '
        Me.LanRateInUse2.BackColor = System.Drawing.SystemColors.Control
        Me.LanRateInUse2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanRateInUse2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanRateInUse2.ForeColor = System.Drawing.Color.Black
        Me.LanRateInUse2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LanRateInUse2.Location = New System.Drawing.Point(208, 66)
        Me.LanRateInUse2.Name = "LanRateInUse2"
        Me.LanRateInUse2.Size = New System.Drawing.Size(101, 21)
        Me.LanRateInUse2.TabIndex = 839
        Me.LanRateInUse2.Text = "-"
        Me.LanRateInUse2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanRateInUse2.valrevexDisableBackColor = False
        Me.LanRateInUse2.valrevexDisableText = False
        Me.LanRateInUse2.valrevexDpArrayIndex = 1
        Me.LanRateInUse2.valrevexDpName = "LanRateInUse"
        Me.LanRateInUse2.valrevexGrpIndex = 1
        '
        'lblLanRateSet2
        '
        Me.lblLanRateSet2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanRateSet2.Location = New System.Drawing.Point(6, 66)
        Me.lblLanRateSet2.Name = "lblLanRateSet2"
        Me.lblLanRateSet2.Size = New System.Drawing.Size(137, 21)
        Me.lblLanRateSet2.TabIndex = 89
        Me.lblLanRateSet2.Text = "Rate"
        Me.lblLanRateSet2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanRateSet2.valrevexDpArrayIndex = 1
        Me.lblLanRateSet2.valrevexDpName = "LanRateSet"
        Me.lblLanRateSet2.valrevexGrpIndex = 1
        '
        'LanPortEnableLan2
        '
        Me.LanPortEnableLan2.BackColor = System.Drawing.SystemColors.Window
        Me.LanPortEnableLan2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LanPortEnableLan2.Checked = True
        Me.LanPortEnableLan2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LanPortEnableLan2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanPortEnableLan2.Location = New System.Drawing.Point(154, 16)
        Me.LanPortEnableLan2.Name = "LanPortEnableLan2"
        Me.LanPortEnableLan2.Size = New System.Drawing.Size(20, 21)
        Me.LanPortEnableLan2.TabIndex = 88
        Me.LanPortEnableLan2.UseVisualStyleBackColor = False
        Me.LanPortEnableLan2.valrevexAllowCheckedWhenDisabled = False
        Me.LanPortEnableLan2.valrevexDisableBackColor = False
        Me.LanPortEnableLan2.valrevexDisableText = False
        Me.LanPortEnableLan2.valrevexDpArrayIndex = 1
        Me.LanPortEnableLan2.valrevexDpName = "LanPortEnable"
        Me.LanPortEnableLan2.valrevexGrpIndex = 1
        '
        'LanPortStatusLan2
        '
        Me.LanPortStatusLan2.BackColor = System.Drawing.SystemColors.Control
        Me.LanPortStatusLan2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanPortStatusLan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanPortStatusLan2.ForeColor = System.Drawing.Color.Black
        Me.LanPortStatusLan2.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LanPortStatusLan2.Location = New System.Drawing.Point(179, 17)
        Me.LanPortStatusLan2.Name = "LanPortStatusLan2"
        Me.LanPortStatusLan2.Size = New System.Drawing.Size(130, 21)
        Me.LanPortStatusLan2.TabIndex = 40
        Me.LanPortStatusLan2.Text = "-"
        Me.LanPortStatusLan2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanPortStatusLan2.valrevexDisableBackColor = False
        Me.LanPortStatusLan2.valrevexDisableText = False
        Me.LanPortStatusLan2.valrevexDpArrayIndex = 1
        Me.LanPortStatusLan2.valrevexDpName = "LanPortStatus"
        Me.LanPortStatusLan2.valrevexGrpIndex = 1
        '
        'lblLanPortStatusLan2
        '
        Me.lblLanPortStatusLan2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanPortStatusLan2.Location = New System.Drawing.Point(85, 17)
        Me.lblLanPortStatusLan2.Name = "lblLanPortStatusLan2"
        Me.lblLanPortStatusLan2.Size = New System.Drawing.Size(87, 21)
        Me.lblLanPortStatusLan2.TabIndex = 89
        Me.lblLanPortStatusLan2.Text = "Status"
        Me.lblLanPortStatusLan2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanPortStatusLan2.valrevexDpArrayIndex = 1
        Me.lblLanPortStatusLan2.valrevexDpName = "LanPortStatus"
        Me.lblLanPortStatusLan2.valrevexGrpIndex = 1
        '
        'lblLanPortEnableLan2
        '
        Me.lblLanPortEnableLan2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanPortEnableLan2.Location = New System.Drawing.Point(8, 18)
        Me.lblLanPortEnableLan2.Name = "lblLanPortEnableLan2"
        Me.lblLanPortEnableLan2.Size = New System.Drawing.Size(87, 21)
        Me.lblLanPortEnableLan2.TabIndex = 89
        Me.lblLanPortEnableLan2.Text = "Port Enable /"
        Me.lblLanPortEnableLan2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanPortEnableLan2.valrevexDpArrayIndex = 1
        Me.lblLanPortEnableLan2.valrevexDpName = "LanPortEnable"
        Me.lblLanPortEnableLan2.valrevexGrpIndex = 1
        '
        'tabFirmware
        '
        Me.tabFirmware.BackColor = System.Drawing.SystemColors.Control
        Me.tabFirmware.Controls.Add(Me.grbFirmware)
        Me.tabFirmware.Location = New System.Drawing.Point(4, 23)
        Me.tabFirmware.Name = "tabFirmware"
        Me.tabFirmware.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFirmware.Size = New System.Drawing.Size(656, 492)
        Me.tabFirmware.TabIndex = 1
        Me.tabFirmware.Text = "Firmware"
        '
        'grbFirmware
        '
        Me.grbFirmware.Controls.Add(Me.grbPackage2)
        Me.grbFirmware.Controls.Add(Me.grbPackage1)
        Me.grbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFirmware.Location = New System.Drawing.Point(6, 28)
        Me.grbFirmware.Name = "grbFirmware"
        Me.grbFirmware.Size = New System.Drawing.Size(644, 166)
        Me.grbFirmware.TabIndex = 444
        Me.grbFirmware.TabStop = False
        Me.grbFirmware.Text = " Firmware "
        '
        'grbPackage2
        '
        Me.grbPackage2.Controls.Add(Me.BootPackage2)
        Me.grbPackage2.Controls.Add(Me.Reboot2)
        Me.grbPackage2.Controls.Add(Me.Package2Status)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Status)
        Me.grbPackage2.Controls.Add(Me.Package2Version)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Version)
        Me.grbPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage2.Location = New System.Drawing.Point(345, 32)
        Me.grbPackage2.Name = "grbPackage2"
        Me.grbPackage2.Size = New System.Drawing.Size(278, 111)
        Me.grbPackage2.TabIndex = 444
        Me.grbPackage2.TabStop = False
        Me.grbPackage2.Text = "Package 2"
        '
        'BootPackage2
        '
        Me.BootPackage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage2.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage2.ForeColor = System.Drawing.Color.Black
        Me.BootPackage2.Location = New System.Drawing.Point(73, 76)
        Me.BootPackage2.Name = "BootPackage2"
        Me.BootPackage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage2.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage2.TabIndex = 316
        Me.BootPackage2.Text = "Reboot with this package"
        Me.BootPackage2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage2.UseVisualStyleBackColor = False
        Me.BootPackage2.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage2.valrevexDisableBackColor = False
        Me.BootPackage2.valrevexDisableText = True
        Me.BootPackage2.valrevexDpName = "BootPackage2"
        Me.BootPackage2.valrevexGrpIndex = 1
        Me.BootPackage2.Visible = False
        '
        'Reboot2
        '
        Me.Reboot2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot2.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot2.ForeColor = System.Drawing.Color.Black
        Me.Reboot2.Location = New System.Drawing.Point(92, 76)
        Me.Reboot2.Name = "Reboot2"
        Me.Reboot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot2.Size = New System.Drawing.Size(106, 22)
        Me.Reboot2.TabIndex = 316
        Me.Reboot2.Text = "Reboot"
        Me.Reboot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot2.UseVisualStyleBackColor = False
        Me.Reboot2.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot2.valrevexDisableBackColor = False
        Me.Reboot2.valrevexDisableText = True
        Me.Reboot2.valrevexDpName = "Reboot"
        Me.Reboot2.valrevexGrpIndex = 1
        '
        'Package2Status
        '
        Me.Package2Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Status.ForeColor = System.Drawing.Color.Black
        Me.Package2Status.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Package2Status.Location = New System.Drawing.Point(112, 43)
        Me.Package2Status.Name = "Package2Status"
        Me.Package2Status.Size = New System.Drawing.Size(148, 21)
        Me.Package2Status.TabIndex = 16
        Me.Package2Status.Text = "-"
        Me.Package2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Status.valrevexDisableBackColor = False
        Me.Package2Status.valrevexDisableText = True
        Me.Package2Status.valrevexDpName = "Package2Status"
        Me.Package2Status.valrevexGrpIndex = 1
        '
        'lblPackage2Status
        '
        Me.lblPackage2Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Status.Location = New System.Drawing.Point(8, 43)
        Me.lblPackage2Status.Name = "lblPackage2Status"
        Me.lblPackage2Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage2Status.TabIndex = 15
        Me.lblPackage2Status.Text = "Status"
        Me.lblPackage2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Status.valrevexDpName = "Package2Status"
        Me.lblPackage2Status.valrevexGrpIndex = 1
        '
        'Package2Version
        '
        Me.Package2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package2Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Version.ForeColor = System.Drawing.Color.Black
        Me.Package2Version.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Package2Version.Location = New System.Drawing.Point(112, 20)
        Me.Package2Version.Name = "Package2Version"
        Me.Package2Version.Size = New System.Drawing.Size(148, 21)
        Me.Package2Version.TabIndex = 4
        Me.Package2Version.Text = "-"
        Me.Package2Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Version.valrevexDisableBackColor = True
        Me.Package2Version.valrevexDisableText = False
        Me.Package2Version.valrevexDpName = "Package2Version"
        Me.Package2Version.valrevexGrpIndex = 1
        '
        'lblPackage2Version
        '
        Me.lblPackage2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage2Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage2Version.Name = "lblPackage2Version"
        Me.lblPackage2Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage2Version.TabIndex = 3
        Me.lblPackage2Version.Text = "Version"
        Me.lblPackage2Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Version.valrevexDpName = "Package2Version"
        Me.lblPackage2Version.valrevexGrpIndex = 1
        '
        'grbPackage1
        '
        Me.grbPackage1.Controls.Add(Me.BootPackage1)
        Me.grbPackage1.Controls.Add(Me.Reboot1)
        Me.grbPackage1.Controls.Add(Me.Package1Status)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Status)
        Me.grbPackage1.Controls.Add(Me.Package1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Version)
        Me.grbPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage1.Location = New System.Drawing.Point(13, 32)
        Me.grbPackage1.Name = "grbPackage1"
        Me.grbPackage1.Size = New System.Drawing.Size(278, 111)
        Me.grbPackage1.TabIndex = 443
        Me.grbPackage1.TabStop = False
        Me.grbPackage1.Text = "Package 1"
        '
        'BootPackage1
        '
        Me.BootPackage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage1.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage1.ForeColor = System.Drawing.Color.Black
        Me.BootPackage1.Location = New System.Drawing.Point(73, 76)
        Me.BootPackage1.Name = "BootPackage1"
        Me.BootPackage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage1.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage1.TabIndex = 317
        Me.BootPackage1.Text = "Reboot with this package"
        Me.BootPackage1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage1.UseVisualStyleBackColor = False
        Me.BootPackage1.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage1.valrevexDisableBackColor = False
        Me.BootPackage1.valrevexDisableText = True
        Me.BootPackage1.valrevexDpName = "BootPackage1"
        Me.BootPackage1.valrevexGrpIndex = 1
        Me.BootPackage1.Visible = False
        '
        'Reboot1
        '
        Me.Reboot1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot1.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot1.ForeColor = System.Drawing.Color.Black
        Me.Reboot1.Location = New System.Drawing.Point(92, 76)
        Me.Reboot1.Name = "Reboot1"
        Me.Reboot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot1.Size = New System.Drawing.Size(106, 22)
        Me.Reboot1.TabIndex = 316
        Me.Reboot1.Text = "Reboot"
        Me.Reboot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot1.UseVisualStyleBackColor = False
        Me.Reboot1.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot1.valrevexDisableBackColor = False
        Me.Reboot1.valrevexDisableText = True
        Me.Reboot1.valrevexDpName = "Reboot"
        Me.Reboot1.valrevexGrpIndex = 1
        '
        'Package1Status
        '
        Me.Package1Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Status.ForeColor = System.Drawing.Color.Black
        Me.Package1Status.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Package1Status.Location = New System.Drawing.Point(112, 43)
        Me.Package1Status.Name = "Package1Status"
        Me.Package1Status.Size = New System.Drawing.Size(148, 21)
        Me.Package1Status.TabIndex = 16
        Me.Package1Status.Text = "-"
    End Sub

End Class
