Partial Public Class Eth100
    Inherits UnitBaseControl


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Port6a.TabIndex = 6
        Me.Port6a.Text = "6"
        '
        'Port5a
        '
        Me.Port5a.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port5a.Enabled = False
        Me.Port5a.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port5a.Location = New System.Drawing.Point(6, 105)
        Me.Port5a.Name = "Port5a"
        Me.Port5a.Size = New System.Drawing.Size(28, 18)
        Me.Port5a.TabIndex = 5
        Me.Port5a.Text = "5"
        '
        'Port4a
        '
        Me.Port4a.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port4a.Enabled = False
        Me.Port4a.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port4a.Location = New System.Drawing.Point(6, 84)
        Me.Port4a.Name = "Port4a"
        Me.Port4a.Size = New System.Drawing.Size(28, 18)
        Me.Port4a.TabIndex = 4
        Me.Port4a.Text = "4"
        '
        'Port3a
        '
        Me.Port3a.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port3a.Enabled = False
        Me.Port3a.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port3a.Location = New System.Drawing.Point(6, 63)
        Me.Port3a.Name = "Port3a"
        Me.Port3a.Size = New System.Drawing.Size(28, 18)
        Me.Port3a.TabIndex = 3
        Me.Port3a.Text = "3"
        '
        'Port2a
        '
        Me.Port2a.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port2a.Enabled = False
        Me.Port2a.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port2a.Location = New System.Drawing.Point(6, 42)
        Me.Port2a.Name = "Port2a"
        Me.Port2a.Size = New System.Drawing.Size(28, 18)
        Me.Port2a.TabIndex = 2
        Me.Port2a.Text = "2"
        '
        'Port1a
        '
        Me.Port1a.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port1a.Enabled = False
        Me.Port1a.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port1a.Location = New System.Drawing.Point(6, 21)
        Me.Port1a.Name = "Port1a"
        Me.Port1a.Size = New System.Drawing.Size(28, 18)
        Me.Port1a.TabIndex = 1
        Me.Port1a.Text = "1"
        '
        'Port0a
        '
        Me.Port0a.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port0a.Enabled = False
        Me.Port0a.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port0a.Location = New System.Drawing.Point(6, 21)
        Me.Port0a.Name = "Port0a"
        Me.Port0a.Size = New System.Drawing.Size(28, 18)
        Me.Port0a.TabIndex = 9
        Me.Port0a.Text = "D"
        '
        'grbSfpStatus
        '
        Me.grbSfpStatus.Controls.Add(Me.ValrevexSfpStatus1)
        Me.grbSfpStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSfpStatus.Location = New System.Drawing.Point(6, 194)
        Me.grbSfpStatus.Name = "grbSfpStatus"
        Me.grbSfpStatus.Size = New System.Drawing.Size(282, 174)
        Me.grbSfpStatus.TabIndex = 88
        Me.grbSfpStatus.TabStop = False
        Me.grbSfpStatus.Text = "SFP Status"
        Me.grbSfpStatus.Visible = False
        '
        'ValrevexSfpStatus1
        '
        Me.ValrevexSfpStatus1.AlertEnabled = True
        Me.ValrevexSfpStatus1.Location = New System.Drawing.Point(2, 14)
        Me.ValrevexSfpStatus1.Name = "ValrevexSfpStatus1"
        Me.ValrevexSfpStatus1.SfpDead = False
        Me.ValrevexSfpStatus1.SfpMissing = False
        Me.ValrevexSfpStatus1.ShowDmi = False
        Me.ValrevexSfpStatus1.Size = New System.Drawing.Size(276, 157)
        Me.ValrevexSfpStatus1.TabIndex = 0
        Me.ValrevexSfpStatus1.valrevexDisableText = False
        Me.ValrevexSfpStatus1.valrevexGrpIndex = 30
        '
        'TabPortStats
        '
        Me.TabPortStats.Controls.Add(Me.grbPortSel)
        Me.TabPortStats.Controls.Add(Me.grbFrameCounts0)
        Me.TabPortStats.Controls.Add(Me.grbPortConfig01)
        Me.TabPortStats.Controls.Add(Me.grbStatsIn0)
        Me.TabPortStats.Controls.Add(Me.grbStatsOut0)
        Me.TabPortStats.Controls.Add(Me.Multi)
        Me.TabPortStats.Location = New System.Drawing.Point(4, 23)
        Me.TabPortStats.Name = "TabPortStats"
        Me.TabPortStats.Size = New System.Drawing.Size(493, 369)
        Me.TabPortStats.TabIndex = 8
        Me.TabPortStats.Text = "Port Statistics"
        '
        'grbPortSel
        '
        Me.grbPortSel.Controls.Add(Me.Port10)
        Me.grbPortSel.Controls.Add(Me.Port0)
        Me.grbPortSel.Controls.Add(Me.Port8)
        Me.grbPortSel.Controls.Add(Me.Port7)
        Me.grbPortSel.Controls.Add(Me.Port6)
        Me.grbPortSel.Controls.Add(Me.Port5)
        Me.grbPortSel.Controls.Add(Me.Port4)
        Me.grbPortSel.Controls.Add(Me.Port3)
        Me.grbPortSel.Controls.Add(Me.Port2)
        Me.grbPortSel.Controls.Add(Me.Port1)
        Me.grbPortSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSel.Location = New System.Drawing.Point(4, 1)
        Me.grbPortSel.Name = "grbPortSel"
        Me.grbPortSel.Size = New System.Drawing.Size(62, 227)
        Me.grbPortSel.TabIndex = 85
        Me.grbPortSel.TabStop = False
        Me.grbPortSel.Text = "Port"
        '
        'Port10
        '
        Me.Port10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port10.Location = New System.Drawing.Point(4, 33)
        Me.Port10.Name = "Port10"
        Me.Port10.Size = New System.Drawing.Size(54, 21)
        Me.Port10.TabIndex = 10
        Me.Port10.Text = "Uplink"
        '
        'Port0
        '
        Me.Port0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port0.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port0.Location = New System.Drawing.Point(4, 12)
        Me.Port0.Name = "Port0"
        Me.Port0.Size = New System.Drawing.Size(54, 21)
        Me.Port0.TabIndex = 9
        Me.Port0.Text = "Drop"
        '
        'Port8
        '
        Me.Port8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port8.Enabled = False
        Me.Port8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port8.Location = New System.Drawing.Point(4, 201)
        Me.Port8.Name = "Port8"
        Me.Port8.Size = New System.Drawing.Size(54, 21)
        Me.Port8.TabIndex = 8
        Me.Port8.Text = "8"
        '
        'Port7
        '
        Me.Port7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port7.Enabled = False
        Me.Port7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port7.Location = New System.Drawing.Point(4, 180)
        Me.Port7.Name = "Port7"
        Me.Port7.Size = New System.Drawing.Size(54, 21)
        Me.Port7.TabIndex = 7
        Me.Port7.Text = "7"
        '
        'Port6
        '
        Me.Port6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port6.Enabled = False
        Me.Port6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port6.Location = New System.Drawing.Point(4, 159)
        Me.Port6.Name = "Port6"
        Me.Port6.Size = New System.Drawing.Size(54, 21)
        Me.Port6.TabIndex = 6
        Me.Port6.Text = "6"
        '
        'Port5
        '
        Me.Port5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port5.Enabled = False
        Me.Port5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port5.Location = New System.Drawing.Point(4, 138)
        Me.Port5.Name = "Port5"
        Me.Port5.Size = New System.Drawing.Size(54, 21)
        Me.Port5.TabIndex = 5
        Me.Port5.Text = "5"
        '
        'Port4
        '
        Me.Port4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port4.Enabled = False
        Me.Port4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port4.Location = New System.Drawing.Point(4, 117)
        Me.Port4.Name = "Port4"
        Me.Port4.Size = New System.Drawing.Size(54, 21)
        Me.Port4.TabIndex = 4
        Me.Port4.Text = "4"
        '
        'Port3
        '
        Me.Port3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port3.Enabled = False
        Me.Port3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port3.Location = New System.Drawing.Point(4, 96)
        Me.Port3.Name = "Port3"
        Me.Port3.Size = New System.Drawing.Size(54, 21)
        Me.Port3.TabIndex = 3
        Me.Port3.Text = "3"
        '
        'Port2
        '
        Me.Port2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port2.Enabled = False
        Me.Port2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port2.Location = New System.Drawing.Point(4, 75)
        Me.Port2.Name = "Port2"
        Me.Port2.Size = New System.Drawing.Size(54, 21)
        Me.Port2.TabIndex = 2
        Me.Port2.Text = "2"
        '
        'Port1
        '
        Me.Port1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Port1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Port1.Location = New System.Drawing.Point(4, 54)
        Me.Port1.Name = "Port1"
        Me.Port1.Size = New System.Drawing.Size(54, 21)
        Me.Port1.TabIndex = 1
        Me.Port1.Text = "1"
        '
        'grbFrameCounts0
        '
        Me.grbFrameCounts0.Controls.Add(Me.Label10)
        Me.grbFrameCounts0.Controls.Add(Me.lblAlignmentErrors0)
        Me.grbFrameCounts0.Controls.Add(Me.lblFragments0)
        Me.grbFrameCounts0.Controls.Add(Me.lblFcsErrors0)
        Me.grbFrameCounts0.Controls.Add(Me.lblJabber0)
        Me.grbFrameCounts0.Controls.Add(Me.lblShortPkts0)
        Me.grbFrameCounts0.Controls.Add(Me.lblLongPkts0)
        Me.grbFrameCounts0.Controls.Add(Me.lblLateCollisions0)
        Me.grbFrameCounts0.Controls.Add(Me.lblCollisions0)
        Me.grbFrameCounts0.Controls.Add(Me.AlignmentErrors0)
        Me.grbFrameCounts0.Controls.Add(Me.Fragments0)
        Me.grbFrameCounts0.Controls.Add(Me.FcsErrors0)
        Me.grbFrameCounts0.Controls.Add(Me.Jabber0)
        Me.grbFrameCounts0.Controls.Add(Me.ShortPkts0)
        Me.grbFrameCounts0.Controls.Add(Me.LongPkts0)
        Me.grbFrameCounts0.Controls.Add(Me.ExtCollisions0)
        Me.grbFrameCounts0.Controls.Add(Me.lblExtCollisions0)
        Me.grbFrameCounts0.Controls.Add(Me.Collisions0)
        Me.grbFrameCounts0.Controls.Add(Me.LateCollisions0)
        Me.grbFrameCounts0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFrameCounts0.Location = New System.Drawing.Point(70, 1)
        Me.grbFrameCounts0.Name = "grbFrameCounts0"
        Me.grbFrameCounts0.Size = New System.Drawing.Size(205, 165)
        Me.grbFrameCounts0.TabIndex = 86
        Me.grbFrameCounts0.TabStop = False
        Me.grbFrameCounts0.Text = "Port 1 Errored Frame Counts"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(1, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(205, 2)
        Me.Label10.TabIndex = 620
        '
        'lblAlignmentErrors0
        '
        Me.lblAlignmentErrors0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlignmentErrors0.Location = New System.Drawing.Point(8, 76)
        Me.lblAlignmentErrors0.Name = "lblAlignmentErrors0"
        Me.lblAlignmentErrors0.Size = New System.Drawing.Size(111, 15)
        Me.lblAlignmentErrors0.TabIndex = 619
        Me.lblAlignmentErrors0.Text = "Alignment Errors"
        Me.lblAlignmentErrors0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlignmentErrors0.valrevexDpName = "AlignError"
        Me.lblAlignmentErrors0.valrevexGrpIndex = 6
        '
        'lblFragments0
        '
        Me.lblFragments0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFragments0.Location = New System.Drawing.Point(8, 61)
        Me.lblFragments0.Name = "lblFragments0"
        Me.lblFragments0.Size = New System.Drawing.Size(111, 15)
        Me.lblFragments0.TabIndex = 618
        Me.lblFragments0.Text = "Fragments"
        Me.lblFragments0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFragments0.valrevexDpName = "Fragments"
        Me.lblFragments0.valrevexGrpIndex = 6
        '
        'lblFcsErrors0
        '
        Me.lblFcsErrors0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFcsErrors0.Location = New System.Drawing.Point(8, 46)
        Me.lblFcsErrors0.Name = "lblFcsErrors0"
        Me.lblFcsErrors0.Size = New System.Drawing.Size(111, 15)
        Me.lblFcsErrors0.TabIndex = 617
        Me.lblFcsErrors0.Text = "CRC Errors"
        Me.lblFcsErrors0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFcsErrors0.valrevexDpName = "FCS Error"
        Me.lblFcsErrors0.valrevexGrpIndex = 6
        '
        'lblJabber0
        '
        Me.lblJabber0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJabber0.Location = New System.Drawing.Point(8, 91)
        Me.lblJabber0.Name = "lblJabber0"
        Me.lblJabber0.Size = New System.Drawing.Size(111, 15)
        Me.lblJabber0.TabIndex = 616
        Me.lblJabber0.Text = "Jabber"
        Me.lblJabber0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJabber0.valrevexDpName = "Jabbers"
        Me.lblJabber0.valrevexGrpIndex = 6
        '
        'lblShortPkts0
        '
        Me.lblShortPkts0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShortPkts0.Location = New System.Drawing.Point(8, 31)
        Me.lblShortPkts0.Name = "lblShortPkts0"
        Me.lblShortPkts0.Size = New System.Drawing.Size(111, 15)
        Me.lblShortPkts0.TabIndex = 615
        Me.lblShortPkts0.Text = "Short Frames"
        Me.lblShortPkts0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShortPkts0.valrevexDpName = "Undersize Packets"
        Me.lblShortPkts0.valrevexGrpIndex = 6
        '
        'lblLongPkts0
        '
        Me.lblLongPkts0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongPkts0.Location = New System.Drawing.Point(8, 16)
        Me.lblLongPkts0.Name = "lblLongPkts0"
        Me.lblLongPkts0.Size = New System.Drawing.Size(111, 15)
        Me.lblLongPkts0.TabIndex = 614
        Me.lblLongPkts0.Text = "Long Frames"
        Me.lblLongPkts0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLongPkts0.valrevexDpName = "Oversize Packets"
        Me.lblLongPkts0.valrevexGrpIndex = 6
        '
        'lblLateCollisions0
        '
        Me.lblLateCollisions0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLateCollisions0.Location = New System.Drawing.Point(8, 129)
        Me.lblLateCollisions0.Name = "lblLateCollisions0"
        Me.lblLateCollisions0.Size = New System.Drawing.Size(111, 15)
        Me.lblLateCollisions0.TabIndex = 612
        Me.lblLateCollisions0.Text = "Late Collisions"
        Me.lblLateCollisions0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLateCollisions0.valrevexDpName = "Late Collisions"
        Me.lblLateCollisions0.valrevexGrpIndex = 6
        '
        'lblCollisions0
        '
        Me.lblCollisions0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCollisions0.Location = New System.Drawing.Point(8, 114)
        Me.lblCollisions0.Name = "lblCollisions0"
        Me.lblCollisions0.Size = New System.Drawing.Size(111, 15)
        Me.lblCollisions0.TabIndex = 611
        Me.lblCollisions0.Text = "Collisions"
        Me.lblCollisions0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCollisions0.valrevexDpName = "Collisions"
        Me.lblCollisions0.valrevexGrpIndex = 6
        '
        'AlignmentErrors0
        '
        Me.AlignmentErrors0.BackColor = System.Drawing.SystemColors.Control
        Me.AlignmentErrors0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AlignmentErrors0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlignmentErrors0.ForeColor = System.Drawing.Color.Black
        Me.AlignmentErrors0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.AlignmentErrors0.Location = New System.Drawing.Point(119, 76)
        Me.AlignmentErrors0.Name = "AlignmentErrors0"
        Me.AlignmentErrors0.Size = New System.Drawing.Size(80, 15)
        Me.AlignmentErrors0.TabIndex = 498
        Me.AlignmentErrors0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AlignmentErrors0.valrevexDisableBackColor = False
        Me.AlignmentErrors0.valrevexDisableText = False
        Me.AlignmentErrors0.valrevexDpName = "AlignError"
        Me.AlignmentErrors0.valrevexGrpIndex = 6
        '
        'Fragments0
        '
        Me.Fragments0.BackColor = System.Drawing.SystemColors.Control
        Me.Fragments0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fragments0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fragments0.ForeColor = System.Drawing.Color.Black
        Me.Fragments0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Fragments0.Location = New System.Drawing.Point(119, 61)
        Me.Fragments0.Name = "Fragments0"
        Me.Fragments0.Size = New System.Drawing.Size(80, 15)
        Me.Fragments0.TabIndex = 497
        Me.Fragments0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fragments0.valrevexDisableBackColor = False
        Me.Fragments0.valrevexDisableText = False
        Me.Fragments0.valrevexDpName = "Fragments"
        Me.Fragments0.valrevexGrpIndex = 6
        '
        'FcsErrors0
        '
        Me.FcsErrors0.BackColor = System.Drawing.SystemColors.Control
        Me.FcsErrors0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FcsErrors0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FcsErrors0.ForeColor = System.Drawing.Color.Black
        Me.FcsErrors0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.FcsErrors0.Location = New System.Drawing.Point(119, 46)
        Me.FcsErrors0.Name = "FcsErrors0"
        Me.FcsErrors0.Size = New System.Drawing.Size(80, 15)
        Me.FcsErrors0.TabIndex = 496
        Me.FcsErrors0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FcsErrors0.valrevexDisableBackColor = False
        Me.FcsErrors0.valrevexDisableText = False
        Me.FcsErrors0.valrevexDpName = "FCS Error"
        Me.FcsErrors0.valrevexGrpIndex = 6
        '
        'Jabber0
        '
        Me.Jabber0.BackColor = System.Drawing.SystemColors.Control
        Me.Jabber0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Jabber0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jabber0.ForeColor = System.Drawing.Color.Black
        Me.Jabber0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Jabber0.Location = New System.Drawing.Point(119, 91)
        Me.Jabber0.Name = "Jabber0"
        Me.Jabber0.Size = New System.Drawing.Size(80, 15)
        Me.Jabber0.TabIndex = 495
        Me.Jabber0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Jabber0.valrevexDisableBackColor = False
        Me.Jabber0.valrevexDisableText = False
        Me.Jabber0.valrevexDpName = "Jabbers"
        Me.Jabber0.valrevexGrpIndex = 6
        '
        'ShortPkts0
        '
        Me.ShortPkts0.BackColor = System.Drawing.SystemColors.Control
        Me.ShortPkts0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShortPkts0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortPkts0.ForeColor = System.Drawing.Color.Black
        Me.ShortPkts0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.ShortPkts0.Location = New System.Drawing.Point(119, 31)
        Me.ShortPkts0.Name = "ShortPkts0"
        Me.ShortPkts0.Size = New System.Drawing.Size(80, 15)
        Me.ShortPkts0.TabIndex = 494
        Me.ShortPkts0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShortPkts0.valrevexDisableBackColor = False
        Me.ShortPkts0.valrevexDisableText = False
        Me.ShortPkts0.valrevexDpName = "Undersize Packets"
        Me.ShortPkts0.valrevexGrpIndex = 6
        '
        'LongPkts0
        '
        Me.LongPkts0.BackColor = System.Drawing.SystemColors.Control
        Me.LongPkts0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LongPkts0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongPkts0.ForeColor = System.Drawing.Color.Black
        Me.LongPkts0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.LongPkts0.Location = New System.Drawing.Point(119, 16)
        Me.LongPkts0.Name = "LongPkts0"
        Me.LongPkts0.Size = New System.Drawing.Size(80, 15)
        Me.LongPkts0.TabIndex = 493
        Me.LongPkts0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LongPkts0.valrevexDisableBackColor = False
        Me.LongPkts0.valrevexDisableText = False
        Me.LongPkts0.valrevexDpName = "Oversize Packets"
        Me.LongPkts0.valrevexGrpIndex = 6
        '
        'ExtCollisions0
        '
        Me.ExtCollisions0.BackColor = System.Drawing.SystemColors.Control
        Me.ExtCollisions0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtCollisions0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtCollisions0.ForeColor = System.Drawing.Color.Black
        Me.ExtCollisions0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.ExtCollisions0.Location = New System.Drawing.Point(119, 144)
        Me.ExtCollisions0.Name = "ExtCollisions0"
        Me.ExtCollisions0.Size = New System.Drawing.Size(80, 15)
        Me.ExtCollisions0.TabIndex = 492
        Me.ExtCollisions0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtCollisions0.valrevexDisableBackColor = False
        Me.ExtCollisions0.valrevexDisableText = False
        Me.ExtCollisions0.valrevexDpName = "Extensive Collisions"
        Me.ExtCollisions0.valrevexGrpIndex = 6
        '
        'lblExtCollisions0
        '
        Me.lblExtCollisions0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtCollisions0.Location = New System.Drawing.Point(8, 144)
        Me.lblExtCollisions0.Name = "lblExtCollisions0"
        Me.lblExtCollisions0.Size = New System.Drawing.Size(111, 15)
        Me.lblExtCollisions0.TabIndex = 613
        Me.lblExtCollisions0.Text = "Excessive Collisions"
        Me.lblExtCollisions0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExtCollisions0.valrevexDpName = "Extensive Collisions"
        Me.lblExtCollisions0.valrevexGrpIndex = 6
        '
        'Collisions0
        '
        Me.Collisions0.BackColor = System.Drawing.SystemColors.Control
        Me.Collisions0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Collisions0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Collisions0.ForeColor = System.Drawing.Color.Black
        Me.Collisions0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Collisions0.Location = New System.Drawing.Point(119, 114)
        Me.Collisions0.Name = "Collisions0"
        Me.Collisions0.Size = New System.Drawing.Size(80, 15)
        Me.Collisions0.TabIndex = 490
        Me.Collisions0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Collisions0.valrevexDisableBackColor = False
        Me.Collisions0.valrevexDisableText = False
        Me.Collisions0.valrevexDpName = "Collisions"
        Me.Collisions0.valrevexGrpIndex = 6
        '
        'LateCollisions0
        '
        Me.LateCollisions0.BackColor = System.Drawing.SystemColors.Control
        Me.LateCollisions0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LateCollisions0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LateCollisions0.ForeColor = System.Drawing.Color.Black
        Me.LateCollisions0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.LateCollisions0.Location = New System.Drawing.Point(119, 129)
        Me.LateCollisions0.Name = "LateCollisions0"
        Me.LateCollisions0.Size = New System.Drawing.Size(80, 15)
        Me.LateCollisions0.TabIndex = 491
        Me.LateCollisions0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LateCollisions0.valrevexDisableBackColor = False
        Me.LateCollisions0.valrevexDisableText = False
        Me.LateCollisions0.valrevexDpName = "Late Collisions"
        Me.LateCollisions0.valrevexGrpIndex = 6
        '
        'grbPortConfig01
        '
        Me.grbPortConfig01.Controls.Add(Me.clrCounters)
        Me.grbPortConfig01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortConfig01.Location = New System.Drawing.Point(4, 228)
        Me.grbPortConfig01.Name = "grbPortConfig01"
        Me.grbPortConfig01.Size = New System.Drawing.Size(72, 54)
        Me.grbPortConfig01.TabIndex = 84
        Me.grbPortConfig01.TabStop = False
        '
        'clrCounters
        '
        Me.clrCounters.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCounters.BackColor = System.Drawing.SystemColors.Control
        Me.clrCounters.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCounters.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCounters.ForeColor = System.Drawing.Color.Black
        Me.clrCounters.Location = New System.Drawing.Point(6, 12)
        Me.clrCounters.Name = "clrCounters"
        Me.clrCounters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCounters.Size = New System.Drawing.Size(60, 36)
        Me.clrCounters.TabIndex = 628
        Me.clrCounters.Text = "Clear Statistics"
        Me.clrCounters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCounters.UseVisualStyleBackColor = False
        Me.clrCounters.valrevexDisableBackColor = False
        Me.clrCounters.valrevexDisableText = False
        Me.clrCounters.valrevexDpName = "clrStats"
        Me.clrCounters.valrevexGrpIndex = 6
        '
        'grbStatsIn0
        '
        Me.grbStatsIn0.Controls.Add(Me.lblOctetMaxIn0)
        Me.grbStatsIn0.Controls.Add(Me.lblOctet1023In0)
        Me.grbStatsIn0.Controls.Add(Me.lblOctet511In0)
        Me.grbStatsIn0.Controls.Add(Me.lblOctet255In0)
        Me.grbStatsIn0.Controls.Add(Me.lblOctet127In0)
        Me.grbStatsIn0.Controls.Add(Me.lblOctet64In0)
        Me.grbStatsIn0.Controls.Add(Me.lblMulticastIn0)
        Me.grbStatsIn0.Controls.Add(Me.lblBroadcastIn0)
        Me.grbStatsIn0.Controls.Add(Me.lblDiscardIn0)
        Me.grbStatsIn0.Controls.Add(Me.lblPktsIn0)
        Me.grbStatsIn0.Controls.Add(Me.lblOctetsIn0)
        Me.grbStatsIn0.Controls.Add(Me.OctetMaxIn0)
        Me.grbStatsIn0.Controls.Add(Me.Octet1023In0)
        Me.grbStatsIn0.Controls.Add(Me.Octet511In0)
        Me.grbStatsIn0.Controls.Add(Me.Octet255In0)
        Me.grbStatsIn0.Controls.Add(Me.Octet127In0)
        Me.grbStatsIn0.Controls.Add(Me.Octet64In0)
        Me.grbStatsIn0.Controls.Add(Me.MulticastIn0)
        Me.grbStatsIn0.Controls.Add(Me.BroadcastIn0)
        Me.grbStatsIn0.Controls.Add(Me.DiscardsIn0)
        Me.grbStatsIn0.Controls.Add(Me.PktsIn0)
        Me.grbStatsIn0.Controls.Add(Me.OctetsIn0)
        Me.grbStatsIn0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbStatsIn0.Location = New System.Drawing.Point(281, 1)
        Me.grbStatsIn0.Name = "grbStatsIn0"
        Me.grbStatsIn0.Size = New System.Drawing.Size(207, 182)
        Me.grbStatsIn0.TabIndex = 87
        Me.grbStatsIn0.TabStop = False
        Me.grbStatsIn0.Text = "Port 1 Input Frame Stats"
        '
        'lblOctetMaxIn0
        '
        Me.lblOctetMaxIn0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetMaxIn0.Location = New System.Drawing.Point(13, 149)
        Me.lblOctetMaxIn0.Name = "lblOctetMaxIn0"
        Me.lblOctetMaxIn0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetMaxIn0.TabIndex = 620
        Me.lblOctetMaxIn0.Text = "1024 - 1536 Bytes"
        Me.lblOctetMaxIn0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctetMaxIn0.valrevexDpName = "OctetMaxIn"
        Me.lblOctetMaxIn0.valrevexGrpIndex = 6
        '
        'lblOctet1023In0
        '
        Me.lblOctet1023In0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet1023In0.Location = New System.Drawing.Point(13, 134)
        Me.lblOctet1023In0.Name = "lblOctet1023In0"
        Me.lblOctet1023In0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet1023In0.TabIndex = 619
        Me.lblOctet1023In0.Text = "512 - 1023 Bytes"
        Me.lblOctet1023In0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet1023In0.valrevexDpName = "Octet1023In"
        Me.lblOctet1023In0.valrevexGrpIndex = 6
        '
        'lblOctet511In0
        '
        Me.lblOctet511In0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet511In0.Location = New System.Drawing.Point(13, 119)
        Me.lblOctet511In0.Name = "lblOctet511In0"
        Me.lblOctet511In0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet511In0.TabIndex = 618
        Me.lblOctet511In0.Text = "256 - 511 Bytes"
        Me.lblOctet511In0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet511In0.valrevexDpName = "Octet511In"
        Me.lblOctet511In0.valrevexGrpIndex = 6
        '
        'lblOctet255In0
        '
        Me.lblOctet255In0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet255In0.Location = New System.Drawing.Point(13, 104)
        Me.lblOctet255In0.Name = "lblOctet255In0"
        Me.lblOctet255In0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet255In0.TabIndex = 617
        Me.lblOctet255In0.Text = "128 - 255 Bytes"
        Me.lblOctet255In0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet255In0.valrevexDpName = "Octet255In"
        Me.lblOctet255In0.valrevexGrpIndex = 6
        '
        'lblOctet127In0
        '
        Me.lblOctet127In0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet127In0.Location = New System.Drawing.Point(13, 89)
        Me.lblOctet127In0.Name = "lblOctet127In0"
        Me.lblOctet127In0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet127In0.TabIndex = 616
        Me.lblOctet127In0.Text = "65 - 127 Bytes"
        Me.lblOctet127In0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet127In0.valrevexDpName = "Octet127In"
        Me.lblOctet127In0.valrevexGrpIndex = 6
        '
        'lblOctet64In0
        '
        Me.lblOctet64In0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet64In0.Location = New System.Drawing.Point(8, 74)
        Me.lblOctet64In0.Name = "lblOctet64In0"
        Me.lblOctet64In0.Size = New System.Drawing.Size(110, 15)
        Me.lblOctet64In0.TabIndex = 615
        Me.lblOctet64In0.Text = "Length: 64 Bytes"
        Me.lblOctet64In0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet64In0.valrevexDpName = "Octet64In"
        Me.lblOctet64In0.valrevexGrpIndex = 6
        '
        'lblMulticastIn0
        '
        Me.lblMulticastIn0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulticastIn0.Location = New System.Drawing.Point(40, 44)
        Me.lblMulticastIn0.Name = "lblMulticastIn0"
        Me.lblMulticastIn0.Size = New System.Drawing.Size(74, 15)
        Me.lblMulticastIn0.TabIndex = 608
        Me.lblMulticastIn0.Text = "Multicast"
        Me.lblMulticastIn0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMulticastIn0.valrevexDpName = "MulticastIn"
        Me.lblMulticastIn0.valrevexGrpIndex = 6
        '
        'lblBroadcastIn0
        '
        Me.lblBroadcastIn0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBroadcastIn0.Location = New System.Drawing.Point(40, 29)
        Me.lblBroadcastIn0.Name = "lblBroadcastIn0"
        Me.lblBroadcastIn0.Size = New System.Drawing.Size(74, 15)
        Me.lblBroadcastIn0.TabIndex = 607
        Me.lblBroadcastIn0.Text = "Broadcast"
        Me.lblBroadcastIn0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBroadcastIn0.valrevexDpName = "BroadcastIn"
        Me.lblBroadcastIn0.valrevexGrpIndex = 6
        '
        'lblDiscardIn0
        '
        Me.lblDiscardIn0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscardIn0.Location = New System.Drawing.Point(40, 59)
        Me.lblDiscardIn0.Name = "lblDiscardIn0"
        Me.lblDiscardIn0.Size = New System.Drawing.Size(74, 15)
        Me.lblDiscardIn0.TabIndex = 606
        Me.lblDiscardIn0.Text = "Discarded"
        Me.lblDiscardIn0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDiscardIn0.valrevexDpName = "LostIn"
        Me.lblDiscardIn0.valrevexGrpIndex = 6
        '
        'lblPktsIn0
        '
        Me.lblPktsIn0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPktsIn0.Location = New System.Drawing.Point(8, 14)
        Me.lblPktsIn0.Name = "lblPktsIn0"
        Me.lblPktsIn0.Size = New System.Drawing.Size(110, 15)
        Me.lblPktsIn0.TabIndex = 603
        Me.lblPktsIn0.Text = "Frames - Total"
        Me.lblPktsIn0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPktsIn0.valrevexDpName = "PacketsIn"
        Me.lblPktsIn0.valrevexGrpIndex = 6
        '
        'lblOctetsIn0
        '
        Me.lblOctetsIn0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetsIn0.Location = New System.Drawing.Point(8, 164)
        Me.lblOctetsIn0.Name = "lblOctetsIn0"
        Me.lblOctetsIn0.Size = New System.Drawing.Size(110, 15)
        Me.lblOctetsIn0.TabIndex = 601
        Me.lblOctetsIn0.Text = "Bytes - Total"
        Me.lblOctetsIn0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctetsIn0.valrevexDpName = "OctetsIn"
        Me.lblOctetsIn0.valrevexGrpIndex = 6
        '
        'OctetMaxIn0
        '
        Me.OctetMaxIn0.BackColor = System.Drawing.SystemColors.Control
        Me.OctetMaxIn0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetMaxIn0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetMaxIn0.ForeColor = System.Drawing.Color.Black
        Me.OctetMaxIn0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.OctetMaxIn0.Location = New System.Drawing.Point(119, 149)
        Me.OctetMaxIn0.Name = "OctetMaxIn0"
        Me.OctetMaxIn0.Size = New System.Drawing.Size(80, 15)
        Me.OctetMaxIn0.TabIndex = 501
        Me.OctetMaxIn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OctetMaxIn0.valrevexDisableBackColor = False
        Me.OctetMaxIn0.valrevexDisableText = False
        Me.OctetMaxIn0.valrevexDpName = "OctetMaxIn"
        Me.OctetMaxIn0.valrevexGrpIndex = 6
        '
        'Octet1023In0
        '
        Me.Octet1023In0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet1023In0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet1023In0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet1023In0.ForeColor = System.Drawing.Color.Black
        Me.Octet1023In0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Octet1023In0.Location = New System.Drawing.Point(119, 134)
        Me.Octet1023In0.Name = "Octet1023In0"
        Me.Octet1023In0.Size = New System.Drawing.Size(80, 15)
        Me.Octet1023In0.TabIndex = 500
        Me.Octet1023In0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet1023In0.valrevexDisableBackColor = False
        Me.Octet1023In0.valrevexDisableText = False
        Me.Octet1023In0.valrevexDpName = "Octet1023In"
        Me.Octet1023In0.valrevexGrpIndex = 6
        '
        'Octet511In0
        '
        Me.Octet511In0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet511In0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet511In0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet511In0.ForeColor = System.Drawing.Color.Black
        Me.Octet511In0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Octet511In0.Location = New System.Drawing.Point(119, 119)
        Me.Octet511In0.Name = "Octet511In0"
        Me.Octet511In0.Size = New System.Drawing.Size(80, 15)
        Me.Octet511In0.TabIndex = 499
        Me.Octet511In0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet511In0.valrevexDisableBackColor = False
        Me.Octet511In0.valrevexDisableText = False
        Me.Octet511In0.valrevexDpName = "Octet511In"
        Me.Octet511In0.valrevexGrpIndex = 6
        '
        'Octet255In0
        '
        Me.Octet255In0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet255In0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet255In0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet255In0.ForeColor = System.Drawing.Color.Black
        Me.Octet255In0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Octet255In0.Location = New System.Drawing.Point(119, 104)
        Me.Octet255In0.Name = "Octet255In0"
        Me.Octet255In0.Size = New System.Drawing.Size(80, 15)
        Me.Octet255In0.TabIndex = 498
        Me.Octet255In0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet255In0.valrevexDisableBackColor = False
        Me.Octet255In0.valrevexDisableText = False
        Me.Octet255In0.valrevexDpName = "Octet255In"
        Me.Octet255In0.valrevexGrpIndex = 6
        '
        'Octet127In0
        '
        Me.Octet127In0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet127In0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet127In0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet127In0.ForeColor = System.Drawing.Color.Black
        Me.Octet127In0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Octet127In0.Location = New System.Drawing.Point(119, 89)
        Me.Octet127In0.Name = "Octet127In0"
        Me.Octet127In0.Size = New System.Drawing.Size(80, 15)
        Me.Octet127In0.TabIndex = 497
        Me.Octet127In0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet127In0.valrevexDisableBackColor = False
        Me.Octet127In0.valrevexDisableText = False
        Me.Octet127In0.valrevexDpName = "Octet127In"
        Me.Octet127In0.valrevexGrpIndex = 6
        '
        'Octet64In0
        '
        Me.Octet64In0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet64In0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet64In0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet64In0.ForeColor = System.Drawing.Color.Black
        Me.Octet64In0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.Octet64In0.Location = New System.Drawing.Point(119, 74)
        Me.Octet64In0.Name = "Octet64In0"
        Me.Octet64In0.Size = New System.Drawing.Size(80, 15)
        Me.Octet64In0.TabIndex = 496
        Me.Octet64In0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet64In0.valrevexDisableBackColor = False
        Me.Octet64In0.valrevexDisableText = False
        Me.Octet64In0.valrevexDpName = "Octet64In"
        Me.Octet64In0.valrevexGrpIndex = 6
        '
        'MulticastIn0
        '
        Me.MulticastIn0.BackColor = System.Drawing.SystemColors.Control
        Me.MulticastIn0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MulticastIn0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MulticastIn0.ForeColor = System.Drawing.Color.Black
        Me.MulticastIn0.FormatToType = valrevexControls.valrevexLabel.FormatType.None
        Me.MulticastIn0.Location = New System.Drawing.Point(119, 44)
        Me.MulticastIn0.Name = "MulticastIn0"
        Me.MulticastIn0.Size = New System.Drawing.Size(80, 15)
        Me.MulticastIn0.TabIndex = 489
        Me.MulticastIn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MulticastIn0.valrevexDisableBackColor = False
        Me.MulticastIn0.valrevexDisableText = False
        Me.MulticastIn0.valrevexDpName = "MulticastIn"
        Me.MulticastIn0.valrevexGrpIndex = 6
        '
        'BroadcastIn0
        '
        Me.BroadcastIn0.BackColor = System.Drawing.SystemColors.Control
        Me.BroadcastIn0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
