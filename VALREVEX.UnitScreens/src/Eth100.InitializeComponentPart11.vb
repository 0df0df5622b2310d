Partial Public Class Eth100
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eth100))
        Me.BroadcastIn0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BroadcastIn0.ForeColor = System.Drawing.Color.Black
        Me.BroadcastIn0.FormatToType = valrevexLabel.FormatType.None
        Me.BroadcastIn0.Location = New System.Drawing.Point(119, 29)
        Me.BroadcastIn0.Name = "BroadcastIn0"
        Me.BroadcastIn0.Size = New System.Drawing.Size(80, 15)
        Me.BroadcastIn0.TabIndex = 488
        Me.BroadcastIn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BroadcastIn0.valrevexDisableBackColor = False
        Me.BroadcastIn0.valrevexDisableText = False
        Me.BroadcastIn0.valrevexDpName = "BroadcastIn"
        Me.BroadcastIn0.valrevexGrpIndex = 6
        Me.DiscardsIn0.BackColor = System.Drawing.SystemColors.Control
        Me.DiscardsIn0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscardsIn0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscardsIn0.ForeColor = System.Drawing.Color.Black
        Me.DiscardsIn0.FormatToType = valrevexLabel.FormatType.None
        Me.DiscardsIn0.Location = New System.Drawing.Point(119, 59)
        Me.DiscardsIn0.Name = "DiscardsIn0"
        Me.DiscardsIn0.Size = New System.Drawing.Size(80, 15)
        Me.DiscardsIn0.TabIndex = 487
        Me.DiscardsIn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DiscardsIn0.valrevexDisableBackColor = False
        Me.DiscardsIn0.valrevexDisableText = False
        Me.DiscardsIn0.valrevexDpName = "LostIn"
        Me.DiscardsIn0.valrevexGrpIndex = 6
        Me.PktsIn0.BackColor = System.Drawing.SystemColors.Control
        Me.PktsIn0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PktsIn0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PktsIn0.ForeColor = System.Drawing.Color.Black
        Me.PktsIn0.FormatToType = valrevexLabel.FormatType.None
        Me.PktsIn0.Location = New System.Drawing.Point(119, 14)
        Me.PktsIn0.Name = "PktsIn0"
        Me.PktsIn0.Size = New System.Drawing.Size(80, 15)
        Me.PktsIn0.TabIndex = 484
        Me.PktsIn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PktsIn0.valrevexDisableBackColor = False
        Me.PktsIn0.valrevexDisableText = False
        Me.PktsIn0.valrevexDpName = "PacketsIn"
        Me.PktsIn0.valrevexGrpIndex = 6
        Me.OctetsIn0.BackColor = System.Drawing.SystemColors.Control
        Me.OctetsIn0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetsIn0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetsIn0.ForeColor = System.Drawing.Color.Black
        Me.OctetsIn0.FormatToType = valrevexLabel.FormatType.None
        Me.OctetsIn0.Location = New System.Drawing.Point(119, 164)
        Me.OctetsIn0.Name = "OctetsIn0"
        Me.OctetsIn0.Size = New System.Drawing.Size(80, 15)
        Me.OctetsIn0.TabIndex = 482
        Me.OctetsIn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OctetsIn0.valrevexDisableBackColor = False
        Me.OctetsIn0.valrevexDisableText = False
        Me.OctetsIn0.valrevexDpName = "OctetsIn"
        Me.OctetsIn0.valrevexGrpIndex = 6
        Me.grbStatsOut0.Controls.Add(Me.Octet511Out0)
        Me.grbStatsOut0.Controls.Add(Me.lblOctet64Out0)
        Me.grbStatsOut0.Controls.Add(Me.Octet1023Out0)
        Me.grbStatsOut0.Controls.Add(Me.Octet64Out0)
        Me.grbStatsOut0.Controls.Add(Me.Octet255Out0)
        Me.grbStatsOut0.Controls.Add(Me.Octet127Out0)
        Me.grbStatsOut0.Controls.Add(Me.OctetMaxOut0)
        Me.grbStatsOut0.Controls.Add(Me.lblBroadcastOut0)
        Me.grbStatsOut0.Controls.Add(Me.lblDiscardOut0)
        Me.grbStatsOut0.Controls.Add(Me.lblPktsOut0)
        Me.grbStatsOut0.Controls.Add(Me.lblOctetsOut0)
        Me.grbStatsOut0.Controls.Add(Me.BroadcastOut0)
        Me.grbStatsOut0.Controls.Add(Me.DiscardsOut0)
        Me.grbStatsOut0.Controls.Add(Me.PktsOut0)
        Me.grbStatsOut0.Controls.Add(Me.OctetsOut0)
        Me.grbStatsOut0.Controls.Add(Me.lblMulticastOut0)
        Me.grbStatsOut0.Controls.Add(Me.MulticastOut0)
        Me.grbStatsOut0.Controls.Add(Me.lblOctet511Out0)
        Me.grbStatsOut0.Controls.Add(Me.lblOctet1023Out0)
        Me.grbStatsOut0.Controls.Add(Me.lblOctet255Out0)
        Me.grbStatsOut0.Controls.Add(Me.lblOctetMaxOut0)
        Me.grbStatsOut0.Controls.Add(Me.lblOctet127Out0)
        Me.grbStatsOut0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbStatsOut0.Location = New System.Drawing.Point(281, 185)
        Me.grbStatsOut0.Name = "grbStatsOut0"
        Me.grbStatsOut0.Size = New System.Drawing.Size(207, 182)
        Me.grbStatsOut0.TabIndex = 104
        Me.grbStatsOut0.TabStop = False
        Me.grbStatsOut0.Text = "Port 1 Output Frame Stats"
        Me.Octet511Out0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet511Out0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet511Out0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet511Out0.ForeColor = System.Drawing.Color.Black
        Me.Octet511Out0.FormatToType = valrevexLabel.FormatType.None
        Me.Octet511Out0.Location = New System.Drawing.Point(119, 119)
        Me.Octet511Out0.Name = "Octet511Out0"
        Me.Octet511Out0.Size = New System.Drawing.Size(80, 15)
        Me.Octet511Out0.TabIndex = 644
        Me.Octet511Out0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet511Out0.valrevexDisableBackColor = False
        Me.Octet511Out0.valrevexDisableText = False
        Me.Octet511Out0.valrevexDpName = "Octet511Out"
        Me.Octet511Out0.valrevexGrpIndex = 6
        Me.lblOctet64Out0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet64Out0.Location = New System.Drawing.Point(8, 74)
        Me.lblOctet64Out0.Name = "lblOctet64Out0"
        Me.lblOctet64Out0.Size = New System.Drawing.Size(110, 15)
        Me.lblOctet64Out0.TabIndex = 642
        Me.lblOctet64Out0.Text = "Length: 64 Bytes"
        Me.lblOctet64Out0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet64Out0.valrevexDpName = "Octet64Out"
        Me.lblOctet64Out0.valrevexGrpIndex = 6
        Me.Octet1023Out0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet1023Out0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet1023Out0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet1023Out0.ForeColor = System.Drawing.Color.Black
        Me.Octet1023Out0.FormatToType = valrevexLabel.FormatType.None
        Me.Octet1023Out0.Location = New System.Drawing.Point(119, 134)
        Me.Octet1023Out0.Name = "Octet1023Out0"
        Me.Octet1023Out0.Size = New System.Drawing.Size(80, 15)
        Me.Octet1023Out0.TabIndex = 638
        Me.Octet1023Out0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet1023Out0.valrevexDisableBackColor = False
        Me.Octet1023Out0.valrevexDisableText = False
        Me.Octet1023Out0.valrevexDpName = "Octet1023Out"
        Me.Octet1023Out0.valrevexGrpIndex = 6
        Me.Octet64Out0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet64Out0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet64Out0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet64Out0.ForeColor = System.Drawing.Color.Black
        Me.Octet64Out0.FormatToType = valrevexLabel.FormatType.None
        Me.Octet64Out0.Location = New System.Drawing.Point(119, 74)
        Me.Octet64Out0.Name = "Octet64Out0"
        Me.Octet64Out0.Size = New System.Drawing.Size(80, 15)
        Me.Octet64Out0.TabIndex = 637
        Me.Octet64Out0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet64Out0.valrevexDisableBackColor = False
        Me.Octet64Out0.valrevexDisableText = False
        Me.Octet64Out0.valrevexDpName = "Octet64Out"
        Me.Octet64Out0.valrevexGrpIndex = 6
        Me.Octet255Out0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet255Out0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet255Out0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet255Out0.ForeColor = System.Drawing.Color.Black
        Me.Octet255Out0.FormatToType = valrevexLabel.FormatType.None
        Me.Octet255Out0.Location = New System.Drawing.Point(119, 104)
        Me.Octet255Out0.Name = "Octet255Out0"
        Me.Octet255Out0.Size = New System.Drawing.Size(80, 15)
        Me.Octet255Out0.TabIndex = 636
        Me.Octet255Out0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet255Out0.valrevexDisableBackColor = False
        Me.Octet255Out0.valrevexDisableText = False
        Me.Octet255Out0.valrevexDpName = "Octet255Out"
        Me.Octet255Out0.valrevexGrpIndex = 6
        Me.Octet127Out0.BackColor = System.Drawing.SystemColors.Control
        Me.Octet127Out0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Octet127Out0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Octet127Out0.ForeColor = System.Drawing.Color.Black
        Me.Octet127Out0.FormatToType = valrevexLabel.FormatType.None
        Me.Octet127Out0.Location = New System.Drawing.Point(119, 89)
        Me.Octet127Out0.Name = "Octet127Out0"
        Me.Octet127Out0.Size = New System.Drawing.Size(80, 15)
        Me.Octet127Out0.TabIndex = 635
        Me.Octet127Out0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Octet127Out0.valrevexDisableBackColor = False
        Me.Octet127Out0.valrevexDisableText = False
        Me.Octet127Out0.valrevexDpName = "Octet127Out"
        Me.Octet127Out0.valrevexGrpIndex = 6
        Me.OctetMaxOut0.BackColor = System.Drawing.SystemColors.Control
        Me.OctetMaxOut0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetMaxOut0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetMaxOut0.ForeColor = System.Drawing.Color.Black
        Me.OctetMaxOut0.FormatToType = valrevexLabel.FormatType.None
        Me.OctetMaxOut0.Location = New System.Drawing.Point(119, 149)
        Me.OctetMaxOut0.Name = "OctetMaxOut0"
        Me.OctetMaxOut0.Size = New System.Drawing.Size(80, 15)
        Me.OctetMaxOut0.TabIndex = 634
        Me.OctetMaxOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OctetMaxOut0.valrevexDisableBackColor = False
        Me.OctetMaxOut0.valrevexDisableText = False
        Me.OctetMaxOut0.valrevexDpName = "OctetMaxOut"
        Me.OctetMaxOut0.valrevexGrpIndex = 6
        Me.lblBroadcastOut0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBroadcastOut0.Location = New System.Drawing.Point(40, 29)
        Me.lblBroadcastOut0.Name = "lblBroadcastOut0"
        Me.lblBroadcastOut0.Size = New System.Drawing.Size(74, 15)
        Me.lblBroadcastOut0.TabIndex = 632
        Me.lblBroadcastOut0.Text = "Broadcast"
        Me.lblBroadcastOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBroadcastOut0.valrevexDpName = "BroadcastOut"
        Me.lblBroadcastOut0.valrevexGrpIndex = 6
        Me.lblDiscardOut0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscardOut0.Location = New System.Drawing.Point(40, 59)
        Me.lblDiscardOut0.Name = "lblDiscardOut0"
        Me.lblDiscardOut0.Size = New System.Drawing.Size(74, 15)
        Me.lblDiscardOut0.TabIndex = 631
        Me.lblDiscardOut0.Text = "Discarded"
        Me.lblDiscardOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDiscardOut0.valrevexDpName = "LostOut"
        Me.lblDiscardOut0.valrevexGrpIndex = 6
        Me.lblPktsOut0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPktsOut0.Location = New System.Drawing.Point(8, 14)
        Me.lblPktsOut0.Name = "lblPktsOut0"
        Me.lblPktsOut0.Size = New System.Drawing.Size(110, 15)
        Me.lblPktsOut0.TabIndex = 630
        Me.lblPktsOut0.Text = "Frames - Total"
        Me.lblPktsOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPktsOut0.valrevexDpName = "PacketsOut"
        Me.lblPktsOut0.valrevexGrpIndex = 6
        Me.lblOctetsOut0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetsOut0.Location = New System.Drawing.Point(8, 164)
        Me.lblOctetsOut0.Name = "lblOctetsOut0"
        Me.lblOctetsOut0.Size = New System.Drawing.Size(110, 15)
        Me.lblOctetsOut0.TabIndex = 629
        Me.lblOctetsOut0.Text = "Bytes - Total"
        Me.lblOctetsOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctetsOut0.valrevexDpName = "OctetsOut"
        Me.lblOctetsOut0.valrevexGrpIndex = 6
        Me.BroadcastOut0.BackColor = System.Drawing.SystemColors.Control
        Me.BroadcastOut0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BroadcastOut0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BroadcastOut0.ForeColor = System.Drawing.Color.Black
        Me.BroadcastOut0.FormatToType = valrevexLabel.FormatType.None
        Me.BroadcastOut0.Location = New System.Drawing.Point(119, 29)
        Me.BroadcastOut0.Name = "BroadcastOut0"
        Me.BroadcastOut0.Size = New System.Drawing.Size(80, 15)
        Me.BroadcastOut0.TabIndex = 627
        Me.BroadcastOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BroadcastOut0.valrevexDisableBackColor = False
        Me.BroadcastOut0.valrevexDisableText = False
        Me.BroadcastOut0.valrevexDpName = "BroadcastOut"
        Me.BroadcastOut0.valrevexGrpIndex = 6
        Me.DiscardsOut0.BackColor = System.Drawing.SystemColors.Control
        Me.DiscardsOut0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscardsOut0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscardsOut0.ForeColor = System.Drawing.Color.Black
        Me.DiscardsOut0.FormatToType = valrevexLabel.FormatType.None
        Me.DiscardsOut0.Location = New System.Drawing.Point(119, 59)
        Me.DiscardsOut0.Name = "DiscardsOut0"
        Me.DiscardsOut0.Size = New System.Drawing.Size(80, 15)
        Me.DiscardsOut0.TabIndex = 626
        Me.DiscardsOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DiscardsOut0.valrevexDisableBackColor = False
        Me.DiscardsOut0.valrevexDisableText = False
        Me.DiscardsOut0.valrevexDpName = "LostOut"
        Me.DiscardsOut0.valrevexGrpIndex = 6
        Me.PktsOut0.BackColor = System.Drawing.SystemColors.Control
        Me.PktsOut0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PktsOut0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PktsOut0.ForeColor = System.Drawing.Color.Black
        Me.PktsOut0.FormatToType = valrevexLabel.FormatType.None
        Me.PktsOut0.Location = New System.Drawing.Point(119, 14)
        Me.PktsOut0.Name = "PktsOut0"
        Me.PktsOut0.Size = New System.Drawing.Size(80, 15)
        Me.PktsOut0.TabIndex = 625
        Me.PktsOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PktsOut0.valrevexDisableBackColor = False
        Me.PktsOut0.valrevexDisableText = False
        Me.PktsOut0.valrevexDpName = "PacketsOut"
        Me.PktsOut0.valrevexGrpIndex = 6
        Me.OctetsOut0.BackColor = System.Drawing.SystemColors.Control
        Me.OctetsOut0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OctetsOut0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OctetsOut0.ForeColor = System.Drawing.Color.Black
        Me.OctetsOut0.FormatToType = valrevexLabel.FormatType.None
        Me.OctetsOut0.Location = New System.Drawing.Point(119, 164)
        Me.OctetsOut0.Name = "OctetsOut0"
        Me.OctetsOut0.Size = New System.Drawing.Size(80, 15)
        Me.OctetsOut0.TabIndex = 624
        Me.OctetsOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OctetsOut0.valrevexDisableBackColor = False
        Me.OctetsOut0.valrevexDisableText = False
        Me.OctetsOut0.valrevexDpName = "OctetsOut"
        Me.OctetsOut0.valrevexGrpIndex = 6
        Me.lblMulticastOut0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulticastOut0.Location = New System.Drawing.Point(40, 44)
        Me.lblMulticastOut0.Name = "lblMulticastOut0"
        Me.lblMulticastOut0.Size = New System.Drawing.Size(74, 15)
        Me.lblMulticastOut0.TabIndex = 633
        Me.lblMulticastOut0.Text = "Multicast"
        Me.lblMulticastOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMulticastOut0.valrevexDpName = "MulticastOut"
        Me.lblMulticastOut0.valrevexGrpIndex = 6
        Me.MulticastOut0.BackColor = System.Drawing.SystemColors.Control
        Me.MulticastOut0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MulticastOut0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MulticastOut0.ForeColor = System.Drawing.Color.Black
        Me.MulticastOut0.FormatToType = valrevexLabel.FormatType.None
        Me.MulticastOut0.Location = New System.Drawing.Point(119, 44)
        Me.MulticastOut0.Name = "MulticastOut0"
        Me.MulticastOut0.Size = New System.Drawing.Size(80, 15)
        Me.MulticastOut0.TabIndex = 628
        Me.MulticastOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MulticastOut0.valrevexDisableBackColor = False
        Me.MulticastOut0.valrevexDisableText = False
        Me.MulticastOut0.valrevexDpName = "MulticastOut"
        Me.MulticastOut0.valrevexGrpIndex = 6
        Me.lblOctet511Out0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet511Out0.Location = New System.Drawing.Point(13, 119)
        Me.lblOctet511Out0.Name = "lblOctet511Out0"
        Me.lblOctet511Out0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet511Out0.TabIndex = 645
        Me.lblOctet511Out0.Text = "256 - 511 Bytes"
        Me.lblOctet511Out0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet511Out0.valrevexDpName = "Octet511Out"
        Me.lblOctet511Out0.valrevexGrpIndex = 6
        Me.lblOctet1023Out0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet1023Out0.Location = New System.Drawing.Point(13, 134)
        Me.lblOctet1023Out0.Name = "lblOctet1023Out0"
        Me.lblOctet1023Out0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet1023Out0.TabIndex = 643
        Me.lblOctet1023Out0.Text = "512 - 1023 Bytes"
        Me.lblOctet1023Out0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet1023Out0.valrevexDpName = "Octet1023Out"
        Me.lblOctet1023Out0.valrevexGrpIndex = 6
        Me.lblOctet255Out0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet255Out0.Location = New System.Drawing.Point(13, 104)
        Me.lblOctet255Out0.Name = "lblOctet255Out0"
        Me.lblOctet255Out0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet255Out0.TabIndex = 641
        Me.lblOctet255Out0.Text = "128 - 255 Bytes"
        Me.lblOctet255Out0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet255Out0.valrevexDpName = "Octet255Out"
        Me.lblOctet255Out0.valrevexGrpIndex = 6
        Me.lblOctetMaxOut0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctetMaxOut0.Location = New System.Drawing.Point(13, 149)
        Me.lblOctetMaxOut0.Name = "lblOctetMaxOut0"
        Me.lblOctetMaxOut0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctetMaxOut0.TabIndex = 639
        Me.lblOctetMaxOut0.Text = "1024 - 1536 Bytes"
        Me.lblOctetMaxOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctetMaxOut0.valrevexDpName = "OctetMaxOut"
        Me.lblOctetMaxOut0.valrevexGrpIndex = 6
        Me.lblOctet127Out0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOctet127Out0.Location = New System.Drawing.Point(13, 89)
        Me.lblOctet127Out0.Name = "lblOctet127Out0"
        Me.lblOctet127Out0.Size = New System.Drawing.Size(106, 15)
        Me.lblOctet127Out0.TabIndex = 640
        Me.lblOctet127Out0.Text = "65 - 127 Bytes"
        Me.lblOctet127Out0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOctet127Out0.valrevexDpName = "Octet127Out"
        Me.lblOctet127Out0.valrevexGrpIndex = 6
        Me.Multi.Image = CType(resources.GetObject("Multi.Image"), System.Drawing.Image)
        Me.Multi.Location = New System.Drawing.Point(105, 174)
        Me.Multi.Name = "Multi"
        Me.Multi.Size = New System.Drawing.Size(136, 176)
        Me.Multi.TabIndex = 106
        Me.Multi.TabStop = False
        Me.TabTraffPass.Controls.Add(Me.grbTrafficPassed)
        Me.TabTraffPass.Location = New System.Drawing.Point(4, 23)
        Me.TabTraffPass.Name = "TabTraffPass"
        Me.TabTraffPass.Size = New System.Drawing.Size(493, 369)
        Me.TabTraffPass.TabIndex = 10
        Me.TabTraffPass.Text = "Passed"
        Me.grbTrafficPassed.Controls.Add(Me.ValrevexQTraffPassed1)
        Me.grbTrafficPassed.Controls.Add(Me.clrQueueCounts)
        Me.grbTrafficPassed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTrafficPassed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTrafficPassed.Location = New System.Drawing.Point(2, 1)
        Me.grbTrafficPassed.Name = "grbTrafficPassed"
        Me.grbTrafficPassed.Size = New System.Drawing.Size(489, 327)
        Me.grbTrafficPassed.TabIndex = 345
        Me.grbTrafficPassed.TabStop = False
        Me.grbTrafficPassed.Text = "Traffic Passed"
        Me.ValrevexQTraffPassed1.Location = New System.Drawing.Point(0, 12)
        Me.ValrevexQTraffPassed1.Name = "ValrevexQTraffPassed1"
        Me.ValrevexQTraffPassed1.Size = New System.Drawing.Size(487, 289)
        Me.ValrevexQTraffPassed1.TabIndex = 678
        Me.ValrevexQTraffPassed1.valrevexDisableText = False
        Me.ValrevexQTraffPassed1.valrevexGrpIndex = 16
        Me.ValrevexQTraffPassed1.valrevexShowLeft = True
        Me.ValrevexQTraffPassed1.valrevexShowRight = True
        Me.clrQueueCounts.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrQueueCounts.BackColor = System.Drawing.SystemColors.Control
        Me.clrQueueCounts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrQueueCounts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrQueueCounts.ForeColor = System.Drawing.Color.Black
        Me.clrQueueCounts.Location = New System.Drawing.Point(220, 302)
        Me.clrQueueCounts.Name = "clrQueueCounts"
        Me.clrQueueCounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrQueueCounts.Size = New System.Drawing.Size(132, 21)
        Me.clrQueueCounts.TabIndex = 677
        Me.clrQueueCounts.Text = "Clear Queue Counts"
        Me.clrQueueCounts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrQueueCounts.UseVisualStyleBackColor = False
        Me.clrQueueCounts.valrevexDisableBackColor = False
        Me.clrQueueCounts.valrevexDisableText = False
        Me.clrQueueCounts.valrevexDpName = "clrQueueCounts"
        Me.clrQueueCounts.valrevexGrpIndex = 18
        Me.TabTraffLost.BackColor = System.Drawing.SystemColors.Control
        Me.TabTraffLost.Controls.Add(Me.grpTrafficLost)
        Me.TabTraffLost.Location = New System.Drawing.Point(4, 23)
        Me.TabTraffLost.Name = "TabTraffLost"
        Me.TabTraffLost.Size = New System.Drawing.Size(493, 369)
        Me.TabTraffLost.TabIndex = 11
        Me.TabTraffLost.Text = "Lost"
        Me.grpTrafficLost.Controls.Add(Me.ValrevexQTraffLost1)
        Me.grpTrafficLost.Controls.Add(Me.clrQueueCounts1)
        Me.grpTrafficLost.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpTrafficLost.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grpTrafficLost.Location = New System.Drawing.Point(2, 1)
        Me.grpTrafficLost.Name = "grpTrafficLost"
        Me.grpTrafficLost.Size = New System.Drawing.Size(408, 329)
        Me.grpTrafficLost.TabIndex = 346
        Me.grpTrafficLost.TabStop = False
        Me.grpTrafficLost.Text = "Traffic Lost"
        Me.ValrevexQTraffLost1.Location = New System.Drawing.Point(2, 12)
        Me.ValrevexQTraffLost1.Name = "ValrevexQTraffLost1"
        Me.ValrevexQTraffLost1.Size = New System.Drawing.Size(400, 290)
        Me.ValrevexQTraffLost1.TabIndex = 732
        Me.ValrevexQTraffLost1.valrevexDisableText = False
        Me.ValrevexQTraffLost1.valrevexGrpIndex = 17
        Me.ValrevexQTraffLost1.valrevexShowLeft = True
        Me.ValrevexQTraffLost1.valrevexShowRight = True
        Me.clrQueueCounts1.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrQueueCounts1.BackColor = System.Drawing.SystemColors.Control
        Me.clrQueueCounts1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrQueueCounts1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrQueueCounts1.ForeColor = System.Drawing.Color.Black
        Me.clrQueueCounts1.Location = New System.Drawing.Point(188, 303)
        Me.clrQueueCounts1.Name = "clrQueueCounts1"
        Me.clrQueueCounts1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrQueueCounts1.Size = New System.Drawing.Size(124, 21)
        Me.clrQueueCounts1.TabIndex = 731
        Me.clrQueueCounts1.Text = "Clear Queue Counts"
        Me.clrQueueCounts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrQueueCounts1.UseVisualStyleBackColor = False
        Me.clrQueueCounts1.valrevexDisableBackColor = False
        Me.clrQueueCounts1.valrevexDisableText = False
        Me.clrQueueCounts1.valrevexDpName = "clrQueueCounts"
        Me.clrQueueCounts1.valrevexGrpIndex = 18
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.lblPort0MII.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblPort0MII.Controls.Add(Me.cmdPreset)
        Me.lblPort0MII.Controls.Add(Me.Label2)
        Me.lblPort0MII.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort0MII.Location = New System.Drawing.Point(50, 135)
        Me.lblPort0MII.Name = "lblPort0MII"
        Me.lblPort0MII.Size = New System.Drawing.Size(400, 200)
        Me.lblPort0MII.TabIndex = 513
        Me.lblPort0MII.Visible = False
        Me.cmdPreset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPreset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreset.Location = New System.Drawing.Point(163, 104)
        Me.cmdPreset.Name = "cmdPreset"
        Me.cmdPreset.Size = New System.Drawing.Size(75, 23)
        Me.cmdPreset.TabIndex = 1
        Me.cmdPreset.Text = "OK"
        Me.cmdPreset.UseVisualStyleBackColor = False
        Me.Label2.Location = New System.Drawing.Point(120, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Presetting MII port 0"
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.lblPort0MII)
        Me.Name = "Eth100"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblPort0MII, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabEt100Main.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbPaddleboard.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbRingMonitor.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSetup.ResumeLayout(False)
        Me.grbPorts.ResumeLayout(False)
        Me.TabLine.ResumeLayout(False)
        Me.grbLineRight.ResumeLayout(False)
        Me.grbLineLeft.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabMacTable.ResumeLayout(False)
        Me.grbLanMacTable.ResumeLayout(False)
        Me.grbWanMacTable.ResumeLayout(False)
        Me.TabEther.ResumeLayout(False)
        Me.grbEther.ResumeLayout(False)
        Me.grbEtherPort0.ResumeLayout(False)
        Me.TabDetails.ResumeLayout(False)
        Me.grbPortStatus.ResumeLayout(False)
        Me.grbRateLimit.ResumeLayout(False)
        Me.grbPriorityAlg.ResumeLayout(False)
        Me.grbQVLanStaticMembers.ResumeLayout(False)
        Me.grbPortConfig.ResumeLayout(False)
        Me.grbPortSel1.ResumeLayout(False)
        Me.grbSfpStatus.ResumeLayout(False)
        Me.TabPortStats.ResumeLayout(False)
        Me.grbPortSel.ResumeLayout(False)
        Me.grbFrameCounts0.ResumeLayout(False)
        Me.grbPortConfig01.ResumeLayout(False)
        Me.grbStatsIn0.ResumeLayout(False)
        Me.grbStatsOut0.ResumeLayout(False)
        CType(Me.Multi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabTraffPass.ResumeLayout(False)
        Me.grbTrafficPassed.ResumeLayout(False)
        Me.TabTraffLost.ResumeLayout(False)
        Me.grpTrafficLost.ResumeLayout(False)
        Me.lblPort0MII.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
