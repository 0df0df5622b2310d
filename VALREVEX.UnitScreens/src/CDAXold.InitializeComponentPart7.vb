Imports ValrevexControls
Imports Defs

Partial Public Class CDAXold
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'CrcR
        '
        Me.CrcR.valrevexDpName = "Crc"
        Me.CrcR.valrevexGrpIndex = 2
        '
        'CrcS
        '
        Me.CrcS.BackColor = System.Drawing.SystemColors.Control
        Me.CrcS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CrcS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CrcS.ForeColor = System.Drawing.Color.Black
        Me.CrcS.FormatToType = valrevexLabel.FormatType.None
        Me.CrcS.Location = New System.Drawing.Point(96, 116)
        Me.CrcS.Name = "CrcS"
        Me.CrcS.Size = New System.Drawing.Size(116, 20)
        Me.CrcS.TabIndex = 605
        Me.CrcS.Text = "-"
        Me.CrcS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CrcS.valrevexDisableBackColor = False
        Me.CrcS.valrevexDisableText = True
        Me.CrcS.valrevexDpName = "Crc"
        Me.CrcS.valrevexGrpIndex = 2
        '
        'FasP
        '
        Me.FasP.BackColor = System.Drawing.SystemColors.Control
        Me.FasP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FasP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FasP.ForeColor = System.Drawing.Color.Black
        Me.FasP.FormatToType = valrevexLabel.FormatType.None
        Me.FasP.Location = New System.Drawing.Point(447, 96)
        Me.FasP.Name = "FasP"
        Me.FasP.Size = New System.Drawing.Size(116, 20)
        Me.FasP.TabIndex = 603
        Me.FasP.Text = "-"
        Me.FasP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FasP.valrevexDisableBackColor = False
        Me.FasP.valrevexDisableText = True
        Me.FasP.valrevexDpArrayIndex = 3
        Me.FasP.valrevexDpName = "Fas"
        Me.FasP.valrevexGrpIndex = 2
        '
        'FasQ
        '
        Me.FasQ.BackColor = System.Drawing.SystemColors.Control
        Me.FasQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FasQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FasQ.ForeColor = System.Drawing.Color.Black
        Me.FasQ.FormatToType = valrevexLabel.FormatType.None
        Me.FasQ.Location = New System.Drawing.Point(330, 96)
        Me.FasQ.Name = "FasQ"
        Me.FasQ.Size = New System.Drawing.Size(116, 20)
        Me.FasQ.TabIndex = 602
        Me.FasQ.Text = "-"
        Me.FasQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FasQ.valrevexDisableBackColor = False
        Me.FasQ.valrevexDisableText = True
        Me.FasQ.valrevexDpArrayIndex = 2
        Me.FasQ.valrevexDpName = "Fas"
        Me.FasQ.valrevexGrpIndex = 2
        '
        'FasR
        '
        Me.FasR.BackColor = System.Drawing.SystemColors.Control
        Me.FasR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FasR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FasR.ForeColor = System.Drawing.Color.Black
        Me.FasR.FormatToType = valrevexLabel.FormatType.None
        Me.FasR.Location = New System.Drawing.Point(213, 96)
        Me.FasR.Name = "FasR"
        Me.FasR.Size = New System.Drawing.Size(116, 20)
        Me.FasR.TabIndex = 601
        Me.FasR.Text = "-"
        Me.FasR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FasR.valrevexDisableBackColor = False
        Me.FasR.valrevexDisableText = True
        Me.FasR.valrevexDpArrayIndex = 1
        Me.FasR.valrevexDpName = "Fas"
        Me.FasR.valrevexGrpIndex = 2
        '
        'FasS
        '
        Me.FasS.BackColor = System.Drawing.SystemColors.Control
        Me.FasS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FasS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FasS.ForeColor = System.Drawing.Color.Black
        Me.FasS.FormatToType = valrevexLabel.FormatType.None
        Me.FasS.Location = New System.Drawing.Point(96, 96)
        Me.FasS.Name = "FasS"
        Me.FasS.Size = New System.Drawing.Size(116, 20)
        Me.FasS.TabIndex = 600
        Me.FasS.Text = "-"
        Me.FasS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FasS.valrevexDisableBackColor = False
        Me.FasS.valrevexDisableText = True
        Me.FasS.valrevexDpName = "Fas"
        Me.FasS.valrevexGrpIndex = 2
        '
        'ExzP
        '
        Me.ExzP.BackColor = System.Drawing.SystemColors.Control
        Me.ExzP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExzP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ExzP.ForeColor = System.Drawing.Color.Black
        Me.ExzP.FormatToType = valrevexLabel.FormatType.None
        Me.ExzP.Location = New System.Drawing.Point(447, 76)
        Me.ExzP.Name = "ExzP"
        Me.ExzP.Size = New System.Drawing.Size(116, 20)
        Me.ExzP.TabIndex = 598
        Me.ExzP.Text = "-"
        Me.ExzP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExzP.valrevexDisableBackColor = False
        Me.ExzP.valrevexDisableText = True
        Me.ExzP.valrevexDpArrayIndex = 3
        Me.ExzP.valrevexDpName = "Exz"
        Me.ExzP.valrevexGrpIndex = 2
        '
        'ExzQ
        '
        Me.ExzQ.BackColor = System.Drawing.SystemColors.Control
        Me.ExzQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExzQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ExzQ.ForeColor = System.Drawing.Color.Black
        Me.ExzQ.FormatToType = valrevexLabel.FormatType.None
        Me.ExzQ.Location = New System.Drawing.Point(330, 76)
        Me.ExzQ.Name = "ExzQ"
        Me.ExzQ.Size = New System.Drawing.Size(116, 20)
        Me.ExzQ.TabIndex = 597
        Me.ExzQ.Text = "-"
        Me.ExzQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExzQ.valrevexDisableBackColor = False
        Me.ExzQ.valrevexDisableText = True
        Me.ExzQ.valrevexDpArrayIndex = 2
        Me.ExzQ.valrevexDpName = "Exz"
        Me.ExzQ.valrevexGrpIndex = 2
        '
        'ExzR
        '
        Me.ExzR.BackColor = System.Drawing.SystemColors.Control
        Me.ExzR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExzR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ExzR.ForeColor = System.Drawing.Color.Black
        Me.ExzR.FormatToType = valrevexLabel.FormatType.None
        Me.ExzR.Location = New System.Drawing.Point(213, 76)
        Me.ExzR.Name = "ExzR"
        Me.ExzR.Size = New System.Drawing.Size(116, 20)
        Me.ExzR.TabIndex = 596
        Me.ExzR.Text = "-"
        Me.ExzR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExzR.valrevexDisableBackColor = False
        Me.ExzR.valrevexDisableText = True
        Me.ExzR.valrevexDpArrayIndex = 1
        Me.ExzR.valrevexDpName = "Exz"
        Me.ExzR.valrevexGrpIndex = 2
        '
        'ExzS
        '
        Me.ExzS.BackColor = System.Drawing.SystemColors.Control
        Me.ExzS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExzS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ExzS.ForeColor = System.Drawing.Color.Black
        Me.ExzS.FormatToType = valrevexLabel.FormatType.None
        Me.ExzS.Location = New System.Drawing.Point(96, 76)
        Me.ExzS.Name = "ExzS"
        Me.ExzS.Size = New System.Drawing.Size(116, 20)
        Me.ExzS.TabIndex = 595
        Me.ExzS.Text = "-"
        Me.ExzS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExzS.valrevexDisableBackColor = False
        Me.ExzS.valrevexDisableText = True
        Me.ExzS.valrevexDpName = "Exz"
        Me.ExzS.valrevexGrpIndex = 2
        '
        'ClearCounts
        '
        Me.ClearCounts.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClearCounts.BackColor = System.Drawing.SystemColors.Control
        Me.ClearCounts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClearCounts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClearCounts.ForeColor = System.Drawing.Color.Black
        Me.ClearCounts.Location = New System.Drawing.Point(96, 144)
        Me.ClearCounts.Name = "ClearCounts"
        Me.ClearCounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearCounts.Size = New System.Drawing.Size(468, 18)
        Me.ClearCounts.TabIndex = 589
        Me.ClearCounts.Text = "Clear All Counters"
        Me.ClearCounts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearCounts.UseVisualStyleBackColor = False
        Me.ClearCounts.valrevexAllowCheckedWhenDisabled = False
        Me.ClearCounts.valrevexDisableBackColor = False
        Me.ClearCounts.valrevexDisableText = False
        Me.ClearCounts.valrevexDpName = "CntClrAll"
        Me.ClearCounts.valrevexGrpIndex = 2
        '
        'BpvP
        '
        Me.BpvP.BackColor = System.Drawing.SystemColors.Control
        Me.BpvP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BpvP.ForeColor = System.Drawing.Color.Black
        Me.BpvP.FormatToType = valrevexLabel.FormatType.None
        Me.BpvP.Location = New System.Drawing.Point(447, 56)
        Me.BpvP.Name = "BpvP"
        Me.BpvP.Size = New System.Drawing.Size(116, 20)
        Me.BpvP.TabIndex = 566
        Me.BpvP.Text = "-"
        Me.BpvP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvP.valrevexDisableBackColor = False
        Me.BpvP.valrevexDisableText = True
        Me.BpvP.valrevexDpArrayIndex = 3
        Me.BpvP.valrevexDpName = "Bpv"
        Me.BpvP.valrevexGrpIndex = 2
        '
        'BpvQ
        '
        Me.BpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.BpvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BpvQ.ForeColor = System.Drawing.Color.Black
        Me.BpvQ.FormatToType = valrevexLabel.FormatType.None
        Me.BpvQ.Location = New System.Drawing.Point(330, 56)
        Me.BpvQ.Name = "BpvQ"
        Me.BpvQ.Size = New System.Drawing.Size(116, 20)
        Me.BpvQ.TabIndex = 565
        Me.BpvQ.Text = "-"
        Me.BpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvQ.valrevexDisableBackColor = False
        Me.BpvQ.valrevexDisableText = True
        Me.BpvQ.valrevexDpArrayIndex = 2
        Me.BpvQ.valrevexDpName = "Bpv"
        Me.BpvQ.valrevexGrpIndex = 2
        '
        'BpvR
        '
        Me.BpvR.BackColor = System.Drawing.SystemColors.Control
        Me.BpvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BpvR.ForeColor = System.Drawing.Color.Black
        Me.BpvR.FormatToType = valrevexLabel.FormatType.None
        Me.BpvR.Location = New System.Drawing.Point(213, 56)
        Me.BpvR.Name = "BpvR"
        Me.BpvR.Size = New System.Drawing.Size(116, 20)
        Me.BpvR.TabIndex = 564
        Me.BpvR.Text = "-"
        Me.BpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvR.valrevexDisableBackColor = False
        Me.BpvR.valrevexDisableText = True
        Me.BpvR.valrevexDpArrayIndex = 1
        Me.BpvR.valrevexDpName = "Bpv"
        Me.BpvR.valrevexGrpIndex = 2
        '
        'BpvS
        '
        Me.BpvS.BackColor = System.Drawing.SystemColors.Control
        Me.BpvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BpvS.ForeColor = System.Drawing.Color.Black
        Me.BpvS.FormatToType = valrevexLabel.FormatType.None
        Me.BpvS.Location = New System.Drawing.Point(96, 56)
        Me.BpvS.Name = "BpvS"
        Me.BpvS.Size = New System.Drawing.Size(116, 20)
        Me.BpvS.TabIndex = 563
        Me.BpvS.Text = "-"
        Me.BpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvS.valrevexDisableBackColor = False
        Me.BpvS.valrevexDisableText = True
        Me.BpvS.valrevexDpName = "Bpv"
        Me.BpvS.valrevexGrpIndex = 2
        '
        'T1StatusP
        '
        Me.T1StatusP.BackColor = System.Drawing.SystemColors.Control
        Me.T1StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.T1StatusP.ForeColor = System.Drawing.Color.Black
        Me.T1StatusP.FormatToType = valrevexLabel.FormatType.None
        Me.T1StatusP.Location = New System.Drawing.Point(447, 36)
        Me.T1StatusP.Name = "T1StatusP"
        Me.T1StatusP.Size = New System.Drawing.Size(116, 20)
        Me.T1StatusP.TabIndex = 562
        Me.T1StatusP.Text = "-"
        Me.T1StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1StatusP.valrevexDisableBackColor = False
        Me.T1StatusP.valrevexDisableText = True
        Me.T1StatusP.valrevexDpArrayIndex = 3
        Me.T1StatusP.valrevexDpName = "Status"
        Me.T1StatusP.valrevexGrpIndex = 2
        '
        'T1StatusQ
        '
        Me.T1StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.T1StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.T1StatusQ.ForeColor = System.Drawing.Color.Black
        Me.T1StatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.T1StatusQ.Location = New System.Drawing.Point(330, 36)
        Me.T1StatusQ.Name = "T1StatusQ"
        Me.T1StatusQ.Size = New System.Drawing.Size(116, 20)
        Me.T1StatusQ.TabIndex = 561
        Me.T1StatusQ.Text = "-"
        Me.T1StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1StatusQ.valrevexDisableBackColor = False
        Me.T1StatusQ.valrevexDisableText = True
        Me.T1StatusQ.valrevexDpArrayIndex = 2
        Me.T1StatusQ.valrevexDpName = "Status"
        Me.T1StatusQ.valrevexGrpIndex = 2
        '
        'T1StatusR
        '
        Me.T1StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.T1StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.T1StatusR.ForeColor = System.Drawing.Color.Black
        Me.T1StatusR.FormatToType = valrevexLabel.FormatType.None
        Me.T1StatusR.Location = New System.Drawing.Point(213, 36)
        Me.T1StatusR.Name = "T1StatusR"
        Me.T1StatusR.Size = New System.Drawing.Size(116, 20)
        Me.T1StatusR.TabIndex = 560
        Me.T1StatusR.Text = "-"
        Me.T1StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1StatusR.valrevexDisableBackColor = False
        Me.T1StatusR.valrevexDisableText = True
        Me.T1StatusR.valrevexDpArrayIndex = 1
        Me.T1StatusR.valrevexDpName = "Status"
        Me.T1StatusR.valrevexGrpIndex = 2
        '
        'T1StatusS
        '
        Me.T1StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.T1StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T1StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.T1StatusS.ForeColor = System.Drawing.Color.Black
        Me.T1StatusS.FormatToType = valrevexLabel.FormatType.None
        Me.T1StatusS.Location = New System.Drawing.Point(96, 36)
        Me.T1StatusS.Name = "T1StatusS"
        Me.T1StatusS.Size = New System.Drawing.Size(116, 20)
        Me.T1StatusS.TabIndex = 559
        Me.T1StatusS.Text = "-"
        Me.T1StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T1StatusS.valrevexDisableBackColor = False
        Me.T1StatusS.valrevexDisableText = True
        Me.T1StatusS.valrevexDpName = "Status"
        Me.T1StatusS.valrevexGrpIndex = 2
        '
        'AlertEnableS
        '
        Me.AlertEnableS.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnableS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlertEnableS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnableS.ForeColor = System.Drawing.Color.Black
        Me.AlertEnableS.FormatToType = valrevexComboBox.FormatType.None
        Me.AlertEnableS.ItemHeight = AlertsGroupIndex
        Me.AlertEnableS.Location = New System.Drawing.Point(96, 15)
        Me.AlertEnableS.MaxDropDownItems = 15
        Me.AlertEnableS.Name = "AlertEnableS"
        Me.AlertEnableS.Size = New System.Drawing.Size(116, 21)
        Me.AlertEnableS.TabIndex = 555
        Me.AlertEnableS.Text = "-"
        Me.AlertEnableS.ValuesToDiscard = Nothing
        Me.AlertEnableS.ValuesToKeep = Nothing
        Me.AlertEnableS.valrevexDisableText = True
        Me.AlertEnableS.valrevexDpAdditionalValue = Nothing
        Me.AlertEnableS.valrevexDpMax = 0
        Me.AlertEnableS.valrevexDpMin = 0
        Me.AlertEnableS.valrevexDpName = "AlertEnable"
        Me.AlertEnableS.valrevexGrpIndex = 2
        '
        'AlertEnableP
        '
        Me.AlertEnableP.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnableP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlertEnableP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnableP.ForeColor = System.Drawing.Color.Black
        Me.AlertEnableP.FormatToType = valrevexComboBox.FormatType.None
        Me.AlertEnableP.ItemHeight = AlertsGroupIndex
        Me.AlertEnableP.Location = New System.Drawing.Point(447, 15)
        Me.AlertEnableP.MaxDropDownItems = 15
        Me.AlertEnableP.Name = "AlertEnableP"
        Me.AlertEnableP.Size = New System.Drawing.Size(116, 21)
        Me.AlertEnableP.TabIndex = 558
        Me.AlertEnableP.Text = "-"
        Me.AlertEnableP.ValuesToDiscard = Nothing
        Me.AlertEnableP.ValuesToKeep = Nothing
        Me.AlertEnableP.valrevexDisableText = True
        Me.AlertEnableP.valrevexDpAdditionalValue = Nothing
        Me.AlertEnableP.valrevexDpArrayIndex = 3
        Me.AlertEnableP.valrevexDpMax = 0
        Me.AlertEnableP.valrevexDpMin = 0
        Me.AlertEnableP.valrevexDpName = "AlertEnable"
        Me.AlertEnableP.valrevexGrpIndex = 2
        '
        'AlertEnableQ
        '
        Me.AlertEnableQ.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnableQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlertEnableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnableQ.ForeColor = System.Drawing.Color.Black
        Me.AlertEnableQ.FormatToType = valrevexComboBox.FormatType.None
        Me.AlertEnableQ.ItemHeight = AlertsGroupIndex
        Me.AlertEnableQ.Location = New System.Drawing.Point(330, 15)
        Me.AlertEnableQ.MaxDropDownItems = 15
        Me.AlertEnableQ.Name = "AlertEnableQ"
        Me.AlertEnableQ.Size = New System.Drawing.Size(116, 21)
        Me.AlertEnableQ.TabIndex = 557
        Me.AlertEnableQ.Text = "-"
        Me.AlertEnableQ.ValuesToDiscard = Nothing
        Me.AlertEnableQ.ValuesToKeep = Nothing
        Me.AlertEnableQ.valrevexDisableText = True
        Me.AlertEnableQ.valrevexDpAdditionalValue = Nothing
        Me.AlertEnableQ.valrevexDpArrayIndex = 2
        Me.AlertEnableQ.valrevexDpMax = 0
        Me.AlertEnableQ.valrevexDpMin = 0
        Me.AlertEnableQ.valrevexDpName = "AlertEnable"
        Me.AlertEnableQ.valrevexGrpIndex = 2
        '
        'AlertEnableR
        '
        Me.AlertEnableR.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnableR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlertEnableR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnableR.ForeColor = System.Drawing.Color.Black
        Me.AlertEnableR.FormatToType = valrevexComboBox.FormatType.None
        Me.AlertEnableR.ItemHeight = AlertsGroupIndex
        Me.AlertEnableR.Location = New System.Drawing.Point(213, 15)
        Me.AlertEnableR.MaxDropDownItems = 15
        Me.AlertEnableR.Name = "AlertEnableR"
        Me.AlertEnableR.Size = New System.Drawing.Size(116, 21)
        Me.AlertEnableR.TabIndex = 556
        Me.AlertEnableR.Text = "-"
        Me.AlertEnableR.ValuesToDiscard = Nothing
        Me.AlertEnableR.ValuesToKeep = Nothing
        Me.AlertEnableR.valrevexDisableText = True
        Me.AlertEnableR.valrevexDpAdditionalValue = Nothing
        Me.AlertEnableR.valrevexDpArrayIndex = 1
        Me.AlertEnableR.valrevexDpMax = 0
        Me.AlertEnableR.valrevexDpMin = 0
        Me.AlertEnableR.valrevexDpName = "AlertEnable"
        Me.AlertEnableR.valrevexGrpIndex = 2
        '
        'lblCrc
        '
        Me.lblCrc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrc.Location = New System.Drawing.Point(8, 116)
        Me.lblCrc.Name = "lblCrc"
        Me.lblCrc.Size = New System.Drawing.Size(104, 20)
        Me.lblCrc.TabIndex = 604
        Me.lblCrc.Text = "CRC"
        Me.lblCrc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCrc.valrevexDpName = "Crc"
        Me.lblCrc.valrevexGrpIndex = 2
        '
        'lblFas
        '
        Me.lblFas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFas.Location = New System.Drawing.Point(8, 96)
        Me.lblFas.Name = "lblFas"
        Me.lblFas.Size = New System.Drawing.Size(104, 20)
        Me.lblFas.TabIndex = 599
        Me.lblFas.Text = "FAS"
        Me.lblFas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFas.valrevexDpName = "Fas"
        Me.lblFas.valrevexGrpIndex = 2
        '
        'lblExz
        '
        Me.lblExz.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExz.Location = New System.Drawing.Point(8, 76)
        Me.lblExz.Name = "lblExz"
        Me.lblExz.Size = New System.Drawing.Size(104, 20)
        Me.lblExz.TabIndex = 594
        Me.lblExz.Text = "EXZ"
        Me.lblExz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExz.valrevexDpName = "Exz"
        Me.lblExz.valrevexGrpIndex = 2
        '
        'lblAlertEnable
        '
        Me.lblAlertEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlertEnable.Location = New System.Drawing.Point(8, 15)
        Me.lblAlertEnable.Name = "lblAlertEnable"
        Me.lblAlertEnable.Size = New System.Drawing.Size(104, 21)
        Me.lblAlertEnable.TabIndex = 488
        Me.lblAlertEnable.Text = "Alarm Enable"
        Me.lblAlertEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlertEnable.valrevexDpName = "AlertEnable"
        Me.lblAlertEnable.valrevexGrpIndex = 2
        '
        'lblT1Status
        '
        Me.lblT1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1Status.Location = New System.Drawing.Point(8, 36)
        Me.lblT1Status.Name = "lblT1Status"
        Me.lblT1Status.Size = New System.Drawing.Size(104, 20)
        Me.lblT1Status.TabIndex = 487
        Me.lblT1Status.Text = "T1 Status"
        Me.lblT1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT1Status.valrevexDpName = "Status"
        Me.lblT1Status.valrevexGrpIndex = 2
        '
        'lblBpv
        '
        Me.lblBpv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpv.Location = New System.Drawing.Point(8, 56)
        Me.lblBpv.Name = "lblBpv"
        Me.lblBpv.Size = New System.Drawing.Size(104, 20)
        Me.lblBpv.TabIndex = 486
        Me.lblBpv.Text = "CV/BPV"
        Me.lblBpv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpv.valrevexDpName = "Bpv"
        Me.lblBpv.valrevexGrpIndex = 2
        '
        'TabTieInfo
        '
        Me.TabTieInfo.Controls.Add(Me.lblNoTie)
        Me.TabTieInfo.Controls.Add(Me.grbTie)
        Me.TabTieInfo.Location = New System.Drawing.Point(4, 23)
        Me.TabTieInfo.Name = "TabTieInfo"
        Me.TabTieInfo.Size = New System.Drawing.Size(594, 453)
        Me.TabTieInfo.TabIndex = 8
        Me.TabTieInfo.Text = "Tie Info"
        '
        'lblNoTie
        '
        Me.lblNoTie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoTie.Location = New System.Drawing.Point(184, 192)
        Me.lblNoTie.Name = "lblNoTie"
        Me.lblNoTie.Size = New System.Drawing.Size(230, AlertsGroupIndex)
        Me.lblNoTie.TabIndex = 105
        Me.lblNoTie.Text = "There are no Tie connectons"
        Me.lblNoTie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoTie.Visible = False
        '
        'grbTie
        '
        Me.grbTie.Controls.Add(Me.FarJifPortP)
        Me.grbTie.Controls.Add(Me.FarJifPortQ)
        Me.grbTie.Controls.Add(Me.FarJifPortR)
        Me.grbTie.Controls.Add(Me.lblFarJifPort)
        Me.grbTie.Controls.Add(Me.FarJifPortS)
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
        Me.grbTie.Controls.Add(Me.FarJvtP)
        Me.grbTie.Controls.Add(Me.FarJvtQ)
        Me.grbTie.Controls.Add(Me.FarJvtR)
        Me.grbTie.Controls.Add(Me.lblFarJvt)
        Me.grbTie.Controls.Add(Me.FarJvtS)
        Me.grbTie.Controls.Add(Me.TieNodeP)
        Me.grbTie.Controls.Add(Me.TieNodeQ)
        Me.grbTie.Controls.Add(Me.TieNodeR)
        Me.grbTie.Controls.Add(Me.lblFarNode)
        Me.grbTie.Controls.Add(Me.TieNodeS)
        Me.grbTie.Controls.Add(Me.TieRingP)
        Me.grbTie.Controls.Add(Me.TieRingQ)
        Me.grbTie.Controls.Add(Me.TieRingR)
        Me.grbTie.Controls.Add(Me.lblFarRing)
        Me.grbTie.Controls.Add(Me.TieRingS)
        Me.grbTie.Controls.Add(Me.lblTieP)
        Me.grbTie.Controls.Add(Me.lblTieQ)
        Me.grbTie.Controls.Add(Me.lblTieR)
        Me.grbTie.Controls.Add(Me.lblTieS)
        Me.grbTie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTie.Location = New System.Drawing.Point(56, 8)
        Me.grbTie.Name = "grbTie"
        Me.grbTie.Size = New System.Drawing.Size(486, 184)
        Me.grbTie.TabIndex = 104
        Me.grbTie.TabStop = False
        Me.grbTie.Text = "Tie Info"
        '
        'FarJifPortP
        '
        Me.FarJifPortP.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortP.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortP.FormatToType = valrevexLabel.FormatType.None
        Me.FarJifPortP.Location = New System.Drawing.Point(386, 114)
        Me.FarJifPortP.Name = "FarJifPortP"
        Me.FarJifPortP.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortP.TabIndex = 142
        Me.FarJifPortP.Text = "-"
        Me.FarJifPortP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortP.valrevexDisableBackColor = False
        Me.FarJifPortP.valrevexDisableText = False
        Me.FarJifPortP.valrevexDpArrayIndex = 3
        Me.FarJifPortP.valrevexDpName = "TieJifPort"
        Me.FarJifPortP.valrevexGrpIndex = 5
        '
        'FarJifPortQ
        '
        Me.FarJifPortQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortQ.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarJifPortQ.Location = New System.Drawing.Point(289, 114)
        Me.FarJifPortQ.Name = "FarJifPortQ"
        Me.FarJifPortQ.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortQ.TabIndex = 141
        Me.FarJifPortQ.Text = "-"
        Me.FarJifPortQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortQ.valrevexDisableBackColor = False
        Me.FarJifPortQ.valrevexDisableText = False
        Me.FarJifPortQ.valrevexDpArrayIndex = 2
        Me.FarJifPortQ.valrevexDpName = "TieJifPort"
        Me.FarJifPortQ.valrevexGrpIndex = 5
        '
        'FarJifPortR
        '
        Me.FarJifPortR.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortR.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortR.FormatToType = valrevexLabel.FormatType.None
        Me.FarJifPortR.Location = New System.Drawing.Point(192, 114)
        Me.FarJifPortR.Name = "FarJifPortR"
        Me.FarJifPortR.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortR.TabIndex = 140
        Me.FarJifPortR.Text = "-"
        Me.FarJifPortR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortR.valrevexDisableBackColor = False
        Me.FarJifPortR.valrevexDisableText = False
        Me.FarJifPortR.valrevexDpArrayIndex = 1
        Me.FarJifPortR.valrevexDpName = "TieJifPort"
        Me.FarJifPortR.valrevexGrpIndex = 5
        '
        'lblFarJifPort
        '
        Me.lblFarJifPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarJifPort.Location = New System.Drawing.Point(6, 114)
        Me.lblFarJifPort.Name = "lblFarJifPort"
        Me.lblFarJifPort.Size = New System.Drawing.Size(88, 20)
        Me.lblFarJifPort.TabIndex = 138
        Me.lblFarJifPort.Text = "Far JIFport"
        Me.lblFarJifPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarJifPort.valrevexDpName = "TieJifPort"
        Me.lblFarJifPort.valrevexGrpIndex = 5
        '
        'FarJifPortS
        '
        Me.FarJifPortS.BackColor = System.Drawing.SystemColors.Control
        Me.FarJifPortS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarJifPortS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarJifPortS.ForeColor = System.Drawing.Color.Black
        Me.FarJifPortS.FormatToType = valrevexLabel.FormatType.None
        Me.FarJifPortS.Location = New System.Drawing.Point(95, 114)
        Me.FarJifPortS.Name = "FarJifPortS"
        Me.FarJifPortS.Size = New System.Drawing.Size(94, 20)
        Me.FarJifPortS.TabIndex = 139
        Me.FarJifPortS.Text = "-"
        Me.FarJifPortS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarJifPortS.valrevexDisableBackColor = False
        Me.FarJifPortS.valrevexDisableText = False
        Me.FarJifPortS.valrevexDpName = "TieJifPort"
        Me.FarJifPortS.valrevexGrpIndex = 5
        '
        'FarVtP
        '
        Me.FarVtP.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtP.ForeColor = System.Drawing.Color.Black
        Me.FarVtP.FormatToType = valrevexLabel.FormatType.None
        Me.FarVtP.Location = New System.Drawing.Point(386, 156)
        Me.FarVtP.Name = "FarVtP"
        Me.FarVtP.Size = New System.Drawing.Size(94, 20)
        Me.FarVtP.TabIndex = 132
        Me.FarVtP.Text = "-"
        Me.FarVtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtP.valrevexDisableBackColor = False
        Me.FarVtP.valrevexDisableText = False
        Me.FarVtP.valrevexDpArrayIndex = 3
        Me.FarVtP.valrevexDpName = "TieVt"
        Me.FarVtP.valrevexGrpIndex = 5
        '
        'FarVtQ
        '
        Me.FarVtQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtQ.ForeColor = System.Drawing.Color.Black
        Me.FarVtQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarVtQ.Location = New System.Drawing.Point(289, 156)
        Me.FarVtQ.Name = "FarVtQ"
        Me.FarVtQ.Size = New System.Drawing.Size(94, 20)
        Me.FarVtQ.TabIndex = 131
        Me.FarVtQ.Text = "-"
        Me.FarVtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtQ.valrevexDisableBackColor = False
        Me.FarVtQ.valrevexDisableText = False
        Me.FarVtQ.valrevexDpArrayIndex = 2
        Me.FarVtQ.valrevexDpName = "TieVt"
        Me.FarVtQ.valrevexGrpIndex = 5
        '
        'FarVtR
        '
        Me.FarVtR.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtR.ForeColor = System.Drawing.Color.Black
        Me.FarVtR.FormatToType = valrevexLabel.FormatType.None
        Me.FarVtR.Location = New System.Drawing.Point(192, 156)
        Me.FarVtR.Name = "FarVtR"
        Me.FarVtR.Size = New System.Drawing.Size(94, 20)
        Me.FarVtR.TabIndex = 130
        Me.FarVtR.Text = "-"
        Me.FarVtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtR.valrevexDisableBackColor = False
        Me.FarVtR.valrevexDisableText = False
        Me.FarVtR.valrevexDpArrayIndex = 1
        Me.FarVtR.valrevexDpName = "TieVt"
        Me.FarVtR.valrevexGrpIndex = 5
        '
        'lblFarVT
        '
        Me.lblFarVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarVT.Location = New System.Drawing.Point(6, 156)
        Me.lblFarVT.Name = "lblFarVT"
        Me.lblFarVT.Size = New System.Drawing.Size(88, 20)
        Me.lblFarVT.TabIndex = 128
        Me.lblFarVT.Text = "Far VT#"
        Me.lblFarVT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarVT.valrevexDpName = "TieVt"
        Me.lblFarVT.valrevexGrpIndex = 5
        '
        'FarVtS
        '
        Me.FarVtS.BackColor = System.Drawing.SystemColors.Control
        Me.FarVtS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarVtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarVtS.ForeColor = System.Drawing.Color.Black
        Me.FarVtS.FormatToType = valrevexLabel.FormatType.None
        Me.FarVtS.Location = New System.Drawing.Point(95, 156)
        Me.FarVtS.Name = "FarVtS"
        Me.FarVtS.Size = New System.Drawing.Size(94, 20)
        Me.FarVtS.TabIndex = 129
        Me.FarVtS.Text = "-"
        Me.FarVtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarVtS.valrevexDisableBackColor = False
        Me.FarVtS.valrevexDisableText = False
        Me.FarVtS.valrevexDpName = "TieVt"
        Me.FarVtS.valrevexGrpIndex = 5
        '
        'FarSpeP
        '
        Me.FarSpeP.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeP.ForeColor = System.Drawing.Color.Black
        Me.FarSpeP.FormatToType = valrevexLabel.FormatType.None
        Me.FarSpeP.Location = New System.Drawing.Point(386, 93)
        Me.FarSpeP.Name = "FarSpeP"
        Me.FarSpeP.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeP.TabIndex = 127
        Me.FarSpeP.Text = "-"
        Me.FarSpeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeP.valrevexDisableBackColor = False
        Me.FarSpeP.valrevexDisableText = False
        Me.FarSpeP.valrevexDpArrayIndex = 3
        Me.FarSpeP.valrevexDpName = "TieSpe"
        Me.FarSpeP.valrevexGrpIndex = 5
        '
        'FarSpeQ
        '
        Me.FarSpeQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeQ.ForeColor = System.Drawing.Color.Black
        Me.FarSpeQ.FormatToType = valrevexLabel.FormatType.None
        Me.FarSpeQ.Location = New System.Drawing.Point(289, 93)
        Me.FarSpeQ.Name = "FarSpeQ"
        Me.FarSpeQ.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeQ.TabIndex = 126
        Me.FarSpeQ.Text = "-"
        Me.FarSpeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeQ.valrevexDisableBackColor = False
        Me.FarSpeQ.valrevexDisableText = False
        Me.FarSpeQ.valrevexDpArrayIndex = 2
        Me.FarSpeQ.valrevexDpName = "TieSpe"
        Me.FarSpeQ.valrevexGrpIndex = 5
        '
        'FarSpeR
        '
        Me.FarSpeR.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeR.ForeColor = System.Drawing.Color.Black
        Me.FarSpeR.FormatToType = valrevexLabel.FormatType.None
        Me.FarSpeR.Location = New System.Drawing.Point(192, 93)
        Me.FarSpeR.Name = "FarSpeR"
        Me.FarSpeR.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeR.TabIndex = 125
        Me.FarSpeR.Text = "-"
        Me.FarSpeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeR.valrevexDisableBackColor = False
        Me.FarSpeR.valrevexDisableText = False
        Me.FarSpeR.valrevexDpArrayIndex = 1
        Me.FarSpeR.valrevexDpName = "TieSpe"
        Me.FarSpeR.valrevexGrpIndex = 5
        '
        'lblFarSpe
        '
        Me.lblFarSpe.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarSpe.Location = New System.Drawing.Point(6, 93)
        Me.lblFarSpe.Name = "lblFarSpe"
        Me.lblFarSpe.Size = New System.Drawing.Size(88, 20)
        Me.lblFarSpe.TabIndex = 123
        Me.lblFarSpe.Text = "Far SPE/CBW"
        Me.lblFarSpe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarSpe.valrevexDpName = "TieSpe"
        Me.lblFarSpe.valrevexGrpIndex = 5
        '
        'FarSpeS
        '
        Me.FarSpeS.BackColor = System.Drawing.SystemColors.Control
        Me.FarSpeS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarSpeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarSpeS.ForeColor = System.Drawing.Color.Black
        Me.FarSpeS.FormatToType = valrevexLabel.FormatType.None
        Me.FarSpeS.Location = New System.Drawing.Point(95, 93)
        Me.FarSpeS.Name = "FarSpeS"
        Me.FarSpeS.Size = New System.Drawing.Size(94, 20)
        Me.FarSpeS.TabIndex = 124
        Me.FarSpeS.Text = "-"
        Me.FarSpeS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarSpeS.valrevexDisableBackColor = False
        Me.FarSpeS.valrevexDisableText = False
        Me.FarSpeS.valrevexDpName = "TieSpe"
        Me.FarSpeS.valrevexGrpIndex = 5
        '
        'TieCableP
        '
        Me.TieCableP.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableP.ForeColor = System.Drawing.Color.Black
        Me.TieCableP.FormatToType = valrevexLabel.FormatType.None
        Me.TieCableP.Location = New System.Drawing.Point(386, NumOfRowsE1)
        Me.TieCableP.Name = "TieCableP"
        Me.TieCableP.Size = New System.Drawing.Size(94, 20)
        Me.TieCableP.TabIndex = 112
        Me.TieCableP.Text = "-"
        Me.TieCableP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieCableP.valrevexDisableBackColor = False
        Me.TieCableP.valrevexDisableText = False
        Me.TieCableP.valrevexDpArrayIndex = 3
        Me.TieCableP.valrevexDpName = "TieCable"
        Me.TieCableP.valrevexGrpIndex = 5
        '
        'TieCableQ
        '
        Me.TieCableQ.BackColor = System.Drawing.SystemColors.Control
        Me.TieCableQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieCableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieCableQ.ForeColor = System.Drawing.Color.Black
        Me.TieCableQ.FormatToType = valrevexLabel.FormatType.None
    End Sub

End Class
