#Region " Imports "

Imports System.Threading.Thread
Imports System.Security.Permissions
Imports ValrevexControls
Imports Veltetro.ValrevexObjects
Imports Veltetro.ValrevexObjects.Transfer
Imports Veltetro.ValrevexObjects.Data
Imports System.Timers

#End Region

Partial Public Class IPSU2
    Inherits UnitBaseControl

#Region " Initialize Component "

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'grbStatusNMS
        '
        Me.grbStatusNMS.Controls.Add(Me.PBOC)
        Me.grbStatusNMS.Controls.Add(Me.RcvErrors)
        Me.grbStatusNMS.Controls.Add(Me.RcvPackets)
        Me.grbStatusNMS.Controls.Add(Me.XmtPackets)
        Me.grbStatusNMS.Controls.Add(Me.lblPacketRate)
        Me.grbStatusNMS.Controls.Add(Me.lblPBOC)
        Me.grbStatusNMS.Controls.Add(Me.lblRcvErrors)
        Me.grbStatusNMS.Controls.Add(Me.lblRcvPackets)
        Me.grbStatusNMS.Controls.Add(Me.lblXmtPackets)
        Me.grbStatusNMS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusNMS.Location = New System.Drawing.Point(250, 2)
        Me.grbStatusNMS.Name = "grbStatusNMS"
        Me.grbStatusNMS.Size = New System.Drawing.Size(230, 150)
        Me.grbStatusNMS.TabIndex = 7
        Me.grbStatusNMS.TabStop = False
        Me.grbStatusNMS.Text = " NMS"
        '
        'PacketRate
        '
        Me.PacketRate.BackColor = System.Drawing.SystemColors.Control
        Me.PacketRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PacketRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PacketRate.ForeColor = System.Drawing.Color.Black
        Me.PacketRate.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PacketRate.Location = New System.Drawing.Point(128, 95)
        Me.PacketRate.Name = "PacketRate"
        Me.PacketRate.Size = New System.Drawing.Size(88, 21)
        Me.PacketRate.TabIndex = 34
        Me.PacketRate.Text = "-"
        Me.PacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PacketRate.valrevexDisableBackColor = False
        Me.PacketRate.valrevexDisableText = False
        Me.PacketRate.valrevexDpName = "PacketRate"
        Me.PacketRate.valrevexGrpIndex = 1
        '
        'PBOC
        '
        Me.PBOC.BackColor = System.Drawing.SystemColors.Control
        Me.PBOC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBOC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBOC.ForeColor = System.Drawing.Color.Black
        Me.PBOC.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.PBOC.Location = New System.Drawing.Point(128, 119)
        Me.PBOC.Name = "PBOC"
        Me.PBOC.Size = New System.Drawing.Size(88, 21)
        Me.PBOC.TabIndex = 33
        Me.PBOC.Text = "-"
        Me.PBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PBOC.valrevexDisableBackColor = False
        Me.PBOC.valrevexDisableText = False
        Me.PBOC.valrevexDpName = "PBOC"
        Me.PBOC.valrevexGrpIndex = 1
        '
        'RcvErrors
        '
        Me.RcvErrors.BackColor = System.Drawing.SystemColors.Control
        Me.RcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvErrors.ForeColor = System.Drawing.Color.Black
        Me.RcvErrors.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvErrors.Location = New System.Drawing.Point(128, 71)
        Me.RcvErrors.Name = "RcvErrors"
        Me.RcvErrors.Size = New System.Drawing.Size(88, 21)
        Me.RcvErrors.TabIndex = 32
        Me.RcvErrors.Text = "-"
        Me.RcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvErrors.valrevexDisableBackColor = False
        Me.RcvErrors.valrevexDisableText = False
        Me.RcvErrors.valrevexDpName = "RcvErrors"
        Me.RcvErrors.valrevexGrpIndex = 1
        '
        'RcvPackets
        '
        Me.RcvPackets.BackColor = System.Drawing.SystemColors.Control
        Me.RcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvPackets.ForeColor = System.Drawing.Color.Black
        Me.RcvPackets.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.RcvPackets.Location = New System.Drawing.Point(128, 47)
        Me.RcvPackets.Name = "RcvPackets"
        Me.RcvPackets.Size = New System.Drawing.Size(88, 21)
        Me.RcvPackets.TabIndex = 31
        Me.RcvPackets.Text = "-"
        Me.RcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvPackets.valrevexDisableBackColor = False
        Me.RcvPackets.valrevexDisableText = False
        Me.RcvPackets.valrevexDpName = "RcvPackets"
        Me.RcvPackets.valrevexGrpIndex = 1
        '
        'XmtPackets
        '
        Me.XmtPackets.BackColor = System.Drawing.SystemColors.Control
        Me.XmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtPackets.ForeColor = System.Drawing.Color.Black
        Me.XmtPackets.FormatToType = ValrevexControls.valrevexLabel.FormatType.Int
        Me.XmtPackets.Location = New System.Drawing.Point(128, 23)
        Me.XmtPackets.Name = "XmtPackets"
        Me.XmtPackets.Size = New System.Drawing.Size(88, 21)
        Me.XmtPackets.TabIndex = 29
        Me.XmtPackets.Text = "-"
        Me.XmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtPackets.valrevexDisableBackColor = False
        Me.XmtPackets.valrevexDisableText = False
        Me.XmtPackets.valrevexDpName = "XmtPackets"
        Me.XmtPackets.valrevexGrpIndex = 1
        '
        'lblPacketRate
        '
        Me.lblPacketRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPacketRate.Location = New System.Drawing.Point(7, 95)
        Me.lblPacketRate.Name = "lblPacketRate"
        Me.lblPacketRate.Size = New System.Drawing.Size(121, 21)
        Me.lblPacketRate.TabIndex = 7
        Me.lblPacketRate.Text = "Packet Rate"
        Me.lblPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPacketRate.valrevexDpName = "PacketRate"
        Me.lblPacketRate.valrevexGrpIndex = 1
        '
        'lblPBOC
        '
        Me.lblPBOC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPBOC.Location = New System.Drawing.Point(7, 119)
        Me.lblPBOC.Name = "lblPBOC"
        Me.lblPBOC.Size = New System.Drawing.Size(121, 21)
        Me.lblPBOC.TabIndex = 6
        Me.lblPBOC.Text = "PBOC"
        Me.lblPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPBOC.valrevexDpName = "PBOC"
        Me.lblPBOC.valrevexGrpIndex = 1
        '
        'lblRcvErrors
        '
        Me.lblRcvErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvErrors.Location = New System.Drawing.Point(7, 71)
        Me.lblRcvErrors.Name = "lblRcvErrors"
        Me.lblRcvErrors.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvErrors.TabIndex = 3
        Me.lblRcvErrors.Text = "Receive Errors"
        Me.lblRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvErrors.valrevexDpName = "RcvErrors"
        Me.lblRcvErrors.valrevexGrpIndex = 1
        '
        'lblRcvPackets
        '
        Me.lblRcvPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvPackets.Location = New System.Drawing.Point(7, 47)
        Me.lblRcvPackets.Name = "lblRcvPackets"
        Me.lblRcvPackets.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvPackets.TabIndex = 1
        Me.lblRcvPackets.Text = "Packets RCV"
        Me.lblRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvPackets.valrevexDpName = "RcvPackets"
        Me.lblRcvPackets.valrevexGrpIndex = 1
        '
        'lblXmtPackets
        '
        Me.lblXmtPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtPackets.Location = New System.Drawing.Point(7, 23)
        Me.lblXmtPackets.Name = "lblXmtPackets"
        Me.lblXmtPackets.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtPackets.TabIndex = 0
        Me.lblXmtPackets.Text = "Packets XMT"
        Me.lblXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtPackets.valrevexDpName = "XmtPackets"
        Me.lblXmtPackets.valrevexGrpIndex = 1
        '
        'TabSetup
        '
        Me.TabSetup.Controls.Add(Me.grbSoftware)
        Me.TabSetup.Controls.Add(Me.grbDateTime)
        Me.TabSetup.Controls.Add(Me.GroupBox3)
        Me.TabSetup.Controls.Add(Me.grbSetupNode)
        Me.TabSetup.Controls.Add(Me.grbSetupServiceUnit)
        Me.TabSetup.Controls.Add(Me.grbSetupOverhead)
        Me.TabSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSetup.Location = New System.Drawing.Point(4, 23)
        Me.TabSetup.Name = "TabSetup"
        Me.TabSetup.Size = New System.Drawing.Size(508, 433)
        Me.TabSetup.TabIndex = 1
        Me.TabSetup.Text = "Setup"
        Me.TabSetup.Visible = False
        '
        'grbSoftware
        '
        Me.grbSoftware.Controls.Add(Me.btnCopyCompanyName)
        Me.grbSoftware.Controls.Add(Me.btnUpgrade)
        Me.grbSoftware.Controls.Add(Me.VistaNETVersion)
        Me.grbSoftware.Controls.Add(Me.txtCompanyName)
        Me.grbSoftware.Controls.Add(Me.Label2)
        Me.grbSoftware.Controls.Add(Me.lblCompanyName)
        Me.grbSoftware.Controls.Add(Me.lblVistaNETVersion)
        Me.grbSoftware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSoftware.Location = New System.Drawing.Point(231, 317)
        Me.grbSoftware.Name = "grbSoftware"
        Me.grbSoftware.Size = New System.Drawing.Size(269, 110)
        Me.grbSoftware.TabIndex = 12
        Me.grbSoftware.TabStop = False
        Me.grbSoftware.Text = "Software Version and Licensing"
        '
        'btnCopyCompanyName
        '
        Me.btnCopyCompanyName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnCopyCompanyName.Location = New System.Drawing.Point(109, 82)
        Me.btnCopyCompanyName.Name = "btnCopyCompanyName"
        Me.btnCopyCompanyName.Size = New System.Drawing.Size(155, 21)
        Me.btnCopyCompanyName.TabIndex = 54
        Me.btnCopyCompanyName.Text = "Copy from local PC"
        '
        'btnUpgrade
        '
        Me.btnUpgrade.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnUpgrade.Location = New System.Drawing.Point(133, 23)
        Me.btnUpgrade.Name = "btnUpgrade"
        Me.btnUpgrade.Size = New System.Drawing.Size(130, 20)
        Me.btnUpgrade.TabIndex = 53
        Me.btnUpgrade.Text = "Upgrade"
        '
        'VistaNETVersion
        '
        Me.VistaNETVersion.BackColor = System.Drawing.SystemColors.Window
        Me.VistaNETVersion.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VistaNETVersion.ForeColor = System.Drawing.Color.Black
        Me.VistaNETVersion.FormatToType = ValrevexControls.valrevexTextBox.FormatType.None
        Me.VistaNETVersion.Location = New System.Drawing.Point(60, 23)
        Me.VistaNETVersion.MaxLength = 15
        Me.VistaNETVersion.Name = "VistaNETVersion"
        Me.VistaNETVersion.Size = New System.Drawing.Size(63, 20)
        Me.VistaNETVersion.TabIndex = 52
        Me.VistaNETVersion.valrevexDisableText = False
        Me.VistaNETVersion.valrevexDpName = "Package"
        Me.VistaNETVersion.valrevexGrpIndex = 1
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.SystemColors.Window
        Me.txtCompanyName.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyName.FormatToType = ValrevexControls.valrevexTextBox.FormatType.None
        Me.txtCompanyName.Location = New System.Drawing.Point(109, 60)
        Me.txtCompanyName.MaxLength = 20
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(154, 20)
        Me.txtCompanyName.TabIndex = 51
        Me.txtCompanyName.valrevexDisableText = False
        Me.txtCompanyName.valrevexDpName = "Company Name"
        Me.txtCompanyName.valrevexGrpIndex = 3
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(4, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 2)
        Me.Label2.TabIndex = 50
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.Location = New System.Drawing.Point(8, 61)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(107, 21)
        Me.lblCompanyName.TabIndex = 3
        Me.lblCompanyName.Text = "Company Name"
        Me.lblCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompanyName.valrevexDpName = "Company Name"
        Me.lblCompanyName.valrevexGrpIndex = 3
        '
        'lblVistaNETVersion
        '
        Me.lblVistaNETVersion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVistaNETVersion.Location = New System.Drawing.Point(7, 22)
        Me.lblVistaNETVersion.Name = "lblVistaNETVersion"
        Me.lblVistaNETVersion.Size = New System.Drawing.Size(47, 21)
        Me.lblVistaNETVersion.TabIndex = 2
        Me.lblVistaNETVersion.Text = "Version"
        Me.lblVistaNETVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVistaNETVersion.valrevexDpName = "VistaNET Version"
        Me.lblVistaNETVersion.valrevexGrpIndex = 3
        '
        'grbDateTime
        '
        Me.grbDateTime.Controls.Add(Me.UTCTime2)
        Me.grbDateTime.Controls.Add(Me.UTCDate)
        Me.grbDateTime.Controls.Add(Me.btnCopyDateTime)
        Me.grbDateTime.Controls.Add(Me.lblIpsuDateW)
        Me.grbDateTime.Controls.Add(Me.lblIpsuTimeW)
        Me.grbDateTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDateTime.Location = New System.Drawing.Point(231, 213)
        Me.grbDateTime.Name = "grbDateTime"
        Me.grbDateTime.Size = New System.Drawing.Size(269, 100)
        Me.grbDateTime.TabIndex = 11
        Me.grbDateTime.TabStop = False
        Me.grbDateTime.Text = "Date and Time Setup"
        '
        'UTCTime2
        '
        Me.UTCTime2.BackColor = System.Drawing.SystemColors.Window
        Me.UTCTime2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UTCTime2.ForeColor = System.Drawing.Color.Black
        Me.UTCTime2.FormatToType = ValrevexControls.valrevexTextBox.FormatType.UTCToTime
        Me.UTCTime2.Location = New System.Drawing.Point(47, 47)
        Me.UTCTime2.MaxLength = 15
        Me.UTCTime2.Name = "UTCTime2"
        Me.UTCTime2.Size = New System.Drawing.Size(207, 20)
        Me.UTCTime2.TabIndex = 67
        Me.UTCTime2.valrevexDisableText = False
        Me.UTCTime2.valrevexDpName = "UTC Date Time"
        Me.UTCTime2.valrevexGrpIndex = 3
        '
        'UTCDate
        '
        Me.UTCDate.BackColor = System.Drawing.SystemColors.Window
        Me.UTCDate.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UTCDate.ForeColor = System.Drawing.Color.Black
        Me.UTCDate.FormatToType = ValrevexControls.valrevexTextBox.FormatType.UTCToDate
        Me.UTCDate.Location = New System.Drawing.Point(47, 21)
        Me.UTCDate.MaxLength = 15
        Me.UTCDate.Name = "UTCDate"
        Me.UTCDate.Size = New System.Drawing.Size(207, 20)
        Me.UTCDate.TabIndex = 67
        Me.UTCDate.valrevexDisableText = False
        Me.UTCDate.valrevexDpName = "UTC Date Time"
        Me.UTCDate.valrevexGrpIndex = 3
        '
        'btnCopyDateTime
        '
        Me.btnCopyDateTime.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnCopyDateTime.Location = New System.Drawing.Point(47, 73)
        Me.btnCopyDateTime.Name = "btnCopyDateTime"
        Me.btnCopyDateTime.Size = New System.Drawing.Size(207, 21)
        Me.btnCopyDateTime.TabIndex = 55
        Me.btnCopyDateTime.Text = "Copy Date && Time from local PC"
        '
        'lblIpsuDateW
        '
        Me.lblIpsuDateW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIpsuDateW.Location = New System.Drawing.Point(6, 21)
        Me.lblIpsuDateW.Name = "lblIpsuDateW"
        Me.lblIpsuDateW.Size = New System.Drawing.Size(99, 21)
        Me.lblIpsuDateW.TabIndex = 1
        Me.lblIpsuDateW.Text = "Date"
        Me.lblIpsuDateW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIpsuDateW.valrevexDpName = "IpsuDate"
        Me.lblIpsuDateW.valrevexGrpIndex = 3
        '
        'lblIpsuTimeW
        '
        Me.lblIpsuTimeW.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIpsuTimeW.Location = New System.Drawing.Point(6, 47)
        Me.lblIpsuTimeW.Name = "lblIpsuTimeW"
        Me.lblIpsuTimeW.Size = New System.Drawing.Size(99, 21)
        Me.lblIpsuTimeW.TabIndex = 3
        Me.lblIpsuTimeW.Text = "Time"
        Me.lblIpsuTimeW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIpsuTimeW.valrevexDpName = "IpsuTime"
        Me.lblIpsuTimeW.valrevexGrpIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.IPSUDNSName)
        Me.GroupBox3.Controls.Add(Me.NTPServer)
        Me.GroupBox3.Controls.Add(Me.lblIPSUDNSName)
        Me.GroupBox3.Controls.Add(Me.DNSIP)
        Me.GroupBox3.Controls.Add(Me.GatewayIP)
        Me.GroupBox3.Controls.Add(Me.SubnetMask)
        Me.GroupBox3.Controls.Add(Me.LocalIPtoset)
        Me.GroupBox3.Controls.Add(Me.lblDNSIP)
        Me.GroupBox3.Controls.Add(Me.lblGatewayIP)
        Me.GroupBox3.Controls.Add(Me.lblSubnetMask)
        Me.GroupBox3.Controls.Add(Me.lblLocalIPtoset)
        Me.GroupBox3.Controls.Add(Me.lblNTPServer)
        Me.GroupBox3.Controls.Add(Me.DHCPEnabled)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 250)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(218, 177)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Network Setup"
        '
        'IPSUDNSName
        '
        Me.IPSUDNSName.BackColor = System.Drawing.SystemColors.Window
        Me.IPSUDNSName.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPSUDNSName.ForeColor = System.Drawing.Color.Black
        Me.IPSUDNSName.FormatToType = ValrevexControls.valrevexTextBox.FormatType.None
        Me.IPSUDNSName.Location = New System.Drawing.Point(100, 37)
        Me.IPSUDNSName.MaxLength = 15
        Me.IPSUDNSName.Name = "IPSUDNSName"
        Me.IPSUDNSName.Size = New System.Drawing.Size(110, 20)
        Me.IPSUDNSName.TabIndex = 45
        Me.IPSUDNSName.valrevexDisableText = False
        Me.IPSUDNSName.valrevexDpName = "IPSU DNS Name"
        Me.IPSUDNSName.valrevexGrpIndex = 1
        '
        'NTPServer
        '
        Me.NTPServer.BackColor = System.Drawing.SystemColors.Window
        Me.NTPServer.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NTPServer.ForeColor = System.Drawing.Color.Black
        Me.NTPServer.FormatToType = ValrevexControls.valrevexTextBox.FormatType.None
        Me.NTPServer.Location = New System.Drawing.Point(100, 153)
        Me.NTPServer.MaxLength = 15
        Me.NTPServer.Name = "NTPServer"
        Me.NTPServer.Size = New System.Drawing.Size(110, 20)
        Me.NTPServer.TabIndex = 44
        Me.NTPServer.valrevexDisableText = False
        Me.NTPServer.valrevexDpName = "NTP Server"
        Me.NTPServer.valrevexGrpIndex = 3
        '
        'lblIPSUDNSName
        '
        Me.lblIPSUDNSName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIPSUDNSName.Location = New System.Drawing.Point(7, 36)
        Me.lblIPSUDNSName.Name = "lblIPSUDNSName"
        Me.lblIPSUDNSName.Size = New System.Drawing.Size(129, 21)
        Me.lblIPSUDNSName.TabIndex = 40
        Me.lblIPSUDNSName.Text = "DNS Name"
        Me.lblIPSUDNSName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIPSUDNSName.valrevexDpName = "IPSU DNS Name"
        Me.lblIPSUDNSName.valrevexGrpIndex = 3
        '
        'DNSIP
        '
        Me.DNSIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DNSIP.Location = New System.Drawing.Point(100, 128)
        Me.DNSIP.Name = "DNSIP"
        Me.DNSIP.Size = New System.Drawing.Size(112, 21)
        Me.DNSIP.TabIndex = 39
        Me.DNSIP.valrevexDisableBackColor = True
        Me.DNSIP.valrevexDpName = "DNS IP"
        Me.DNSIP.valrevexGrpIndex = 3
        '
        'GatewayIP
        '
        Me.GatewayIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GatewayIP.Location = New System.Drawing.Point(100, 105)
        Me.GatewayIP.Name = "GatewayIP"
        Me.GatewayIP.Size = New System.Drawing.Size(112, 21)
        Me.GatewayIP.TabIndex = 38
        Me.GatewayIP.valrevexDisableBackColor = True
        Me.GatewayIP.valrevexDpName = "Gateway IP"
        Me.GatewayIP.valrevexGrpIndex = 3
        '
        'SubnetMask
        '
        Me.SubnetMask.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubnetMask.Location = New System.Drawing.Point(100, 82)
        Me.SubnetMask.Name = "SubnetMask"
        Me.SubnetMask.Size = New System.Drawing.Size(112, 21)
        Me.SubnetMask.TabIndex = 37
        Me.SubnetMask.valrevexDisableBackColor = True
        Me.SubnetMask.valrevexDpName = "Subnet Mask"
        Me.SubnetMask.valrevexGrpIndex = 3
        '
        'LocalIPtoset
        '
        Me.LocalIPtoset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalIPtoset.Location = New System.Drawing.Point(100, 59)
        Me.LocalIPtoset.Name = "LocalIPtoset"
        Me.LocalIPtoset.Size = New System.Drawing.Size(112, 21)
        Me.LocalIPtoset.TabIndex = 36
        Me.LocalIPtoset.valrevexDisableBackColor = True
        Me.LocalIPtoset.valrevexDpName = "Local IP to set"
        Me.LocalIPtoset.valrevexGrpIndex = 3
        '
        'lblDNSIP
        '
        Me.lblDNSIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDNSIP.Location = New System.Drawing.Point(7, 128)
        Me.lblDNSIP.Name = "lblDNSIP"
        Me.lblDNSIP.Size = New System.Drawing.Size(129, 21)
        Me.lblDNSIP.TabIndex = 34
        Me.lblDNSIP.Text = "DNS Server IP"
        Me.lblDNSIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDNSIP.valrevexDpName = "DNS IP"
        Me.lblDNSIP.valrevexGrpIndex = 3
        '
        'lblGatewayIP
        '
        Me.lblGatewayIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGatewayIP.Location = New System.Drawing.Point(7, 105)
        Me.lblGatewayIP.Name = "lblGatewayIP"
        Me.lblGatewayIP.Size = New System.Drawing.Size(129, 21)
        Me.lblGatewayIP.TabIndex = 33
        Me.lblGatewayIP.Text = "Gateway IP"
        Me.lblGatewayIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGatewayIP.valrevexDpName = "Gateway IP"
        Me.lblGatewayIP.valrevexGrpIndex = 3
        '
        'lblSubnetMask
        '
        Me.lblSubnetMask.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubnetMask.Location = New System.Drawing.Point(7, 82)
        Me.lblSubnetMask.Name = "lblSubnetMask"
        Me.lblSubnetMask.Size = New System.Drawing.Size(129, 21)
        Me.lblSubnetMask.TabIndex = 32
        Me.lblSubnetMask.Text = "Subnet Mask"
        Me.lblSubnetMask.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSubnetMask.valrevexDpName = "Subnet Mask"
        Me.lblSubnetMask.valrevexGrpIndex = 3
        '
        'lblLocalIPtoset
        '
        Me.lblLocalIPtoset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalIPtoset.Location = New System.Drawing.Point(7, 59)
        Me.lblLocalIPtoset.Name = "lblLocalIPtoset"
        Me.lblLocalIPtoset.Size = New System.Drawing.Size(129, 21)
        Me.lblLocalIPtoset.TabIndex = 31
        Me.lblLocalIPtoset.Text = "Local IP"
        Me.lblLocalIPtoset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalIPtoset.valrevexDpName = "Local IP to set"
        Me.lblLocalIPtoset.valrevexGrpIndex = 3
        '
        'lblNTPServer
        '
        Me.lblNTPServer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNTPServer.Location = New System.Drawing.Point(7, 153)
        Me.lblNTPServer.Name = "lblNTPServer"
        Me.lblNTPServer.Size = New System.Drawing.Size(129, 21)
        Me.lblNTPServer.TabIndex = 30
        Me.lblNTPServer.Text = "NTP Server"
        Me.lblNTPServer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNTPServer.valrevexDpName = "NTP Server"
        Me.lblNTPServer.valrevexGrpIndex = 3
        '
        'DHCPEnabled
        '
        Me.DHCPEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.DHCPEnabled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DHCPEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHCPEnabled.ForeColor = System.Drawing.Color.Black
        Me.DHCPEnabled.Location = New System.Drawing.Point(7, 16)
        Me.DHCPEnabled.Name = "DHCPEnabled"
        Me.DHCPEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DHCPEnabled.Size = New System.Drawing.Size(108, 20)
        Me.DHCPEnabled.TabIndex = 29
        Me.DHCPEnabled.Text = "DHCP Enabled"
        Me.DHCPEnabled.UseVisualStyleBackColor = False
        Me.DHCPEnabled.valrevexDisableBackColor = False
        Me.DHCPEnabled.valrevexDisableText = False
        Me.DHCPEnabled.valrevexDpName = "DHCP Enabled"
        Me.DHCPEnabled.valrevexGrpIndex = 1
        '
        'grbSetupNode
        '
        Me.grbSetupNode.Controls.Add(Me.SyncRight)
        Me.grbSetupNode.Controls.Add(Me.JmuxRight)
        Me.grbSetupNode.Controls.Add(Me.SyncLeft)
        Me.grbSetupNode.Controls.Add(Me.JmuxLeft)
        Me.grbSetupNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupNode.Location = New System.Drawing.Point(231, 137)
        Me.grbSetupNode.Name = "grbSetupNode"
        Me.grbSetupNode.Size = New System.Drawing.Size(269, 70)
        Me.grbSetupNode.TabIndex = 9
        Me.grbSetupNode.TabStop = False
        Me.grbSetupNode.Text = " Equipped Units"
        '
        'SyncRight
        '
        Me.SyncRight.BackColor = System.Drawing.SystemColors.Window
        Me.SyncRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncRight.ForeColor = System.Drawing.Color.Black
        Me.SyncRight.Location = New System.Drawing.Point(153, 46)
        Me.SyncRight.Name = "SyncRight"
        Me.SyncRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SyncRight.Size = New System.Drawing.Size(93, 20)
        Me.SyncRight.TabIndex = 29
        Me.SyncRight.Text = "Sync Right"
        Me.SyncRight.UseVisualStyleBackColor = False
        Me.SyncRight.valrevexDisableBackColor = False
        Me.SyncRight.valrevexDisableText = False
        Me.SyncRight.valrevexDpName = "SyncRightEquipped"
        Me.SyncRight.valrevexGrpIndex = 1
        '
        'JmuxRight
        '
        Me.JmuxRight.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxRight.ForeColor = System.Drawing.Color.Black
        Me.JmuxRight.Location = New System.Drawing.Point(153, 20)
        Me.JmuxRight.Name = "JmuxRight"
        Me.JmuxRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxRight.Size = New System.Drawing.Size(93, 20)
        Me.JmuxRight.TabIndex = 28
        Me.JmuxRight.Text = "JMUX Right"
        Me.JmuxRight.UseVisualStyleBackColor = False
        Me.JmuxRight.valrevexDisableBackColor = False
        Me.JmuxRight.valrevexDisableText = False
        Me.JmuxRight.valrevexDpName = "JmuxRightEquipped"
        Me.JmuxRight.valrevexGrpIndex = 1
        '
        'SyncLeft
        '
        Me.SyncLeft.BackColor = System.Drawing.SystemColors.Window
        Me.SyncLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncLeft.ForeColor = System.Drawing.Color.Black
        Me.SyncLeft.Location = New System.Drawing.Point(16, 46)
        Me.SyncLeft.Name = "SyncLeft"
        Me.SyncLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SyncLeft.Size = New System.Drawing.Size(80, 20)
        Me.SyncLeft.TabIndex = 27
        Me.SyncLeft.Text = "Sync Left"
        Me.SyncLeft.UseVisualStyleBackColor = False
        Me.SyncLeft.valrevexDisableBackColor = False
        Me.SyncLeft.valrevexDisableText = False
        Me.SyncLeft.valrevexDpName = "SyncLeftEquipped"
        Me.SyncLeft.valrevexGrpIndex = 1
        '
        'JmuxLeft
        '
        Me.JmuxLeft.BackColor = System.Drawing.SystemColors.Window
        Me.JmuxLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxLeft.ForeColor = System.Drawing.Color.Black
        Me.JmuxLeft.Location = New System.Drawing.Point(16, 20)
        Me.JmuxLeft.Name = "JmuxLeft"
        Me.JmuxLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JmuxLeft.Size = New System.Drawing.Size(80, 20)
        Me.JmuxLeft.TabIndex = 26
        Me.JmuxLeft.Text = "JMUX Left"
        Me.JmuxLeft.UseVisualStyleBackColor = False
        Me.JmuxLeft.valrevexDisableBackColor = False
        Me.JmuxLeft.valrevexDisableText = False
        Me.JmuxLeft.valrevexDpName = "JmuxLeftEquipped"
        Me.JmuxLeft.valrevexGrpIndex = 1
        '
        'grbSetupServiceUnit
        '
        Me.grbSetupServiceUnit.Controls.Add(Me.OpticRate)
        Me.grbSetupServiceUnit.Controls.Add(Me.SentinelMode)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblOpticRate)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblSentinelMode)
        Me.grbSetupServiceUnit.Controls.Add(Me.MaxHops)
        Me.grbSetupServiceUnit.Controls.Add(Me.Ring)
        Me.grbSetupServiceUnit.Controls.Add(Me.Node)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblNode)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblMaxHops)
        Me.grbSetupServiceUnit.Controls.Add(Me.lblRing)
        Me.grbSetupServiceUnit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetupServiceUnit.Location = New System.Drawing.Point(231, 4)
        Me.grbSetupServiceUnit.Name = "grbSetupServiceUnit"
        Me.grbSetupServiceUnit.Size = New System.Drawing.Size(269, 130)
        Me.grbSetupServiceUnit.TabIndex = 8
        Me.grbSetupServiceUnit.TabStop = False
        Me.grbSetupServiceUnit.Text = " IP Service Unit"
        '
        'OpticRate
        '
        Me.OpticRate.BackColor = System.Drawing.SystemColors.Window
        Me.OpticRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpticRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRate.ForeColor = System.Drawing.Color.Black
        Me.OpticRate.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpticRate.ItemHeight = 13
        Me.OpticRate.Location = New System.Drawing.Point(184, 83)
        Me.OpticRate.MaxDropDownItems = 15
        Me.OpticRate.Name = "OpticRate"
        Me.OpticRate.Size = New System.Drawing.Size(80, 21)
        Me.OpticRate.TabIndex = 47
        Me.OpticRate.valrevexDisableText = False
        Me.OpticRate.valrevexDpAdditionalValue = Nothing
        Me.OpticRate.valrevexDpMax = 0
        Me.OpticRate.valrevexDpMin = 0
        Me.OpticRate.valrevexDpName = "OpticRate"
        Me.OpticRate.valrevexGrpIndex = 1
        '
        'SentinelMode
        '
        Me.SentinelMode.BackColor = System.Drawing.SystemColors.Window
        Me.SentinelMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SentinelMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentinelMode.ForeColor = System.Drawing.Color.Black
        Me.SentinelMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SentinelMode.ItemHeight = 13
        Me.SentinelMode.Location = New System.Drawing.Point(184, 105)
        Me.SentinelMode.MaxDropDownItems = 15
        Me.SentinelMode.Name = "SentinelMode"
        Me.SentinelMode.Size = New System.Drawing.Size(80, 21)
        Me.SentinelMode.TabIndex = 46
        Me.SentinelMode.valrevexDisableText = False
        Me.SentinelMode.valrevexDpAdditionalValue = Nothing
        Me.SentinelMode.valrevexDpMax = 0
        Me.SentinelMode.valrevexDpMin = 0
        Me.SentinelMode.valrevexDpName = "SentinelMode"
        Me.SentinelMode.valrevexGrpIndex = 1
        '
        'lblOpticRate
        '
        Me.lblOpticRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRate.Location = New System.Drawing.Point(8, 83)
        Me.lblOpticRate.Name = "lblOpticRate"
        Me.lblOpticRate.Size = New System.Drawing.Size(160, 21)
        Me.lblOpticRate.TabIndex = 45
        Me.lblOpticRate.Text = "Optic Rate"
        Me.lblOpticRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRate.valrevexDpName = "OpticRate"
        Me.lblOpticRate.valrevexGrpIndex = 1
        '
        'lblSentinelMode
        '
        Me.lblSentinelMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentinelMode.Location = New System.Drawing.Point(8, 105)
        Me.lblSentinelMode.Name = "lblSentinelMode"
        Me.lblSentinelMode.Size = New System.Drawing.Size(160, 21)
        Me.lblSentinelMode.TabIndex = 44
        Me.lblSentinelMode.Text = "Sentinel Mode"
        Me.lblSentinelMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSentinelMode.valrevexDpName = "SentinelMode"
        Me.lblSentinelMode.valrevexGrpIndex = 1
        '
        'MaxHops
        '
        Me.MaxHops.BackColor = System.Drawing.SystemColors.Window
        Me.MaxHops.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxHops.ForeColor = System.Drawing.Color.Black
        Me.MaxHops.Location = New System.Drawing.Point(184, 61)
        Me.MaxHops.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MaxHops.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MaxHops.Name = "MaxHops"
        Me.MaxHops.Size = New System.Drawing.Size(80, 21)
        Me.MaxHops.TabIndex = 41
        Me.MaxHops.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaxHops.valrevexDpMax = 255
        Me.MaxHops.valrevexDpMin = 1
        Me.MaxHops.valrevexDpName = "MaxHops"
        Me.MaxHops.valrevexGrpIndex = 1
        '
        'Ring
        '
        Me.Ring.BackColor = System.Drawing.SystemColors.Window
        Me.Ring.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ring.ForeColor = System.Drawing.Color.Black
        Me.Ring.Location = New System.Drawing.Point(184, 17)
        Me.Ring.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Ring.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Ring.Name = "Ring"
        Me.Ring.Size = New System.Drawing.Size(80, 21)
        Me.Ring.TabIndex = 40
        Me.Ring.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ring.valrevexDpMax = 254
        Me.Ring.valrevexDpMin = 1
        Me.Ring.valrevexDpName = "Ring"
        Me.Ring.valrevexGrpIndex = 1
        '
        'Node
        '
        Me.Node.BackColor = System.Drawing.SystemColors.Window
        Me.Node.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Node.ForeColor = System.Drawing.Color.Black
        Me.Node.Location = New System.Drawing.Point(184, 39)
        Me.Node.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Node.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Node.Name = "Node"
        Me.Node.Size = New System.Drawing.Size(80, 21)
        Me.Node.TabIndex = 39
        Me.Node.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Node.valrevexDpMax = 255
        Me.Node.valrevexDpMin = 1
        Me.Node.valrevexDpName = "Node"
        Me.Node.valrevexGrpIndex = 1
        '
        'lblNode
        '
        Me.lblNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNode.Location = New System.Drawing.Point(7, 39)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(161, 21)
        Me.lblNode.TabIndex = 10
        Me.lblNode.Text = "Node"
        Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNode.valrevexDpName = "Node"
        Me.lblNode.valrevexGrpIndex = 1
        '
        'lblMaxHops
        '
        Me.lblMaxHops.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHops.Location = New System.Drawing.Point(7, 61)
        Me.lblMaxHops.Name = "lblMaxHops"
        Me.lblMaxHops.Size = New System.Drawing.Size(161, 21)
        Me.lblMaxHops.TabIndex = 5
        Me.lblMaxHops.Text = "Max Node Hops"
        Me.lblMaxHops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxHops.valrevexDpName = "MaxHops"
        Me.lblMaxHops.valrevexGrpIndex = 1
        '
        'lblRing
        '
        Me.lblRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing.Location = New System.Drawing.Point(7, 17)
        Me.lblRing.Name = "lblRing"
        Me.lblRing.Size = New System.Drawing.Size(161, 21)
        Me.lblRing.TabIndex = 0
        Me.lblRing.Text = "Ring"
        Me.lblRing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRing.valrevexDpName = "Ring"
        Me.lblRing.valrevexGrpIndex = 1
        '
        'grbSetupOverhead
        '
        Me.grbSetupOverhead.Controls.Add(Me.OverheadAlloc)
        Me.grbSetupOverhead.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSetupOverhead.Location = New System.Drawing.Point(4, 4)
        Me.grbSetupOverhead.Name = "grbSetupOverhead"
        Me.grbSetupOverhead.Size = New System.Drawing.Size(218, 240)
        Me.grbSetupOverhead.TabIndex = 7
        Me.grbSetupOverhead.TabStop = False
        Me.grbSetupOverhead.Text = " Overhead Allocation"
        '
        'OverheadAlloc
        '
        Me.OverheadAlloc.Location = New System.Drawing.Point(6, 16)
        Me.OverheadAlloc.Name = "OverheadAlloc"
        Me.OverheadAlloc.OpticRate = valrevexOverheadAlloc.OpticRates.None
        Me.OverheadAlloc.Size = New System.Drawing.Size(207, 220)
        Me.OverheadAlloc.TabIndex = 0
        Me.OverheadAlloc.valrevexDpArrayIndex = 0
        Me.OverheadAlloc.valrevexGrpIndex = 1
        '
        'TabTbos
        '
        Me.TabTbos.Controls.Add(Me.tabTbosIn)
    End Sub

#End Region

End Class
