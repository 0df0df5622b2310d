Imports System.Windows.Forms
Imports System.Drawing

Imports VALREVEX.valrevexControlV4
Imports VALREVEX.valrevexObjectV4

Partial Public Class CDAXv3
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.PRBSTestR.TabIndex = 570
        Me.PRBSTestR.Text = "-"
        Me.PRBSTestR.ValuesToDiscard = Nothing
        Me.PRBSTestR.ValuesToKeep = Nothing
        Me.PRBSTestR.valrevexDisableText = True
        Me.PRBSTestR.valrevexDpAdditionalValue = Nothing
        Me.PRBSTestR.valrevexDpArrayIndex = 1
        Me.PRBSTestR.valrevexDpMax = 0
        Me.PRBSTestR.valrevexDpMin = 0
        Me.PRBSTestR.valrevexDpName = "PRBSTest"
        Me.PRBSTestR.valrevexGrpIndex = 2
        '
        'lblPRBSTest
        '
        Me.lblPRBSTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPRBSTest.Location = New System.Drawing.Point(8, 57)
        Me.lblPRBSTest.Name = "lblPRBSTest"
        Me.lblPRBSTest.Size = New System.Drawing.Size(104, m_E1Option)
        Me.lblPRBSTest.TabIndex = 568
        Me.lblPRBSTest.Text = "PRBS Test"
        Me.lblPRBSTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPRBSTest.valrevexDpName = "PRBSTest"
        Me.lblPRBSTest.valrevexGrpIndex = 2
        '
        'PRBSPatternS
        '
        Me.PRBSPatternS.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSPatternS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PRBSPatternS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRBSPatternS.ForeColor = System.Drawing.Color.Black
        Me.PRBSPatternS.FormatToType = valrevexComboBox.FormatType.None
        Me.PRBSPatternS.ItemHeight = AlertsGroupIndex
        Me.PRBSPatternS.Location = New System.Drawing.Point(96, 78)
        Me.PRBSPatternS.MaxDropDownItems = 15
        Me.PRBSPatternS.Name = "PRBSPatternS"
        Me.PRBSPatternS.Size = New System.Drawing.Size(116, m_E1Option)
        Me.PRBSPatternS.TabIndex = 564
        Me.PRBSPatternS.Text = "-"
        Me.PRBSPatternS.ValuesToDiscard = Nothing
        Me.PRBSPatternS.ValuesToKeep = Nothing
        Me.PRBSPatternS.valrevexDisableText = True
        Me.PRBSPatternS.valrevexDpAdditionalValue = Nothing
        Me.PRBSPatternS.valrevexDpMax = 0
        Me.PRBSPatternS.valrevexDpMin = 0
        Me.PRBSPatternS.valrevexDpName = "PRBSPattern"
        Me.PRBSPatternS.valrevexGrpIndex = 2
        '
        'PRBSPatternP
        '
        Me.PRBSPatternP.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSPatternP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PRBSPatternP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRBSPatternP.ForeColor = System.Drawing.Color.Black
        Me.PRBSPatternP.FormatToType = valrevexComboBox.FormatType.None
        Me.PRBSPatternP.ItemHeight = AlertsGroupIndex
        Me.PRBSPatternP.Location = New System.Drawing.Point(447, 78)
        Me.PRBSPatternP.MaxDropDownItems = 15
        Me.PRBSPatternP.Name = "PRBSPatternP"
        Me.PRBSPatternP.Size = New System.Drawing.Size(116, m_E1Option)
        Me.PRBSPatternP.TabIndex = 567
        Me.PRBSPatternP.Text = "-"
        Me.PRBSPatternP.ValuesToDiscard = Nothing
        Me.PRBSPatternP.ValuesToKeep = Nothing
        Me.PRBSPatternP.valrevexDisableText = True
        Me.PRBSPatternP.valrevexDpAdditionalValue = Nothing
        Me.PRBSPatternP.valrevexDpArrayIndex = 3
        Me.PRBSPatternP.valrevexDpMax = 0
        Me.PRBSPatternP.valrevexDpMin = 0
        Me.PRBSPatternP.valrevexDpName = "PRBSPattern"
        Me.PRBSPatternP.valrevexGrpIndex = 2
        '
        'PRBSPatternQ
        '
        Me.PRBSPatternQ.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSPatternQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PRBSPatternQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRBSPatternQ.ForeColor = System.Drawing.Color.Black
        Me.PRBSPatternQ.FormatToType = valrevexComboBox.FormatType.None
        Me.PRBSPatternQ.ItemHeight = AlertsGroupIndex
        Me.PRBSPatternQ.Location = New System.Drawing.Point(330, 78)
        Me.PRBSPatternQ.MaxDropDownItems = 15
        Me.PRBSPatternQ.Name = "PRBSPatternQ"
        Me.PRBSPatternQ.Size = New System.Drawing.Size(116, m_E1Option)
        Me.PRBSPatternQ.TabIndex = 566
        Me.PRBSPatternQ.Text = "-"
        Me.PRBSPatternQ.ValuesToDiscard = Nothing
        Me.PRBSPatternQ.ValuesToKeep = Nothing
        Me.PRBSPatternQ.valrevexDisableText = True
        Me.PRBSPatternQ.valrevexDpAdditionalValue = Nothing
        Me.PRBSPatternQ.valrevexDpArrayIndex = 2
        Me.PRBSPatternQ.valrevexDpMax = 0
        Me.PRBSPatternQ.valrevexDpMin = 0
        Me.PRBSPatternQ.valrevexDpName = "PRBSPattern"
        Me.PRBSPatternQ.valrevexGrpIndex = 2
        '
        'PRBSPatternR
        '
        Me.PRBSPatternR.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSPatternR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PRBSPatternR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRBSPatternR.ForeColor = System.Drawing.Color.Black
        Me.PRBSPatternR.FormatToType = valrevexComboBox.FormatType.None
        Me.PRBSPatternR.ItemHeight = AlertsGroupIndex
        Me.PRBSPatternR.Location = New System.Drawing.Point(213, 78)
        Me.PRBSPatternR.MaxDropDownItems = 15
        Me.PRBSPatternR.Name = "PRBSPatternR"
        Me.PRBSPatternR.Size = New System.Drawing.Size(116, m_E1Option)
        Me.PRBSPatternR.TabIndex = 565
        Me.PRBSPatternR.Text = "-"
        Me.PRBSPatternR.ValuesToDiscard = Nothing
        Me.PRBSPatternR.ValuesToKeep = Nothing
        Me.PRBSPatternR.valrevexDisableText = True
        Me.PRBSPatternR.valrevexDpAdditionalValue = Nothing
        Me.PRBSPatternR.valrevexDpArrayIndex = 1
        Me.PRBSPatternR.valrevexDpMax = 0
        Me.PRBSPatternR.valrevexDpMin = 0
        Me.PRBSPatternR.valrevexDpName = "PRBSPattern"
        Me.PRBSPatternR.valrevexGrpIndex = 2
        '
        'lblPRBSPattern
        '
        Me.lblPRBSPattern.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPRBSPattern.Location = New System.Drawing.Point(8, 78)
        Me.lblPRBSPattern.Name = "lblPRBSPattern"
        Me.lblPRBSPattern.Size = New System.Drawing.Size(104, m_E1Option)
        Me.lblPRBSPattern.TabIndex = 563
        Me.lblPRBSPattern.Text = "PRBS Pattern"
        Me.lblPRBSPattern.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPRBSPattern.valrevexDpName = "PRBSPattern"
        Me.lblPRBSPattern.valrevexGrpIndex = 2
        '
        'ForceAisP
        '
        Me.ForceAisP.BackColor = System.Drawing.SystemColors.Control
        Me.ForceAisP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAisP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAisP.ForeColor = System.Drawing.Color.Black
        Me.ForceAisP.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAisP.ItemHeight = AlertsGroupIndex
        Me.ForceAisP.Location = New System.Drawing.Point(447, 36)
        Me.ForceAisP.MaxDropDownItems = 15
        Me.ForceAisP.Name = "ForceAisP"
        Me.ForceAisP.Size = New System.Drawing.Size(116, m_E1Option)
        Me.ForceAisP.TabIndex = 562
        Me.ForceAisP.Text = "-"
        Me.ForceAisP.ValuesToDiscard = Nothing
        Me.ForceAisP.ValuesToKeep = Nothing
        Me.ForceAisP.valrevexDisableText = True
        Me.ForceAisP.valrevexDpAdditionalValue = Nothing
        Me.ForceAisP.valrevexDpArrayIndex = 3
        Me.ForceAisP.valrevexDpMax = 0
        Me.ForceAisP.valrevexDpMin = 0
        Me.ForceAisP.valrevexDpName = "ForceAis"
        Me.ForceAisP.valrevexGrpIndex = 2
        '
        'ForceAisQ
        '
        Me.ForceAisQ.BackColor = System.Drawing.SystemColors.Control
        Me.ForceAisQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAisQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAisQ.ForeColor = System.Drawing.Color.Black
        Me.ForceAisQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAisQ.ItemHeight = AlertsGroupIndex
        Me.ForceAisQ.Location = New System.Drawing.Point(330, 36)
        Me.ForceAisQ.MaxDropDownItems = 15
        Me.ForceAisQ.Name = "ForceAisQ"
        Me.ForceAisQ.Size = New System.Drawing.Size(116, m_E1Option)
        Me.ForceAisQ.TabIndex = 561
        Me.ForceAisQ.Text = "-"
        Me.ForceAisQ.ValuesToDiscard = Nothing
        Me.ForceAisQ.ValuesToKeep = Nothing
        Me.ForceAisQ.valrevexDisableText = True
        Me.ForceAisQ.valrevexDpAdditionalValue = Nothing
        Me.ForceAisQ.valrevexDpArrayIndex = 2
        Me.ForceAisQ.valrevexDpMax = 0
        Me.ForceAisQ.valrevexDpMin = 0
        Me.ForceAisQ.valrevexDpName = "ForceAis"
        Me.ForceAisQ.valrevexGrpIndex = 2
        '
        'ForceAisR
        '
        Me.ForceAisR.BackColor = System.Drawing.SystemColors.Control
        Me.ForceAisR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAisR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAisR.ForeColor = System.Drawing.Color.Black
        Me.ForceAisR.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAisR.ItemHeight = AlertsGroupIndex
        Me.ForceAisR.Location = New System.Drawing.Point(213, 36)
        Me.ForceAisR.MaxDropDownItems = 15
        Me.ForceAisR.Name = "ForceAisR"
        Me.ForceAisR.Size = New System.Drawing.Size(116, m_E1Option)
        Me.ForceAisR.TabIndex = 560
        Me.ForceAisR.Text = "-"
        Me.ForceAisR.ValuesToDiscard = Nothing
        Me.ForceAisR.ValuesToKeep = Nothing
        Me.ForceAisR.valrevexDisableText = True
        Me.ForceAisR.valrevexDpAdditionalValue = Nothing
        Me.ForceAisR.valrevexDpArrayIndex = 1
        Me.ForceAisR.valrevexDpMax = 0
        Me.ForceAisR.valrevexDpMin = 0
        Me.ForceAisR.valrevexDpName = "ForceAis"
        Me.ForceAisR.valrevexGrpIndex = 2
        '
        'LoopbackP
        '
        Me.LoopbackP.BackColor = System.Drawing.SystemColors.Control
        Me.LoopbackP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackP.ForeColor = System.Drawing.Color.Black
        Me.LoopbackP.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackP.ItemHeight = AlertsGroupIndex
        Me.LoopbackP.Location = New System.Drawing.Point(447, 15)
        Me.LoopbackP.MaxDropDownItems = 15
        Me.LoopbackP.Name = "LoopbackP"
        Me.LoopbackP.Size = New System.Drawing.Size(116, m_E1Option)
        Me.LoopbackP.TabIndex = 558
        Me.LoopbackP.Text = "-"
        Me.LoopbackP.ValuesToDiscard = Nothing
        Me.LoopbackP.ValuesToKeep = Nothing
        Me.LoopbackP.valrevexDisableText = True
        Me.LoopbackP.valrevexDpAdditionalValue = Nothing
        Me.LoopbackP.valrevexDpArrayIndex = 3
        Me.LoopbackP.valrevexDpMax = 0
        Me.LoopbackP.valrevexDpMin = 0
        Me.LoopbackP.valrevexDpName = "Loopback"
        Me.LoopbackP.valrevexGrpIndex = 2
        '
        'LoopbackQ
        '
        Me.LoopbackQ.BackColor = System.Drawing.SystemColors.Control
        Me.LoopbackQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackQ.ForeColor = System.Drawing.Color.Black
        Me.LoopbackQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackQ.ItemHeight = AlertsGroupIndex
        Me.LoopbackQ.Location = New System.Drawing.Point(330, 15)
        Me.LoopbackQ.MaxDropDownItems = 15
        Me.LoopbackQ.Name = "LoopbackQ"
        Me.LoopbackQ.Size = New System.Drawing.Size(116, m_E1Option)
        Me.LoopbackQ.TabIndex = 557
        Me.LoopbackQ.Text = "-"
        Me.LoopbackQ.ValuesToDiscard = Nothing
        Me.LoopbackQ.ValuesToKeep = Nothing
        Me.LoopbackQ.valrevexDisableText = True
        Me.LoopbackQ.valrevexDpAdditionalValue = Nothing
        Me.LoopbackQ.valrevexDpArrayIndex = 2
        Me.LoopbackQ.valrevexDpMax = 0
        Me.LoopbackQ.valrevexDpMin = 0
        Me.LoopbackQ.valrevexDpName = "Loopback"
        Me.LoopbackQ.valrevexGrpIndex = 2
        '
        'LoopbackR
        '
        Me.LoopbackR.BackColor = System.Drawing.SystemColors.Control
        Me.LoopbackR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackR.ForeColor = System.Drawing.Color.Black
        Me.LoopbackR.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackR.ItemHeight = AlertsGroupIndex
        Me.LoopbackR.Location = New System.Drawing.Point(213, 15)
        Me.LoopbackR.MaxDropDownItems = 15
        Me.LoopbackR.Name = "LoopbackR"
        Me.LoopbackR.Size = New System.Drawing.Size(116, m_E1Option)
        Me.LoopbackR.TabIndex = 556
        Me.LoopbackR.Text = "-"
        Me.LoopbackR.ValuesToDiscard = Nothing
        Me.LoopbackR.ValuesToKeep = Nothing
        Me.LoopbackR.valrevexDisableText = True
        Me.LoopbackR.valrevexDpAdditionalValue = Nothing
        Me.LoopbackR.valrevexDpArrayIndex = 1
        Me.LoopbackR.valrevexDpMax = 0
        Me.LoopbackR.valrevexDpMin = 0
        Me.LoopbackR.valrevexDpName = "Loopback"
        Me.LoopbackR.valrevexGrpIndex = 2
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(8, 15)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(104, m_E1Option)
        Me.lblLoopback.TabIndex = 487
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 2
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(8, 36)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(104, m_E1Option)
        Me.lblForceAis.TabIndex = 486
        Me.lblForceAis.Text = "Force AIS"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceAis.valrevexDpName = "ForceAis"
        Me.lblForceAis.valrevexGrpIndex = 2
        '
        'PRBSPatternQ_Lbl
        '
        Me.PRBSPatternQ_Lbl.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSPatternQ_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PRBSPatternQ_Lbl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PRBSPatternQ_Lbl.ForeColor = System.Drawing.Color.Black
        Me.PRBSPatternQ_Lbl.FormatToType = valrevexLabel.FormatType.None
        Me.PRBSPatternQ_Lbl.Location = New System.Drawing.Point(330, 78)
        Me.PRBSPatternQ_Lbl.Name = "PRBSPatternQ_Lbl"
        Me.PRBSPatternQ_Lbl.Size = New System.Drawing.Size(116, m_E1Option)
        Me.PRBSPatternQ_Lbl.TabIndex = 595
        Me.PRBSPatternQ_Lbl.Text = "-"
        Me.PRBSPatternQ_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PRBSPatternQ_Lbl.valrevexDisableBackColor = False
        Me.PRBSPatternQ_Lbl.valrevexDisableText = False
        Me.PRBSPatternQ_Lbl.valrevexDpArrayIndex = 2
        Me.PRBSPatternQ_Lbl.valrevexDpName = "PRBSPattern"
        Me.PRBSPatternQ_Lbl.valrevexGrpIndex = 2
        Me.PRBSPatternQ_Lbl.Visible = False
        '
        'PRBSPatternP_Lbl
        '
        Me.PRBSPatternP_Lbl.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSPatternP_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PRBSPatternP_Lbl.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PRBSPatternP_Lbl.ForeColor = System.Drawing.Color.Black
        Me.PRBSPatternP_Lbl.FormatToType = valrevexLabel.FormatType.None
        Me.PRBSPatternP_Lbl.Location = New System.Drawing.Point(447, 78)
        Me.PRBSPatternP_Lbl.Name = "PRBSPatternP_Lbl"
        Me.PRBSPatternP_Lbl.Size = New System.Drawing.Size(116, m_E1Option)
        Me.PRBSPatternP_Lbl.TabIndex = 594
        Me.PRBSPatternP_Lbl.Text = "-"
        Me.PRBSPatternP_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PRBSPatternP_Lbl.valrevexDisableBackColor = False
        Me.PRBSPatternP_Lbl.valrevexDisableText = False
        Me.PRBSPatternP_Lbl.valrevexDpArrayIndex = 3
        Me.PRBSPatternP_Lbl.valrevexDpName = "PRBSPattern"
        Me.PRBSPatternP_Lbl.valrevexGrpIndex = 2
        Me.PRBSPatternP_Lbl.Visible = False
        '
        'grbT1Monitor
        '
        Me.grbT1Monitor.Controls.Add(Me.CrcP)
        Me.grbT1Monitor.Controls.Add(Me.CrcQ)
        Me.grbT1Monitor.Controls.Add(Me.CrcR)
        Me.grbT1Monitor.Controls.Add(Me.CrcS)
        Me.grbT1Monitor.Controls.Add(Me.FasP)
        Me.grbT1Monitor.Controls.Add(Me.FasQ)
        Me.grbT1Monitor.Controls.Add(Me.FasR)
        Me.grbT1Monitor.Controls.Add(Me.FasS)
        Me.grbT1Monitor.Controls.Add(Me.ExzP)
        Me.grbT1Monitor.Controls.Add(Me.ExzQ)
        Me.grbT1Monitor.Controls.Add(Me.ExzR)
        Me.grbT1Monitor.Controls.Add(Me.ExzS)
        Me.grbT1Monitor.Controls.Add(Me.ClearCounts)
        Me.grbT1Monitor.Controls.Add(Me.BpvP)
        Me.grbT1Monitor.Controls.Add(Me.BpvQ)
        Me.grbT1Monitor.Controls.Add(Me.BpvR)
        Me.grbT1Monitor.Controls.Add(Me.BpvS)
        Me.grbT1Monitor.Controls.Add(Me.T1StatusP)
        Me.grbT1Monitor.Controls.Add(Me.T1StatusQ)
        Me.grbT1Monitor.Controls.Add(Me.T1StatusR)
        Me.grbT1Monitor.Controls.Add(Me.T1StatusS)
        Me.grbT1Monitor.Controls.Add(Me.AlertEnableS)
        Me.grbT1Monitor.Controls.Add(Me.AlertEnableP)
        Me.grbT1Monitor.Controls.Add(Me.AlertEnableQ)
        Me.grbT1Monitor.Controls.Add(Me.AlertEnableR)
        Me.grbT1Monitor.Controls.Add(Me.lblCrc)
        Me.grbT1Monitor.Controls.Add(Me.lblFas)
        Me.grbT1Monitor.Controls.Add(Me.lblExz)
        Me.grbT1Monitor.Controls.Add(Me.lblAlertEnable)
        Me.grbT1Monitor.Controls.Add(Me.lblT1Status)
        Me.grbT1Monitor.Controls.Add(Me.lblBpv)
        Me.grbT1Monitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbT1Monitor.Location = New System.Drawing.Point(12, 280)
        Me.grbT1Monitor.Name = "grbT1Monitor"
        Me.grbT1Monitor.Size = New System.Drawing.Size(570, 168)
        Me.grbT1Monitor.TabIndex = 75
        Me.grbT1Monitor.TabStop = False
        Me.grbT1Monitor.Text = "Input Monitor"
        '
        'CrcP
        '
        Me.CrcP.BackColor = System.Drawing.SystemColors.Control
        Me.CrcP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CrcP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CrcP.ForeColor = System.Drawing.Color.Black
        Me.CrcP.FormatToType = valrevexLabel.FormatType.None
        Me.CrcP.Location = New System.Drawing.Point(447, 116)
        Me.CrcP.Name = "CrcP"
        Me.CrcP.Size = New System.Drawing.Size(116, 20)
        Me.CrcP.TabIndex = 608
        Me.CrcP.Text = "-"
        Me.CrcP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CrcP.valrevexDisableBackColor = False
        Me.CrcP.valrevexDisableText = True
        Me.CrcP.valrevexDpArrayIndex = 3
        Me.CrcP.valrevexDpName = "Crc"
        Me.CrcP.valrevexGrpIndex = 2
        '
        'CrcQ
        '
        Me.CrcQ.BackColor = System.Drawing.SystemColors.Control
        Me.CrcQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CrcQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CrcQ.ForeColor = System.Drawing.Color.Black
        Me.CrcQ.FormatToType = valrevexLabel.FormatType.None
        Me.CrcQ.Location = New System.Drawing.Point(330, 116)
        Me.CrcQ.Name = "CrcQ"
        Me.CrcQ.Size = New System.Drawing.Size(116, 20)
        Me.CrcQ.TabIndex = 607
        Me.CrcQ.Text = "-"
        Me.CrcQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CrcQ.valrevexDisableBackColor = False
        Me.CrcQ.valrevexDisableText = True
        Me.CrcQ.valrevexDpArrayIndex = 2
        Me.CrcQ.valrevexDpName = "Crc"
        Me.CrcQ.valrevexGrpIndex = 2
        '
        'CrcR
        '
        Me.CrcR.BackColor = System.Drawing.SystemColors.Control
        Me.CrcR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CrcR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CrcR.ForeColor = System.Drawing.Color.Black
        Me.CrcR.FormatToType = valrevexLabel.FormatType.None
        Me.CrcR.Location = New System.Drawing.Point(213, 116)
        Me.CrcR.Name = "CrcR"
        Me.CrcR.Size = New System.Drawing.Size(116, 20)
        Me.CrcR.TabIndex = 606
        Me.CrcR.Text = "-"
        Me.CrcR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CrcR.valrevexDisableBackColor = False
        Me.CrcR.valrevexDisableText = True
        Me.CrcR.valrevexDpArrayIndex = 1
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
        Me.T1StatusP.valrevexDpName = "StatusP"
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
        Me.T1StatusQ.valrevexDpName = "StatusQ"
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
        Me.T1StatusR.valrevexDpName = "StatusR"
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
        Me.T1StatusS.valrevexDpName = "StatusS"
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
        Me.AlertEnableS.Size = New System.Drawing.Size(116, m_E1Option)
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
        Me.AlertEnableP.Size = New System.Drawing.Size(116, m_E1Option)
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
        Me.AlertEnableQ.Size = New System.Drawing.Size(116, m_E1Option)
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
    End Sub

End Class
