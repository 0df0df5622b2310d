Imports ValrevexControls
Imports ValrevexControls.Common
Imports ValrevexObjects.Datapoint
Imports System.Drawing
Imports System.Drawing.Drawing2D


Partial Public Class Evolution
    Inherits UnitBaseControl


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'LaserCurrent
        '
        LaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LaserCurrent.valrevexDisableBackColor = False
        LaserCurrent.valrevexDisableText = False
        LaserCurrent.valrevexDpName = "LaserCurrent"
        LaserCurrent.valrevexGrpIndex = 1
        '
        'OpticRcvLevel
        '
        OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
        OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OpticRcvLevel.ForeColor = System.Drawing.Color.Black
        OpticRcvLevel.FormatToType = valrevexLabel.FormatType.None
        OpticRcvLevel.Location = New System.Drawing.Point(169, 21)
        OpticRcvLevel.Name = "OpticRcvLevel"
        OpticRcvLevel.Size = New System.Drawing.Size(132, 21)
        OpticRcvLevel.TabIndex = 4
        OpticRcvLevel.Text = "-"
        OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        OpticRcvLevel.valrevexDisableBackColor = True
        OpticRcvLevel.valrevexDisableText = False
        OpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        OpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblOpticRcvLevel
        '
        lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblOpticRcvLevel.Location = New System.Drawing.Point(7, 20)
        lblOpticRcvLevel.Name = "lblOpticRcvLevel"
        lblOpticRcvLevel.Size = New System.Drawing.Size(135, 21)
        lblOpticRcvLevel.TabIndex = 3
        lblOpticRcvLevel.Text = "Optic Receive Level"
        lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblOpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        lblOpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblLaserCurrent
        '
        lblLaserCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblLaserCurrent.Location = New System.Drawing.Point(368, 43)
        lblLaserCurrent.Name = "lblLaserCurrent"
        lblLaserCurrent.Size = New System.Drawing.Size(135, 21)
        lblLaserCurrent.TabIndex = 9
        lblLaserCurrent.Text = "Laser Current"
        lblLaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblLaserCurrent.valrevexDpName = "LaserCurrent"
        lblLaserCurrent.valrevexGrpIndex = 1
        '
        'lblOpticLevelFail
        '
        lblOpticLevelFail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblOpticLevelFail.Location = New System.Drawing.Point(7, 64)
        lblOpticLevelFail.Name = "lblOpticLevelFail"
        lblOpticLevelFail.Size = New System.Drawing.Size(137, 21)
        lblOpticLevelFail.TabIndex = 7
        lblOpticLevelFail.Text = "Optic Level Fail @"
        lblOpticLevelFail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblOpticLevelFail.valrevexDpName = "OpticLevelFailAt"
        lblOpticLevelFail.valrevexGrpIndex = 1
        '
        'lblOpticLevelAlm
        '
        lblOpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblOpticLevelAlm.Location = New System.Drawing.Point(7, 42)
        lblOpticLevelAlm.Name = "lblOpticLevelAlm"
        lblOpticLevelAlm.Size = New System.Drawing.Size(137, 21)
        lblOpticLevelAlm.TabIndex = 5
        lblOpticLevelAlm.Text = "Optic Level Alert @"
        lblOpticLevelAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblOpticLevelAlm.valrevexDpName = "OpticLevelAlarmAt"
        lblOpticLevelAlm.valrevexGrpIndex = 1
        '
        'grbPseudoStp
        '
        Me.grbPseudoStp.Controls.Add(Me.LocalEuMacAddress)
        Me.grbPseudoStp.Controls.Add(Me.RemoteEuMacAddress)
        Me.grbPseudoStp.Controls.Add(Me.ESC1SB1)
        Me.grbPseudoStp.Controls.Add(Me.VLanId)
        Me.grbPseudoStp.Controls.Add(Me.lblVlanId)
        Me.grbPseudoStp.Controls.Add(Me.lblEtherType)
        Me.grbPseudoStp.Controls.Add(Me.lblLocalEuMacAddress)
        Me.grbPseudoStp.Controls.Add(Me.TaggedEnable)
        Me.grbPseudoStp.Controls.Add(Me.PseudoStpEnable)
        Me.grbPseudoStp.Controls.Add(Me.lblRemoteEuMacAddress)
        Me.grbPseudoStp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPseudoStp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPseudoStp.Location = New System.Drawing.Point(6, 223)
        Me.grbPseudoStp.Name = "grbPseudoStp"
        Me.grbPseudoStp.Size = New System.Drawing.Size(639, 92)
        Me.grbPseudoStp.TabIndex = 39
        Me.grbPseudoStp.TabStop = False
        Me.grbPseudoStp.Text = "Pseudo-STP"
        '
        'LocalEuMacAddress
        '
        Me.LocalEuMacAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalEuMacAddress.Location = New System.Drawing.Point(159, 61)
        Me.LocalEuMacAddress.Name = "LocalEuMacAddress"
        Me.LocalEuMacAddress.Size = New System.Drawing.Size(162, 21)
        Me.LocalEuMacAddress.TabIndex = 850
        Me.LocalEuMacAddress.valrevexDisableBackColor = False
        Me.LocalEuMacAddress.valrevexDpName = "LocalEuMacAddress"
        Me.LocalEuMacAddress.valrevexGrpIndex = 1
        '
        'RemoteEuMacAddress
        '
        Me.RemoteEuMacAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteEuMacAddress.Location = New System.Drawing.Point(159, 39)
        Me.RemoteEuMacAddress.Name = "RemoteEuMacAddress"
        Me.RemoteEuMacAddress.Size = New System.Drawing.Size(162, 21)
        Me.RemoteEuMacAddress.TabIndex = 850
        Me.RemoteEuMacAddress.valrevexDisableBackColor = False
        Me.RemoteEuMacAddress.valrevexDpName = "RemoteEuMacAddress"
        Me.RemoteEuMacAddress.valrevexGrpIndex = 1
        '
        'ESC1SB1
        '
        Me.ESC1SB1.BackColor = System.Drawing.SystemColors.Window
        Me.ESC1SB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESC1SB1.ForeColor = System.Drawing.Color.Black
        Me.ESC1SB1.Hexadecimal = True
        Me.ESC1SB1.Location = New System.Drawing.Point(495, 61)
        Me.ESC1SB1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ESC1SB1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ESC1SB1.Name = "ESC1SB1"
        Me.ESC1SB1.Size = New System.Drawing.Size(137, 21)
        Me.ESC1SB1.TabIndex = 848
        Me.ESC1SB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ESC1SB1.valrevexDpMax = 65535
        Me.ESC1SB1.valrevexDpMin = 1
        Me.ESC1SB1.valrevexDpName = "EtherType"
        Me.ESC1SB1.valrevexGrpIndex = 1
        '
        'VLanId
        '
        Me.VLanId.BackColor = System.Drawing.SystemColors.Window
        Me.VLanId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VLanId.ForeColor = System.Drawing.Color.Black
        Me.VLanId.Location = New System.Drawing.Point(495, 39)
        Me.VLanId.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.VLanId.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.VLanId.Name = "VLanId"
        Me.VLanId.Size = New System.Drawing.Size(137, 21)
        Me.VLanId.TabIndex = 845
        Me.VLanId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VLanId.valrevexDpMax = 4000
        Me.VLanId.valrevexDpMin = 1
        Me.VLanId.valrevexDpName = "VLanId"
        Me.VLanId.valrevexGrpIndex = 1
        '
        'lblVlanId
        '
        Me.lblVlanId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlanId.Location = New System.Drawing.Point(344, 39)
        Me.lblVlanId.Name = "lblVlanId"
        Me.lblVlanId.Size = New System.Drawing.Size(137, 21)
        Me.lblVlanId.TabIndex = 89
        Me.lblVlanId.Text = "VLAN ID"
        Me.lblVlanId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVlanId.valrevexDpName = "VLanId"
        Me.lblVlanId.valrevexGrpIndex = 1
        '
        'lblEtherType
        '
        Me.lblEtherType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtherType.Location = New System.Drawing.Point(344, 61)
        Me.lblEtherType.Name = "lblEtherType"
        Me.lblEtherType.Size = New System.Drawing.Size(137, 21)
        Me.lblEtherType.TabIndex = 89
        Me.lblEtherType.Text = "EtherType"
        Me.lblEtherType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEtherType.valrevexDpName = "EtherType"
        Me.lblEtherType.valrevexGrpIndex = 1
        '
        'lblLocalEuMacAddress
        '
        Me.lblLocalEuMacAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalEuMacAddress.Location = New System.Drawing.Point(8, 61)
        Me.lblLocalEuMacAddress.Name = "lblLocalEuMacAddress"
        Me.lblLocalEuMacAddress.Size = New System.Drawing.Size(137, 21)
        Me.lblLocalEuMacAddress.TabIndex = 89
        Me.lblLocalEuMacAddress.Text = "Local EU MAC Address"
        Me.lblLocalEuMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalEuMacAddress.valrevexDpName = "LocalEuMacAddress"
        Me.lblLocalEuMacAddress.valrevexGrpIndex = 1
        '
        'TaggedEnable
        '
        Me.TaggedEnable.BackColor = System.Drawing.SystemColors.Window
        Me.TaggedEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TaggedEnable.Checked = True
        Me.TaggedEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TaggedEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaggedEnable.Location = New System.Drawing.Point(344, 16)
        Me.TaggedEnable.Name = "TaggedEnable"
        Me.TaggedEnable.Size = New System.Drawing.Size(166, 21)
        Me.TaggedEnable.TabIndex = 88
        Me.TaggedEnable.Text = "Tagged"
        Me.TaggedEnable.UseVisualStyleBackColor = False
        Me.TaggedEnable.valrevexAllowCheckedWhenDisabled = False
        Me.TaggedEnable.valrevexDisableBackColor = False
        Me.TaggedEnable.valrevexDisableText = False
        Me.TaggedEnable.valrevexDpName = "TaggedEnable"
        Me.TaggedEnable.valrevexGrpIndex = 1
        '
        'PseudoStpEnable
        '
        Me.PseudoStpEnable.BackColor = System.Drawing.SystemColors.Window
        Me.PseudoStpEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PseudoStpEnable.Checked = True
        Me.PseudoStpEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PseudoStpEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PseudoStpEnable.Location = New System.Drawing.Point(8, 16)
        Me.PseudoStpEnable.Name = "PseudoStpEnable"
        Me.PseudoStpEnable.Size = New System.Drawing.Size(166, 21)
        Me.PseudoStpEnable.TabIndex = 88
        Me.PseudoStpEnable.Text = "Pseudo-STP Enable"
        Me.PseudoStpEnable.UseVisualStyleBackColor = False
        Me.PseudoStpEnable.valrevexAllowCheckedWhenDisabled = False
        Me.PseudoStpEnable.valrevexDisableBackColor = False
        Me.PseudoStpEnable.valrevexDisableText = False
        Me.PseudoStpEnable.valrevexDpName = "PseudoStpEnable"
        Me.PseudoStpEnable.valrevexGrpIndex = 1
        '
        'lblRemoteEuMacAddress
        '
        Me.lblRemoteEuMacAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemoteEuMacAddress.Location = New System.Drawing.Point(8, 39)
        Me.lblRemoteEuMacAddress.Name = "lblRemoteEuMacAddress"
        Me.lblRemoteEuMacAddress.Size = New System.Drawing.Size(177, 21)
        Me.lblRemoteEuMacAddress.TabIndex = 89
        Me.lblRemoteEuMacAddress.Text = "Remote EU MAC Address"
        Me.lblRemoteEuMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemoteEuMacAddress.valrevexDpName = "RemoteEuMacAddress"
        Me.lblRemoteEuMacAddress.valrevexGrpIndex = 1
        '
        'grbCbwPorts
        '
        Me.grbCbwPorts.Controls.Add(Me.StatusR)
        Me.grbCbwPorts.Controls.Add(Me.CbwPortR)
        Me.grbCbwPorts.Controls.Add(Me.NodeR)
        Me.grbCbwPorts.Controls.Add(Me.CbwPortL)
        Me.grbCbwPorts.Controls.Add(Me.NodeL)
        Me.grbCbwPorts.Controls.Add(Me.RingR)
        Me.grbCbwPorts.Controls.Add(Me.RingL)
        Me.grbCbwPorts.Controls.Add(Me.StatusL)
        Me.grbCbwPorts.Controls.Add(Me.lblEnable)
        Me.grbCbwPorts.Controls.Add(Me.lblStatus)
        Me.grbCbwPorts.Controls.Add(Me.lblNode)
        Me.grbCbwPorts.Controls.Add(Me.lblRing)
        Me.grbCbwPorts.Controls.Add(Me.EnableL)
        Me.grbCbwPorts.Controls.Add(Me.EnableR)
        Me.grbCbwPorts.Controls.Add(Me.lblCbwPort)
        Me.grbCbwPorts.Controls.Add(Me.lblCbwR)
        Me.grbCbwPorts.Controls.Add(Me.lblCbwL)
        Me.grbCbwPorts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbCbwPorts.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbCbwPorts.Location = New System.Drawing.Point(6, 122)
        Me.grbCbwPorts.Name = "grbCbwPorts"
        Me.grbCbwPorts.Size = New System.Drawing.Size(347, 92)
        Me.grbCbwPorts.TabIndex = 39
        Me.grbCbwPorts.TabStop = False
        Me.grbCbwPorts.Text = "CBW Ports"
        '
        'StatusR
        '
        Me.StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusR.ForeColor = System.Drawing.Color.Black
        Me.StatusR.FormatToType = valrevexLabel.FormatType.None
        Me.StatusR.Location = New System.Drawing.Point(98, 59)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(78, 21)
        Me.StatusR.TabIndex = 40
        Me.StatusR.Text = "-"
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpArrayIndex = 1
        Me.StatusR.valrevexDpName = "CbwStatus"
        Me.StatusR.valrevexGrpIndex = 1
        '
        'CbwPortR
        '
        Me.CbwPortR.BackColor = System.Drawing.SystemColors.Control
        Me.CbwPortR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwPortR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwPortR.ForeColor = System.Drawing.Color.Black
        Me.CbwPortR.FormatToType = valrevexLabel.FormatType.None
        Me.CbwPortR.Location = New System.Drawing.Point(272, 59)
        Me.CbwPortR.Name = "CbwPortR"
        Me.CbwPortR.Size = New System.Drawing.Size(65, 21)
        Me.CbwPortR.TabIndex = 40
        Me.CbwPortR.Text = "-"
        Me.CbwPortR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwPortR.valrevexDisableBackColor = False
        Me.CbwPortR.valrevexDisableText = False
        Me.CbwPortR.valrevexDpArrayIndex = 1
        Me.CbwPortR.valrevexDpName = "CbwPort"
        Me.CbwPortR.valrevexGrpIndex = 1
        '
        'NodeR
        '
        Me.NodeR.BackColor = System.Drawing.SystemColors.Control
        Me.NodeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NodeR.ForeColor = System.Drawing.Color.Black
        Me.NodeR.FormatToType = valrevexLabel.FormatType.None
        Me.NodeR.Location = New System.Drawing.Point(224, 59)
        Me.NodeR.Name = "NodeR"
        Me.NodeR.Size = New System.Drawing.Size(47, 21)
        Me.NodeR.TabIndex = 40
        Me.NodeR.Text = "-"
        Me.NodeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NodeR.valrevexDisableBackColor = False
        Me.NodeR.valrevexDisableText = False
        Me.NodeR.valrevexDpArrayIndex = 1
        Me.NodeR.valrevexDpName = "CbwNode"
        Me.NodeR.valrevexGrpIndex = 1
        '
        'CbwPortL
        '
        Me.CbwPortL.BackColor = System.Drawing.SystemColors.Control
        Me.CbwPortL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwPortL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwPortL.ForeColor = System.Drawing.Color.Black
        Me.CbwPortL.FormatToType = valrevexLabel.FormatType.None
        Me.CbwPortL.Location = New System.Drawing.Point(272, 37)
        Me.CbwPortL.Name = "CbwPortL"
        Me.CbwPortL.Size = New System.Drawing.Size(65, 21)
        Me.CbwPortL.TabIndex = 40
        Me.CbwPortL.Text = "-"
        Me.CbwPortL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwPortL.valrevexDisableBackColor = False
        Me.CbwPortL.valrevexDisableText = False
        Me.CbwPortL.valrevexDpName = "CbwPort"
        Me.CbwPortL.valrevexGrpIndex = 1
        '
        'NodeL
        '
        Me.NodeL.BackColor = System.Drawing.SystemColors.Control
        Me.NodeL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NodeL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NodeL.ForeColor = System.Drawing.Color.Black
        Me.NodeL.FormatToType = valrevexLabel.FormatType.None
        Me.NodeL.Location = New System.Drawing.Point(224, 37)
        Me.NodeL.Name = "NodeL"
        Me.NodeL.Size = New System.Drawing.Size(47, 21)
        Me.NodeL.TabIndex = 40
        Me.NodeL.Text = "-"
        Me.NodeL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NodeL.valrevexDisableBackColor = False
        Me.NodeL.valrevexDisableText = False
        Me.NodeL.valrevexDpName = "CbwNode"
        Me.NodeL.valrevexGrpIndex = 1
        '
        'RingR
        '
        Me.RingR.BackColor = System.Drawing.SystemColors.Control
        Me.RingR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingR.ForeColor = System.Drawing.Color.Black
        Me.RingR.FormatToType = valrevexLabel.FormatType.None
        Me.RingR.Location = New System.Drawing.Point(177, 59)
        Me.RingR.Name = "RingR"
        Me.RingR.Size = New System.Drawing.Size(47, 21)
        Me.RingR.TabIndex = 40
        Me.RingR.Text = "-"
        Me.RingR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RingR.valrevexDisableBackColor = False
        Me.RingR.valrevexDisableText = False
        Me.RingR.valrevexDpArrayIndex = 1
        Me.RingR.valrevexDpName = "CbwRing"
        Me.RingR.valrevexGrpIndex = 1
        '
        'RingL
        '
        Me.RingL.BackColor = System.Drawing.SystemColors.Control
        Me.RingL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RingL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingL.ForeColor = System.Drawing.Color.Black
        Me.RingL.FormatToType = valrevexLabel.FormatType.None
        Me.RingL.Location = New System.Drawing.Point(177, 37)
        Me.RingL.Name = "RingL"
        Me.RingL.Size = New System.Drawing.Size(47, 21)
        Me.RingL.TabIndex = 40
        Me.RingL.Text = "-"
        Me.RingL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RingL.valrevexDisableBackColor = False
        Me.RingL.valrevexDisableText = False
        Me.RingL.valrevexDpName = "CbwRing"
        Me.RingL.valrevexGrpIndex = 1
        '
        'StatusL
        '
        Me.StatusL.BackColor = System.Drawing.SystemColors.Control
        Me.StatusL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusL.ForeColor = System.Drawing.Color.Black
        Me.StatusL.FormatToType = valrevexLabel.FormatType.None
        Me.StatusL.Location = New System.Drawing.Point(98, 37)
        Me.StatusL.Name = "StatusL"
        Me.StatusL.Size = New System.Drawing.Size(78, 21)
        Me.StatusL.TabIndex = 40
        Me.StatusL.Text = "-"
        Me.StatusL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusL.valrevexDisableBackColor = False
        Me.StatusL.valrevexDisableText = False
        Me.StatusL.valrevexDpName = "CbwStatus"
        Me.StatusL.valrevexGrpIndex = 1
        '
        'lblEnable
        '
        Me.lblEnable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnable.Location = New System.Drawing.Point(46, 15)
        Me.lblEnable.Name = "lblEnable"
        Me.lblEnable.Size = New System.Drawing.Size(50, 18)
        Me.lblEnable.TabIndex = 32
        Me.lblEnable.Text = "Enable"
        Me.lblEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEnable.valrevexDpName = "FetConfigEnabled"
        Me.lblEnable.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(98, 15)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(78, 18)
        Me.lblStatus.TabIndex = 14
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.valrevexDpName = "CbwStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'lblNode
        '
        Me.lblNode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNode.Location = New System.Drawing.Point(224, 15)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(47, 18)
        Me.lblNode.TabIndex = 13
        Me.lblNode.Text = "Node"
        Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNode.valrevexDpName = "CbwNode"
        Me.lblNode.valrevexGrpIndex = 1
        '
        'lblRing
        '
        Me.lblRing.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing.Location = New System.Drawing.Point(177, 15)
        Me.lblRing.Name = "lblRing"
        Me.lblRing.Size = New System.Drawing.Size(47, 18)
        Me.lblRing.TabIndex = 13
        Me.lblRing.Text = "Ring"
        Me.lblRing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRing.valrevexDpName = "CbwRing"
        Me.lblRing.valrevexGrpIndex = 1
        '
        'EnableL
        '
        Me.EnableL.BackColor = System.Drawing.SystemColors.Window
        Me.EnableL.Checked = True
        Me.EnableL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableL.ForeColor = System.Drawing.Color.Black
        Me.EnableL.Location = New System.Drawing.Point(57, 37)
        Me.EnableL.Name = "EnableL"
        Me.EnableL.Size = New System.Drawing.Size(20, 21)
        Me.EnableL.TabIndex = 1
        Me.EnableL.UseVisualStyleBackColor = False
        Me.EnableL.valrevexAllowCheckedWhenDisabled = False
        Me.EnableL.valrevexDisableBackColor = False
        Me.EnableL.valrevexDisableText = False
        Me.EnableL.valrevexDpName = "CbwEnable"
        Me.EnableL.valrevexGrpIndex = 1
        '
        'EnableR
        '
        Me.EnableR.BackColor = System.Drawing.SystemColors.Window
        Me.EnableR.Checked = True
        Me.EnableR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableR.ForeColor = System.Drawing.Color.Black
        Me.EnableR.Location = New System.Drawing.Point(57, 59)
        Me.EnableR.Name = "EnableR"
        Me.EnableR.Size = New System.Drawing.Size(20, 21)
        Me.EnableR.TabIndex = 2
        Me.EnableR.UseVisualStyleBackColor = False
        Me.EnableR.valrevexAllowCheckedWhenDisabled = False
        Me.EnableR.valrevexDisableBackColor = False
        Me.EnableR.valrevexDisableText = False
        Me.EnableR.valrevexDpArrayIndex = 1
        Me.EnableR.valrevexDpName = "CbwEnable"
        Me.EnableR.valrevexGrpIndex = 1
        '
        'lblCbwPort
        '
        Me.lblCbwPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwPort.Location = New System.Drawing.Point(272, 15)
        Me.lblCbwPort.Name = "lblCbwPort"
        Me.lblCbwPort.Size = New System.Drawing.Size(65, 18)
        Me.lblCbwPort.TabIndex = 14
        Me.lblCbwPort.Text = "CBW Port"
        Me.lblCbwPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCbwPort.valrevexDpName = "CbwPort"
        Me.lblCbwPort.valrevexGrpIndex = 1
        '
        'lblCbwR
        '
        Me.lblCbwR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwR.Location = New System.Drawing.Point(8, 59)
        Me.lblCbwR.Name = "lblCbwR"
        Me.lblCbwR.Size = New System.Drawing.Size(69, 21)
        Me.lblCbwR.TabIndex = 35
        Me.lblCbwR.Text = "CBW-R"
        Me.lblCbwR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCbwL
        '
        Me.lblCbwL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwL.Location = New System.Drawing.Point(8, 37)
        Me.lblCbwL.Name = "lblCbwL"
        Me.lblCbwL.Size = New System.Drawing.Size(69, 21)
        Me.lblCbwL.TabIndex = 34
        Me.lblCbwL.Text = "CBW-L"
        Me.lblCbwL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabWis
        '
        Me.tabWis.BackColor = System.Drawing.SystemColors.Control
        Me.tabWis.Controls.Add(Me.TabVts)
        Me.tabWis.Controls.Add(Me.grbWisDiagnostics)
        Me.tabWis.Location = New System.Drawing.Point(4, 23)
        Me.tabWis.Name = "tabWis"
        Me.tabWis.Size = New System.Drawing.Size(656, 492)
        Me.tabWis.TabIndex = 2
        Me.tabWis.Text = "WIS Diagnostics"
        '
        'TabVts
        '
        Me.TabVts.Controls.Add(Me.tabStatus)
        Me.TabVts.Controls.Add(Me.tabTestSetup)
        Me.TabVts.Location = New System.Drawing.Point(3, 113)
        Me.TabVts.Name = "TabVts"
        Me.TabVts.SelectedIndex = 0
        Me.TabVts.Size = New System.Drawing.Size(650, 379)
        Me.TabVts.TabIndex = 41
        '
        'tabStatus
        '
        Me.tabStatus.BackColor = System.Drawing.SystemColors.Control
        Me.tabStatus.Controls.Add(Me.lblCbwRPortDisabledStatus)
        Me.tabStatus.Controls.Add(Me.lblCbwLPortDisabledStatus)
        Me.tabStatus.Controls.Add(Me.pnlStatusRight)
        Me.tabStatus.Controls.Add(Me.pnlStatusLeft)
        Me.tabStatus.Controls.Add(Me.Label80)
        Me.tabStatus.Controls.Add(Me.Label75)
        Me.tabStatus.Controls.Add(Me.Label79)
        Me.tabStatus.Controls.Add(Me.Label74)
        Me.tabStatus.Controls.Add(Me.Label78)
        Me.tabStatus.Controls.Add(Me.Label73)
        Me.tabStatus.Controls.Add(Me.Label77)
        Me.tabStatus.Controls.Add(Me.Label72)
        Me.tabStatus.Controls.Add(Me.Label76)
        Me.tabStatus.Controls.Add(Me.Label71)
        Me.tabStatus.Location = New System.Drawing.Point(4, 23)
        Me.tabStatus.Name = "tabStatus"
        Me.tabStatus.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStatus.Size = New System.Drawing.Size(642, 352)
        Me.tabStatus.TabIndex = 0
        Me.tabStatus.Text = "Status"
        '
        'lblCbwRPortDisabledStatus
        '
        Me.lblCbwRPortDisabledStatus.AutoSize = True
        Me.lblCbwRPortDisabledStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwRPortDisabledStatus.Location = New System.Drawing.Point(434, 150)
        Me.lblCbwRPortDisabledStatus.Name = "lblCbwRPortDisabledStatus"
        Me.lblCbwRPortDisabledStatus.Size = New System.Drawing.Size(147, 14)
        Me.lblCbwRPortDisabledStatus.TabIndex = 551
        Me.lblCbwRPortDisabledStatus.Text = "CBW-R Port is disabled"
        '
        'lblCbwLPortDisabledStatus
        '
        Me.lblCbwLPortDisabledStatus.AutoSize = True
        Me.lblCbwLPortDisabledStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwLPortDisabledStatus.Location = New System.Drawing.Point(100, 150)
        Me.lblCbwLPortDisabledStatus.Name = "lblCbwLPortDisabledStatus"
        Me.lblCbwLPortDisabledStatus.Size = New System.Drawing.Size(145, 14)
        Me.lblCbwLPortDisabledStatus.TabIndex = 551
        Me.lblCbwLPortDisabledStatus.Text = "CBW-L Port is disabled"
        '
        'pnlStatusRight
        '
        Me.pnlStatusRight.Controls.Add(Me.Label10)
        Me.pnlStatusRight.Controls.Add(Me.Label58)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel88)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus29)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus30)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus33)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus56)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus39)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus50)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus31)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus52)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus37)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus46)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus34)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus55)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus40)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus49)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus35)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus54)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus41)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus48)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus32)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus51)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus38)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus45)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus36)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus53)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus42)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus47)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel87)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus44)
        Me.pnlStatusRight.Controls.Add(Me.Label11)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus43)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel86)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel13)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel85)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel14)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel84)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel15)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel83)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel16)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel82)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel89)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel81)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel90)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel80)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel91)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel79)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel92)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel78)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel93)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel77)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel94)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel76)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel95)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel75)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel96)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel74)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel97)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel73)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel98)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel72)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel99)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel71)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel100)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel70)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel101)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel69)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel102)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel68)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel103)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel67)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel104)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel66)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel105)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel65)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel106)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel12)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel107)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel11)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel108)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel10)
        Me.pnlStatusRight.Controls.Add(Me.Label17)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel9)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel109)
        Me.pnlStatusRight.Controls.Add(Me.Label70)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel110)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel112)
        Me.pnlStatusRight.Controls.Add(Me.Label18)
        Me.pnlStatusRight.Controls.Add(Me.ValrevexLabel111)
        Me.pnlStatusRight.Location = New System.Drawing.Point(352, 7)
        Me.pnlStatusRight.Name = "pnlStatusRight"
        Me.pnlStatusRight.Size = New System.Drawing.Size(284, 308)
        Me.pnlStatusRight.TabIndex = 550
        Me.pnlStatusRight.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 14)
        Me.Label10.TabIndex = 464
        Me.Label10.Text = "VT"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(80, 1)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 14)
        Me.Label58.TabIndex = 445
        Me.Label58.Text = "CBW"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValrevexLabel88
        '
        Me.ValrevexLabel88.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValrevexLabel88.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel88.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel88.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel88.Location = New System.Drawing.Point(80, 17)
        Me.ValrevexLabel88.Name = "ValrevexLabel88"
        Me.ValrevexLabel88.Size = New System.Drawing.Size(41, 21)
        Me.ValrevexLabel88.TabIndex = 454
        Me.ValrevexLabel88.Text = "-"
        Me.ValrevexLabel88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel88.valrevexDisableBackColor = False
        Me.ValrevexLabel88.valrevexDisableText = False
        Me.ValrevexLabel88.valrevexDpName = "VtCbwStatusR1"
        Me.ValrevexLabel88.valrevexGrpIndex = 2
        '
        'lblVtStatus29
        '
        Me.lblVtStatus29.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus29.Location = New System.Drawing.Point(1, 17)
        Me.lblVtStatus29.Name = "lblVtStatus29"
        Me.lblVtStatus29.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus29.TabIndex = 446
        Me.lblVtStatus29.Tag = "29"
        Me.lblVtStatus29.Text = "#29"
        Me.lblVtStatus29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus30
        '
        Me.lblVtStatus30.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus30.Location = New System.Drawing.Point(1, 37)
        Me.lblVtStatus30.Name = "lblVtStatus30"
        Me.lblVtStatus30.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus30.TabIndex = 460
        Me.lblVtStatus30.Tag = "30"
        Me.lblVtStatus30.Text = "#30"
        Me.lblVtStatus30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus33
        '
        Me.lblVtStatus33.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus33.Location = New System.Drawing.Point(1, 97)
        Me.lblVtStatus33.Name = "lblVtStatus33"
        Me.lblVtStatus33.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus33.TabIndex = 447
        Me.lblVtStatus33.Tag = "33"
        Me.lblVtStatus33.Text = "#33"
        Me.lblVtStatus33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus56
        '
        Me.lblVtStatus56.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus56.Location = New System.Drawing.Point(154, 277)
        Me.lblVtStatus56.Name = "lblVtStatus56"
        Me.lblVtStatus56.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus56.TabIndex = 541
        Me.lblVtStatus56.Tag = "56"
        Me.lblVtStatus56.Text = "#56"
        Me.lblVtStatus56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus39
        '
        Me.lblVtStatus39.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus39.Location = New System.Drawing.Point(1, 217)
        Me.lblVtStatus39.Name = "lblVtStatus39"
        Me.lblVtStatus39.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus39.TabIndex = 448
        Me.lblVtStatus39.Tag = "39"
        Me.lblVtStatus39.Text = "#39"
        Me.lblVtStatus39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus50
        '
        Me.lblVtStatus50.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus50.Location = New System.Drawing.Point(154, 157)
        Me.lblVtStatus50.Name = "lblVtStatus50"
        Me.lblVtStatus50.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus50.TabIndex = 542
        Me.lblVtStatus50.Tag = "50"
        Me.lblVtStatus50.Text = "#50"
        Me.lblVtStatus50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus31
        '
        Me.lblVtStatus31.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus31.Location = New System.Drawing.Point(1, 57)
        Me.lblVtStatus31.Name = "lblVtStatus31"
        Me.lblVtStatus31.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus31.TabIndex = 449
        Me.lblVtStatus31.Tag = "31"
        Me.lblVtStatus31.Text = "#31"
        Me.lblVtStatus31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus52
        '
        Me.lblVtStatus52.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus52.Location = New System.Drawing.Point(154, 197)
        Me.lblVtStatus52.Name = "lblVtStatus52"
        Me.lblVtStatus52.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus52.TabIndex = 547
        Me.lblVtStatus52.Tag = "52"
        Me.lblVtStatus52.Text = "#52"
        Me.lblVtStatus52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus37
        '
        Me.lblVtStatus37.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus37.Location = New System.Drawing.Point(1, 177)
        Me.lblVtStatus37.Name = "lblVtStatus37"
        Me.lblVtStatus37.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus37.TabIndex = 450
        Me.lblVtStatus37.Tag = "37"
        Me.lblVtStatus37.Text = "#37"
        Me.lblVtStatus37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus46
        '
        Me.lblVtStatus46.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus46.Location = New System.Drawing.Point(154, 77)
        Me.lblVtStatus46.Name = "lblVtStatus46"
        Me.lblVtStatus46.Size = New System.Drawing.Size(32, 21)
        Me.lblVtStatus46.TabIndex = 543
        Me.lblVtStatus46.Tag = "46"
        Me.lblVtStatus46.Text = "#46"
        Me.lblVtStatus46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVtStatus34
        '
        Me.lblVtStatus34.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblVtStatus34.Location = New System.Drawing.Point(1, 117)
        Me.lblVtStatus34.Name = "lblVtStatus34"
        Me.lblVtStatus34.Size = New System.Drawing.Size(32, 21)
    End Sub

#End Region

End Class
