Partial Public Class SERV2S
    Inherits UnitBaseControl

#Region "Windows Form Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        '
        'MntTieSRcvErrors
        '
        Me.MntTieSRcvErrors.valrevexGrpIndex = 2
        '
        'MntTieSRcvPackets
        '
        Me.MntTieSRcvPackets.BackColor = System.Drawing.SystemColors.Control
        Me.MntTieSRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntTieSRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntTieSRcvPackets.ForeColor = System.Drawing.Color.Black
        Me.MntTieSRcvPackets.FormatToType = valrevexLabel.FormatType.Int
        Me.MntTieSRcvPackets.Location = New System.Drawing.Point(332, 44)
        Me.MntTieSRcvPackets.Name = "MntTieSRcvPackets"
        Me.MntTieSRcvPackets.Size = New System.Drawing.Size(76, 21)
        Me.MntTieSRcvPackets.TabIndex = 68
        Me.MntTieSRcvPackets.Text = "-"
        Me.MntTieSRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntTieSRcvPackets.valrevexDisableBackColor = False
        Me.MntTieSRcvPackets.valrevexDisableText = False
        Me.MntTieSRcvPackets.valrevexDpName = "Maintenance NMS Tie Slave Received Packets"
        Me.MntTieSRcvPackets.valrevexGrpIndex = 2
        '
        'lblMntTieM
        '
        Me.lblMntTieM.AutoSize = True
        Me.lblMntTieM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMntTieM.Location = New System.Drawing.Point(259, 6)
        Me.lblMntTieM.Name = "lblMntTieM"
        Me.lblMntTieM.Size = New System.Drawing.Size(76, 13)
        Me.lblMntTieM.TabIndex = 66
        Me.lblMntTieM.Text = "NMS-Tie (M)"
        '
        'MntTieMPacketRate
        '
        Me.MntTieMPacketRate.BackColor = System.Drawing.SystemColors.Control
        Me.MntTieMPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntTieMPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntTieMPacketRate.ForeColor = System.Drawing.Color.Black
        Me.MntTieMPacketRate.FormatToType = valrevexLabel.FormatType.Int
        Me.MntTieMPacketRate.Location = New System.Drawing.Point(257, 84)
        Me.MntTieMPacketRate.Name = "MntTieMPacketRate"
        Me.MntTieMPacketRate.Size = New System.Drawing.Size(76, 21)
        Me.MntTieMPacketRate.TabIndex = 64
        Me.MntTieMPacketRate.Text = "-"
        Me.MntTieMPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntTieMPacketRate.valrevexDisableBackColor = False
        Me.MntTieMPacketRate.valrevexDisableText = False
        Me.MntTieMPacketRate.valrevexDpName = "Maintenance NMS Tie Master Packet Rate"
        Me.MntTieMPacketRate.valrevexGrpIndex = 2
        '
        'MntTieMXmtPackets
        '
        Me.MntTieMXmtPackets.BackColor = System.Drawing.SystemColors.Control
        Me.MntTieMXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntTieMXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntTieMXmtPackets.ForeColor = System.Drawing.Color.Black
        Me.MntTieMXmtPackets.FormatToType = valrevexLabel.FormatType.Int
        Me.MntTieMXmtPackets.Location = New System.Drawing.Point(257, 24)
        Me.MntTieMXmtPackets.Name = "MntTieMXmtPackets"
        Me.MntTieMXmtPackets.Size = New System.Drawing.Size(76, 21)
        Me.MntTieMXmtPackets.TabIndex = 61
        Me.MntTieMXmtPackets.Text = "-"
        Me.MntTieMXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntTieMXmtPackets.valrevexDisableBackColor = False
        Me.MntTieMXmtPackets.valrevexDisableText = False
        Me.MntTieMXmtPackets.valrevexDpName = "Maintenance NMS Tie Master Sent Packets"
        Me.MntTieMXmtPackets.valrevexGrpIndex = 2
        '
        'MntTieMPBOC
        '
        Me.MntTieMPBOC.BackColor = System.Drawing.SystemColors.Control
        Me.MntTieMPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntTieMPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntTieMPBOC.ForeColor = System.Drawing.Color.Black
        Me.MntTieMPBOC.FormatToType = valrevexLabel.FormatType.Int
        Me.MntTieMPBOC.Location = New System.Drawing.Point(257, 104)
        Me.MntTieMPBOC.Name = "MntTieMPBOC"
        Me.MntTieMPBOC.Size = New System.Drawing.Size(76, 21)
        Me.MntTieMPBOC.TabIndex = 65
        Me.MntTieMPBOC.Text = "-"
        Me.MntTieMPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntTieMPBOC.valrevexDisableBackColor = False
        Me.MntTieMPBOC.valrevexDisableText = False
        Me.MntTieMPBOC.valrevexDpName = "Maintenance NMS Tie Master PBOC"
        Me.MntTieMPBOC.valrevexGrpIndex = 2
        '
        'MntTieMRcvErrors
        '
        Me.MntTieMRcvErrors.BackColor = System.Drawing.SystemColors.Control
        Me.MntTieMRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntTieMRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntTieMRcvErrors.ForeColor = System.Drawing.Color.Black
        Me.MntTieMRcvErrors.FormatToType = valrevexLabel.FormatType.Int
        Me.MntTieMRcvErrors.Location = New System.Drawing.Point(257, 64)
        Me.MntTieMRcvErrors.Name = "MntTieMRcvErrors"
        Me.MntTieMRcvErrors.Size = New System.Drawing.Size(76, 21)
        Me.MntTieMRcvErrors.TabIndex = 63
        Me.MntTieMRcvErrors.Text = "-"
        Me.MntTieMRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntTieMRcvErrors.valrevexDisableBackColor = False
        Me.MntTieMRcvErrors.valrevexDisableText = False
        Me.MntTieMRcvErrors.valrevexDpName = "Maintenance NMS Tie Master Received Errors"
        Me.MntTieMRcvErrors.valrevexGrpIndex = 2
        '
        'MntTieMRcvPackets
        '
        Me.MntTieMRcvPackets.BackColor = System.Drawing.SystemColors.Control
        Me.MntTieMRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntTieMRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntTieMRcvPackets.ForeColor = System.Drawing.Color.Black
        Me.MntTieMRcvPackets.FormatToType = valrevexLabel.FormatType.Int
        Me.MntTieMRcvPackets.Location = New System.Drawing.Point(257, 44)
        Me.MntTieMRcvPackets.Name = "MntTieMRcvPackets"
        Me.MntTieMRcvPackets.Size = New System.Drawing.Size(76, 21)
        Me.MntTieMRcvPackets.TabIndex = 62
        Me.MntTieMRcvPackets.Text = "-"
        Me.MntTieMRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntTieMRcvPackets.valrevexDisableBackColor = False
        Me.MntTieMRcvPackets.valrevexDisableText = False
        Me.MntTieMRcvPackets.valrevexDpName = "Maintenance NMS Tie Master Received Packets"
        Me.MntTieMRcvPackets.valrevexGrpIndex = 2
        '
        'lblMntRight
        '
        Me.lblMntRight.AutoSize = True
        Me.lblMntRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMntRight.Location = New System.Drawing.Point(201, 6)
        Me.lblMntRight.Name = "lblMntRight"
        Me.lblMntRight.Size = New System.Drawing.Size(37, 13)
        Me.lblMntRight.TabIndex = 60
        Me.lblMntRight.Text = "Right"
        '
        'lblMntLeft
        '
        Me.lblMntLeft.AutoSize = True
        Me.lblMntLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMntLeft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMntLeft.Location = New System.Drawing.Point(130, 6)
        Me.lblMntLeft.Name = "lblMntLeft"
        Me.lblMntLeft.Size = New System.Drawing.Size(29, 13)
        Me.lblMntLeft.TabIndex = 59
        Me.lblMntLeft.Text = "Left"
        '
        'MntRightPacketRate
        '
        Me.MntRightPacketRate.BackColor = System.Drawing.SystemColors.Control
        Me.MntRightPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntRightPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntRightPacketRate.ForeColor = System.Drawing.Color.Black
        Me.MntRightPacketRate.FormatToType = valrevexLabel.FormatType.Int
        Me.MntRightPacketRate.Location = New System.Drawing.Point(182, 84)
        Me.MntRightPacketRate.Name = "MntRightPacketRate"
        Me.MntRightPacketRate.Size = New System.Drawing.Size(76, 21)
        Me.MntRightPacketRate.TabIndex = 52
        Me.MntRightPacketRate.Text = "-"
        Me.MntRightPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntRightPacketRate.valrevexDisableBackColor = False
        Me.MntRightPacketRate.valrevexDisableText = False
        Me.MntRightPacketRate.valrevexDpName = "Maintenance Right Packet Rate"
        Me.MntRightPacketRate.valrevexGrpIndex = 2
        '
        'MntRightXmtPackets
        '
        Me.MntRightXmtPackets.BackColor = System.Drawing.SystemColors.Control
        Me.MntRightXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntRightXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntRightXmtPackets.ForeColor = System.Drawing.Color.Black
        Me.MntRightXmtPackets.FormatToType = valrevexLabel.FormatType.Int
        Me.MntRightXmtPackets.Location = New System.Drawing.Point(182, 24)
        Me.MntRightXmtPackets.Name = "MntRightXmtPackets"
        Me.MntRightXmtPackets.Size = New System.Drawing.Size(76, 21)
        Me.MntRightXmtPackets.TabIndex = 49
        Me.MntRightXmtPackets.Text = "-"
        Me.MntRightXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntRightXmtPackets.valrevexDisableBackColor = False
        Me.MntRightXmtPackets.valrevexDisableText = False
        Me.MntRightXmtPackets.valrevexDpName = "Maintenance Right Sent Packets"
        Me.MntRightXmtPackets.valrevexGrpIndex = 2
        '
        'MntRightPBOC
        '
        Me.MntRightPBOC.BackColor = System.Drawing.SystemColors.Control
        Me.MntRightPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntRightPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntRightPBOC.ForeColor = System.Drawing.Color.Black
        Me.MntRightPBOC.FormatToType = valrevexLabel.FormatType.Int
        Me.MntRightPBOC.Location = New System.Drawing.Point(182, 104)
        Me.MntRightPBOC.Name = "MntRightPBOC"
        Me.MntRightPBOC.Size = New System.Drawing.Size(76, 21)
        Me.MntRightPBOC.TabIndex = 53
        Me.MntRightPBOC.Text = "-"
        Me.MntRightPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntRightPBOC.valrevexDisableBackColor = False
        Me.MntRightPBOC.valrevexDisableText = False
        Me.MntRightPBOC.valrevexDpName = "Maintenance Right PBOC"
        Me.MntRightPBOC.valrevexGrpIndex = 2
        '
        'MntRightRcvErrors
        '
        Me.MntRightRcvErrors.BackColor = System.Drawing.SystemColors.Control
        Me.MntRightRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntRightRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntRightRcvErrors.ForeColor = System.Drawing.Color.Black
        Me.MntRightRcvErrors.FormatToType = valrevexLabel.FormatType.Int
        Me.MntRightRcvErrors.Location = New System.Drawing.Point(182, 64)
        Me.MntRightRcvErrors.Name = "MntRightRcvErrors"
        Me.MntRightRcvErrors.Size = New System.Drawing.Size(76, 21)
        Me.MntRightRcvErrors.TabIndex = 51
        Me.MntRightRcvErrors.Text = "-"
        Me.MntRightRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntRightRcvErrors.valrevexDisableBackColor = False
        Me.MntRightRcvErrors.valrevexDisableText = False
        Me.MntRightRcvErrors.valrevexDpName = "Maintenance Right Received Errors"
        Me.MntRightRcvErrors.valrevexGrpIndex = 2
        '
        'MntRightRcvPackets
        '
        Me.MntRightRcvPackets.BackColor = System.Drawing.SystemColors.Control
        Me.MntRightRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntRightRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntRightRcvPackets.ForeColor = System.Drawing.Color.Black
        Me.MntRightRcvPackets.FormatToType = valrevexLabel.FormatType.Int
        Me.MntRightRcvPackets.Location = New System.Drawing.Point(182, 44)
        Me.MntRightRcvPackets.Name = "MntRightRcvPackets"
        Me.MntRightRcvPackets.Size = New System.Drawing.Size(76, 21)
        Me.MntRightRcvPackets.TabIndex = 50
        Me.MntRightRcvPackets.Text = "-"
        Me.MntRightRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntRightRcvPackets.valrevexDisableBackColor = False
        Me.MntRightRcvPackets.valrevexDisableText = False
        Me.MntRightRcvPackets.valrevexDpName = "Maintenance Right Received Packets"
        Me.MntRightRcvPackets.valrevexGrpIndex = 2
        '
        'MntLeftPacketRate
        '
        Me.MntLeftPacketRate.BackColor = System.Drawing.SystemColors.Control
        Me.MntLeftPacketRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntLeftPacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntLeftPacketRate.ForeColor = System.Drawing.Color.Black
        Me.MntLeftPacketRate.FormatToType = valrevexLabel.FormatType.Int
        Me.MntLeftPacketRate.Location = New System.Drawing.Point(107, 84)
        Me.MntLeftPacketRate.Name = "MntLeftPacketRate"
        Me.MntLeftPacketRate.Size = New System.Drawing.Size(76, 21)
        Me.MntLeftPacketRate.TabIndex = 46
        Me.MntLeftPacketRate.Text = "-"
        Me.MntLeftPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntLeftPacketRate.valrevexDisableBackColor = False
        Me.MntLeftPacketRate.valrevexDisableText = False
        Me.MntLeftPacketRate.valrevexDpName = "Maintenance Left Packet Rate"
        Me.MntLeftPacketRate.valrevexGrpIndex = 2
        '
        'MntLeftXmtPackets
        '
        Me.MntLeftXmtPackets.BackColor = System.Drawing.SystemColors.Control
        Me.MntLeftXmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntLeftXmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntLeftXmtPackets.ForeColor = System.Drawing.Color.Black
        Me.MntLeftXmtPackets.FormatToType = valrevexLabel.FormatType.Int
        Me.MntLeftXmtPackets.Location = New System.Drawing.Point(107, 24)
        Me.MntLeftXmtPackets.Name = "MntLeftXmtPackets"
        Me.MntLeftXmtPackets.Size = New System.Drawing.Size(76, 21)
        Me.MntLeftXmtPackets.TabIndex = 40
        Me.MntLeftXmtPackets.Text = "-"
        Me.MntLeftXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntLeftXmtPackets.valrevexDisableBackColor = False
        Me.MntLeftXmtPackets.valrevexDisableText = False
        Me.MntLeftXmtPackets.valrevexDpName = "Maintenance Left Sent Packets"
        Me.MntLeftXmtPackets.valrevexGrpIndex = 2
        '
        'MntLeftPBOC
        '
        Me.MntLeftPBOC.BackColor = System.Drawing.SystemColors.Control
        Me.MntLeftPBOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntLeftPBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntLeftPBOC.ForeColor = System.Drawing.Color.Black
        Me.MntLeftPBOC.FormatToType = valrevexLabel.FormatType.Int
        Me.MntLeftPBOC.Location = New System.Drawing.Point(107, 104)
        Me.MntLeftPBOC.Name = "MntLeftPBOC"
        Me.MntLeftPBOC.Size = New System.Drawing.Size(76, 21)
        Me.MntLeftPBOC.TabIndex = 48
        Me.MntLeftPBOC.Text = "-"
        Me.MntLeftPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntLeftPBOC.valrevexDisableBackColor = False
        Me.MntLeftPBOC.valrevexDisableText = False
        Me.MntLeftPBOC.valrevexDpName = "Maintenance Left PBOC"
        Me.MntLeftPBOC.valrevexGrpIndex = 2
        '
        'lblMntRcvErrors
        '
        Me.lblMntRcvErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMntRcvErrors.Location = New System.Drawing.Point(14, 64)
        Me.lblMntRcvErrors.Name = "lblMntRcvErrors"
        Me.lblMntRcvErrors.Size = New System.Drawing.Size(87, 21)
        Me.lblMntRcvErrors.TabIndex = 43
        Me.lblMntRcvErrors.Text = "Receive Errors"
        Me.lblMntRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMntRcvErrors.valrevexDpName = ""
        Me.lblMntRcvErrors.valrevexGrpIndex = 1
        '
        'lblMntPBOC
        '
        Me.lblMntPBOC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMntPBOC.Location = New System.Drawing.Point(14, 104)
        Me.lblMntPBOC.Name = "lblMntPBOC"
        Me.lblMntPBOC.Size = New System.Drawing.Size(87, 21)
        Me.lblMntPBOC.TabIndex = 47
        Me.lblMntPBOC.Text = "PBOC"
        Me.lblMntPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMntPBOC.valrevexDpName = ""
        Me.lblMntPBOC.valrevexGrpIndex = 1
        '
        'MntLeftRcvErrors
        '
        Me.MntLeftRcvErrors.BackColor = System.Drawing.SystemColors.Control
        Me.MntLeftRcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntLeftRcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntLeftRcvErrors.ForeColor = System.Drawing.Color.Black
        Me.MntLeftRcvErrors.FormatToType = valrevexLabel.FormatType.Int
        Me.MntLeftRcvErrors.Location = New System.Drawing.Point(107, 64)
        Me.MntLeftRcvErrors.Name = "MntLeftRcvErrors"
        Me.MntLeftRcvErrors.Size = New System.Drawing.Size(76, 21)
        Me.MntLeftRcvErrors.TabIndex = 44
        Me.MntLeftRcvErrors.Text = "-"
        Me.MntLeftRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntLeftRcvErrors.valrevexDisableBackColor = False
        Me.MntLeftRcvErrors.valrevexDisableText = False
        Me.MntLeftRcvErrors.valrevexDpName = "Maintenance Left Received Errors"
        Me.MntLeftRcvErrors.valrevexGrpIndex = 2
        '
        'lblMntRcvPackets
        '
        Me.lblMntRcvPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMntRcvPackets.Location = New System.Drawing.Point(14, 44)
        Me.lblMntRcvPackets.Name = "lblMntRcvPackets"
        Me.lblMntRcvPackets.Size = New System.Drawing.Size(87, 21)
        Me.lblMntRcvPackets.TabIndex = 41
        Me.lblMntRcvPackets.Text = "Packets RCV"
        Me.lblMntRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMntRcvPackets.valrevexDpName = ""
        Me.lblMntRcvPackets.valrevexGrpIndex = 1
        '
        'lblMntPacketRate
        '
        Me.lblMntPacketRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMntPacketRate.Location = New System.Drawing.Point(14, 84)
        Me.lblMntPacketRate.Name = "lblMntPacketRate"
        Me.lblMntPacketRate.Size = New System.Drawing.Size(87, 21)
        Me.lblMntPacketRate.TabIndex = 45
        Me.lblMntPacketRate.Text = "Packet Rate"
        Me.lblMntPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMntPacketRate.valrevexDpName = ""
        Me.lblMntPacketRate.valrevexGrpIndex = 1
        '
        'MntLeftRcvPackets
        '
        Me.MntLeftRcvPackets.BackColor = System.Drawing.SystemColors.Control
        Me.MntLeftRcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MntLeftRcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MntLeftRcvPackets.ForeColor = System.Drawing.Color.Black
        Me.MntLeftRcvPackets.FormatToType = valrevexLabel.FormatType.Int
        Me.MntLeftRcvPackets.Location = New System.Drawing.Point(107, 44)
        Me.MntLeftRcvPackets.Name = "MntLeftRcvPackets"
        Me.MntLeftRcvPackets.Size = New System.Drawing.Size(76, 21)
        Me.MntLeftRcvPackets.TabIndex = 42
        Me.MntLeftRcvPackets.Text = "-"
        Me.MntLeftRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MntLeftRcvPackets.valrevexDisableBackColor = False
        Me.MntLeftRcvPackets.valrevexDisableText = False
        Me.MntLeftRcvPackets.valrevexDpName = "Maintenance Left Received Packets"
        Me.MntLeftRcvPackets.valrevexGrpIndex = 2
        '
        'lblMntXmtPackets
        '
        Me.lblMntXmtPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMntXmtPackets.Location = New System.Drawing.Point(14, 24)
        Me.lblMntXmtPackets.Name = "lblMntXmtPackets"
        Me.lblMntXmtPackets.Size = New System.Drawing.Size(87, 21)
        Me.lblMntXmtPackets.TabIndex = 39
        Me.lblMntXmtPackets.Text = "Packets XMT"
        Me.lblMntXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMntXmtPackets.valrevexDpName = ""
        Me.lblMntXmtPackets.valrevexGrpIndex = 1
        '
        'TabSetup
        '
        Me.TabSetup.Controls.Add(Me.grbSecurityConfig)
        Me.TabSetup.Controls.Add(Me.grbLocation)
        Me.TabSetup.Controls.Add(Me.grbInputContacts)
        Me.TabSetup.Controls.Add(Me.grbSetupOverhead)
        Me.TabSetup.Controls.Add(Me.grbSetupNode)
        Me.TabSetup.Controls.Add(Me.grbSetupServiceUnit)
        Me.TabSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSetup.Location = New System.Drawing.Point(4, 23)
        Me.TabSetup.Name = "TabSetup"
        Me.TabSetup.Size = New System.Drawing.Size(611, 496)
        Me.TabSetup.TabIndex = 1
        Me.TabSetup.Text = "Basic Setup"
        '
        'grbSecurityConfig
        '
        Me.grbSecurityConfig.Controls.Add(Me.RetrieveConfig)
        Me.grbSecurityConfig.Location = New System.Drawing.Point(408, 293)
        Me.grbSecurityConfig.Name = "grbSecurityConfig"
        Me.grbSecurityConfig.Size = New System.Drawing.Size(190, 143)
        Me.grbSecurityConfig.TabIndex = 133
        Me.grbSecurityConfig.TabStop = False
        Me.grbSecurityConfig.Text = "Security Configurations"
        '
        'RetrieveConfig
        '
        Me.RetrieveConfig.Appearance = System.Windows.Forms.Appearance.Button
        Me.RetrieveConfig.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RetrieveConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetrieveConfig.ForeColor = System.Drawing.Color.Black
        Me.RetrieveConfig.Location = New System.Drawing.Point(35, 49)
        Me.RetrieveConfig.Name = "RetrieveConfig"
        Me.RetrieveConfig.Size = New System.Drawing.Size(120, 56)
        Me.RetrieveConfig.TabIndex = 0
        Me.RetrieveConfig.Text = "Copy Security Configurations from Master CSSU-S"
        Me.RetrieveConfig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RetrieveConfig.UseVisualStyleBackColor = True
        Me.RetrieveConfig.valrevexAllowCheckedWhenDisabled = False
        Me.RetrieveConfig.valrevexDisableBackColor = False
        Me.RetrieveConfig.valrevexDisableText = False
        Me.RetrieveConfig.valrevexDpName = "Copy Config"
        Me.RetrieveConfig.valrevexGrpIndex = 1
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Building)
        Me.grbLocation.Controls.Add(Me.Latitude)
        Me.grbLocation.Controls.Add(Me.lblLatitude)
        Me.grbLocation.Controls.Add(Me.Longitude)
        Me.grbLocation.Controls.Add(Me.lblLongitude)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.lblBuilding)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLocation.Location = New System.Drawing.Point(5, 447)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(593, 40)
        Me.grbLocation.TabIndex = 132
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Building
        '
        Me.Building.BackColor = System.Drawing.SystemColors.Window
        Me.Building.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Building.ForeColor = System.Drawing.Color.Black
        Me.Building.Location = New System.Drawing.Point(353, 13)
        Me.Building.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Building.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Building.Name = "Building"
        Me.Building.Size = New System.Drawing.Size(43, 21)
        Me.Building.TabIndex = 94
        Me.Building.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Building.valrevexDpMax = 64
        Me.Building.valrevexDpMin = 1
        Me.Building.valrevexDpName = "Building"
        Me.Building.valrevexGrpIndex = 1
        '
        'Latitude
        '
        Me.Latitude.BackColor = System.Drawing.SystemColors.Window
        Me.Latitude.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Latitude.ForeColor = System.Drawing.Color.Black
        Me.Latitude.Location = New System.Drawing.Point(60, 14)
        Me.Latitude.MaxLength = 11
        Me.Latitude.Name = "Latitude"
        Me.Latitude.Size = New System.Drawing.Size(78, 20)
        Me.Latitude.TabIndex = 92
        Me.Latitude.valrevexDisableText = False
        Me.Latitude.valrevexDpName = "Latitude"
        Me.Latitude.valrevexGrpIndex = 1
        '
        'lblLatitude
        '
        Me.lblLatitude.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitude.Location = New System.Drawing.Point(6, 13)
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.Size = New System.Drawing.Size(75, 21)
        Me.lblLatitude.TabIndex = 91
        Me.lblLatitude.Text = "Latitude"
        Me.lblLatitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLatitude.valrevexDpName = "Latitude"
        Me.lblLatitude.valrevexGrpIndex = 1
        '
        'Longitude
        '
        Me.Longitude.BackColor = System.Drawing.SystemColors.Window
        Me.Longitude.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Longitude.ForeColor = System.Drawing.Color.Black
        Me.Longitude.Location = New System.Drawing.Point(214, 14)
        Me.Longitude.MaxLength = 11
        Me.Longitude.Name = "Longitude"
        Me.Longitude.Size = New System.Drawing.Size(78, 20)
        Me.Longitude.TabIndex = 90
        Me.Longitude.valrevexDisableText = False
        Me.Longitude.valrevexDpName = "Longitude"
        Me.Longitude.valrevexGrpIndex = 1
        '
        'lblLongitude
        '
        Me.lblLongitude.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitude.Location = New System.Drawing.Point(149, 13)
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.Size = New System.Drawing.Size(75, 21)
        Me.lblLongitude.TabIndex = 89
        Me.lblLongitude.Text = "Longitude"
        Me.lblLongitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLongitude.valrevexDpName = "Longitude"
        Me.lblLongitude.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(541, 13)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(43, 21)
        Me.Shelf.TabIndex = 98
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(447, 13)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(43, 21)
        Me.Rack.TabIndex = 96
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblBuilding
        '
        Me.lblBuilding.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuilding.Location = New System.Drawing.Point(304, 13)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.Size = New System.Drawing.Size(67, 21)
        Me.lblBuilding.TabIndex = 93
        Me.lblBuilding.Text = "Building"
        Me.lblBuilding.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBuilding.valrevexDpName = "Building"
        Me.lblBuilding.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(412, 13)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(36, 21)
        Me.lblRack.TabIndex = 95
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(504, 13)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 97
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'grbInputContacts
        '
        Me.grbInputContacts.Controls.Add(Me.ACOButton1)
        Me.grbInputContacts.Controls.Add(Me.ACOButton4)
        Me.grbInputContacts.Controls.Add(Me.ACOButton2)
        Me.grbInputContacts.Controls.Add(Me.ACOButton3)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert4)
        Me.grbInputContacts.Controls.Add(Me.Invert4)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState4)
        Me.grbInputContacts.Controls.Add(Me.ExtInput4)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact4)
        Me.grbInputContacts.Controls.Add(Me.Alias4)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert3)
        Me.grbInputContacts.Controls.Add(Me.Invert3)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState3)
        Me.grbInputContacts.Controls.Add(Me.ExtInput3)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact3)
        Me.grbInputContacts.Controls.Add(Me.Alias3)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert2)
        Me.grbInputContacts.Controls.Add(Me.Invert2)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState2)
        Me.grbInputContacts.Controls.Add(Me.ExtInput2)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact2)
        Me.grbInputContacts.Controls.Add(Me.Alias2)
        Me.grbInputContacts.Controls.Add(Me.lblInvert)
        Me.grbInputContacts.Controls.Add(Me.lblNMSAlert)
        Me.grbInputContacts.Controls.Add(Me.lblExtInput)
        Me.grbInputContacts.Controls.Add(Me.lblAlias)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert1)
        Me.grbInputContacts.Controls.Add(Me.Invert1)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState1)
        Me.grbInputContacts.Controls.Add(Me.ExtInput1)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact1)
        Me.grbInputContacts.Controls.Add(Me.Alias1)
        Me.grbInputContacts.Controls.Add(Me.lblDeclaredState)
        Me.grbInputContacts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInputContacts.Location = New System.Drawing.Point(5, 292)
        Me.grbInputContacts.Name = "grbInputContacts"
        Me.grbInputContacts.Size = New System.Drawing.Size(387, 144)
        Me.grbInputContacts.TabIndex = 45
        Me.grbInputContacts.TabStop = False
        Me.grbInputContacts.Text = "Input Contacts"
        '
        'ACOButton1
        '
        Me.ACOButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton1.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton1.ForeColor = System.Drawing.Color.Black
        Me.ACOButton1.Location = New System.Drawing.Point(340, 45)
        Me.ACOButton1.Name = "ACOButton1"
        Me.ACOButton1.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton1.TabIndex = 135
        Me.ACOButton1.Text = "ACO"
        Me.ACOButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton1.UseVisualStyleBackColor = False
        Me.ACOButton1.valrevexAllowCheckedWhenDisabled = False
        Me.ACOButton1.valrevexDisableBackColor = True
        Me.ACOButton1.valrevexDisableText = True
        Me.ACOButton1.valrevexDpName = "ACO"
        Me.ACOButton1.valrevexGrpIndex = 1
        Me.ACOButton1.Visible = False
        '
        'ACOButton4
        '
        Me.ACOButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton4.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton4.ForeColor = System.Drawing.Color.Black
        Me.ACOButton4.Location = New System.Drawing.Point(340, 116)
        Me.ACOButton4.Name = "ACOButton4"
        Me.ACOButton4.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton4.TabIndex = 135
        Me.ACOButton4.Text = "ACO"
        Me.ACOButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton4.UseVisualStyleBackColor = False
        Me.ACOButton4.valrevexAllowCheckedWhenDisabled = False
        Me.ACOButton4.valrevexDisableBackColor = True
        Me.ACOButton4.valrevexDisableText = True
        Me.ACOButton4.valrevexDpArrayIndex = 3
        Me.ACOButton4.valrevexDpName = "ACO"
        Me.ACOButton4.valrevexGrpIndex = 1
        Me.ACOButton4.Visible = False
        '
        'ACOButton2
        '
        Me.ACOButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton2.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton2.ForeColor = System.Drawing.Color.Black
        Me.ACOButton2.Location = New System.Drawing.Point(340, 68)
        Me.ACOButton2.Name = "ACOButton2"
        Me.ACOButton2.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton2.TabIndex = 135
        Me.ACOButton2.Text = "ACO"
        Me.ACOButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton2.UseVisualStyleBackColor = False
        Me.ACOButton2.valrevexAllowCheckedWhenDisabled = False
        Me.ACOButton2.valrevexDisableBackColor = True
        Me.ACOButton2.valrevexDisableText = True
        Me.ACOButton2.valrevexDpArrayIndex = 1
        Me.ACOButton2.valrevexDpName = "ACO"
        Me.ACOButton2.valrevexGrpIndex = 1
        Me.ACOButton2.Visible = False
        '
        'ACOButton3
        '
        Me.ACOButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton3.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton3.ForeColor = System.Drawing.Color.Black
        Me.ACOButton3.Location = New System.Drawing.Point(340, 92)
        Me.ACOButton3.Name = "ACOButton3"
        Me.ACOButton3.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton3.TabIndex = 135
        Me.ACOButton3.Text = "ACO"
        Me.ACOButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton3.UseVisualStyleBackColor = False
        Me.ACOButton3.valrevexAllowCheckedWhenDisabled = False
        Me.ACOButton3.valrevexDisableBackColor = True
        Me.ACOButton3.valrevexDisableText = True
        Me.ACOButton3.valrevexDpArrayIndex = 2
        Me.ACOButton3.valrevexDpName = "ACO"
        Me.ACOButton3.valrevexGrpIndex = 1
        Me.ACOButton3.Visible = False
        '
        'NMSAlert4
        '
        Me.NMSAlert4.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert4.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert4.Location = New System.Drawing.Point(317, 116)
        Me.NMSAlert4.Name = "NMSAlert4"
        Me.NMSAlert4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert4.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert4.TabIndex = 85
        Me.NMSAlert4.UseVisualStyleBackColor = False
        Me.NMSAlert4.valrevexAllowCheckedWhenDisabled = False
        Me.NMSAlert4.valrevexDisableBackColor = False
        Me.NMSAlert4.valrevexDisableText = False
        Me.NMSAlert4.valrevexDpArrayIndex = 3
        Me.NMSAlert4.valrevexDpName = "NMS Alert"
        Me.NMSAlert4.valrevexGrpIndex = 1
        '
        'Invert4
        '
        Me.Invert4.BackColor = System.Drawing.SystemColors.Window
        Me.Invert4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert4.ForeColor = System.Drawing.Color.Black
        Me.Invert4.Location = New System.Drawing.Point(209, 116)
        Me.Invert4.Name = "Invert4"
        Me.Invert4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert4.Size = New System.Drawing.Size(21, 20)
        Me.Invert4.TabIndex = 83
        Me.Invert4.UseVisualStyleBackColor = False
        Me.Invert4.valrevexAllowCheckedWhenDisabled = False
        Me.Invert4.valrevexDisableBackColor = False
        Me.Invert4.valrevexDisableText = False
        Me.Invert4.valrevexDpArrayIndex = 3
        Me.Invert4.valrevexDpName = "Invert"
        Me.Invert4.valrevexGrpIndex = 1
        '
        'DeclaredState4
        '
        Me.DeclaredState4.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState4.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState4.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState4.Location = New System.Drawing.Point(241, 116)
        Me.DeclaredState4.Name = "DeclaredState4"
        Me.DeclaredState4.Size = New System.Drawing.Size(58, 20)
        Me.DeclaredState4.TabIndex = 84
        Me.DeclaredState4.Text = "-"
        Me.DeclaredState4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState4.valrevexDisableBackColor = False
        Me.DeclaredState4.valrevexDisableText = False
        Me.DeclaredState4.valrevexDpArrayIndex = 3
        Me.DeclaredState4.valrevexDpName = "Declared State"
        Me.DeclaredState4.valrevexGrpIndex = 1
        '
        'ExtInput4
        '
        Me.ExtInput4.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput4.ForeColor = System.Drawing.Color.Black
        Me.ExtInput4.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput4.Location = New System.Drawing.Point(131, 116)
        Me.ExtInput4.Name = "ExtInput4"
        Me.ExtInput4.Size = New System.Drawing.Size(58, 20)
    End Sub

#End Region

End Class
