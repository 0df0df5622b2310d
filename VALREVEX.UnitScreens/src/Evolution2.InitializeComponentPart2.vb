#Region " Imports "

Imports System
Imports ValrevexControls

#End Region

Partial Public Class Evolution2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'FiberDistance
        '
        FiberDistance.valrevexDisableText = False
        FiberDistance.valrevexDpName = "FiberDistance"
        FiberDistance.valrevexGrpIndex = 1
        '
        'SfpDistance
        '
        Me.SfpDistance.BackColor = System.Drawing.SystemColors.Control
        Me.SfpDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpDistance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpDistance.ForeColor = System.Drawing.Color.Black
        Me.SfpDistance.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.SfpDistance.Location = New System.Drawing.Point(569, 66)
        Me.SfpDistance.Name = "SfpDistance"
        Me.SfpDistance.Size = New System.Drawing.Size(64, 21)
        Me.SfpDistance.TabIndex = 17
        Me.SfpDistance.Text = "-"
        Me.SfpDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpDistance.valrevexDisableBackColor = False
        Me.SfpDistance.valrevexDisableText = False
        Me.SfpDistance.valrevexDpName = "LinkMode"
        Me.SfpDistance.valrevexGrpIndex = 1
        '
        'Wavelength
        '
        Me.Wavelength.BackColor = System.Drawing.SystemColors.Control
        Me.Wavelength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Wavelength.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wavelength.ForeColor = System.Drawing.Color.Black
        Me.Wavelength.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.Wavelength.Location = New System.Drawing.Point(501, 66)
        Me.Wavelength.Name = "Wavelength"
        Me.Wavelength.Size = New System.Drawing.Size(68, 21)
        Me.Wavelength.TabIndex = 16
        Me.Wavelength.Text = "-"
        Me.Wavelength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Wavelength.valrevexDisableBackColor = False
        Me.Wavelength.valrevexDisableText = False
        Me.Wavelength.valrevexDpName = "LaserWavelength"
        Me.Wavelength.valrevexGrpIndex = 1
        '
        'FiberType
        '
        Me.FiberType.BackColor = System.Drawing.SystemColors.Control
        Me.FiberType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberType.ForeColor = System.Drawing.Color.Black
        Me.FiberType.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FiberType.Location = New System.Drawing.Point(414, 66)
        Me.FiberType.Name = "FiberType"
        Me.FiberType.Size = New System.Drawing.Size(33, 21)
        Me.FiberType.TabIndex = 15
        Me.FiberType.Text = "-"
        Me.FiberType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberType.valrevexDisableBackColor = False
        Me.FiberType.valrevexDisableText = False
        Me.FiberType.valrevexDpName = "FiberType"
        Me.FiberType.valrevexGrpIndex = 1
        '
        'XmtLevel
        '
        Me.XmtLevel.BackColor = System.Drawing.SystemColors.Control
        Me.XmtLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.XmtLevel.Location = New System.Drawing.Point(501, 21)
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(132, 21)
        Me.XmtLevel.TabIndex = 12
        Me.XmtLevel.Text = "-"
        Me.XmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtLevel.valrevexDisableBackColor = True
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpName = "OpticXmtLevel"
        Me.XmtLevel.valrevexGrpIndex = 1
        '
        'lblXmtLvl
        '
        Me.lblXmtLvl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLvl.Location = New System.Drawing.Point(338, 21)
        Me.lblXmtLvl.Name = "lblXmtLvl"
        Me.lblXmtLvl.Size = New System.Drawing.Size(135, 21)
        Me.lblXmtLvl.TabIndex = 11
        Me.lblXmtLvl.Text = "Optic Xmt Level"
        Me.lblXmtLvl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLvl.valrevexDpName = "OpticXmtLevel"
        Me.lblXmtLvl.valrevexGrpIndex = 1
        '
        'OpticLevelFailAt
        '
        Me.OpticLevelFailAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelFailAt.Location = New System.Drawing.Point(142, 65)
        Me.OpticLevelFailAt.Name = "OpticLevelFailAt"
        Me.OpticLevelFailAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelFailAt.TabIndex = 8
        Me.OpticLevelFailAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelFailAt.valrevexDpName = "OpticLevelFailAt"
        Me.OpticLevelFailAt.valrevexGrpIndex = 1
        '
        'OpticLevelAlarmAt
        '
        Me.OpticLevelAlarmAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelAlarmAt.Location = New System.Drawing.Point(142, 43)
        Me.OpticLevelAlarmAt.Name = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelAlarmAt.TabIndex = 6
        Me.OpticLevelAlarmAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelAlarmAt.valrevexDpName = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.valrevexGrpIndex = 1
        '
        'FiberRate
        '
        Me.FiberRate.BackColor = System.Drawing.SystemColors.Control
        Me.FiberRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberRate.ForeColor = System.Drawing.Color.Black
        Me.FiberRate.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.FiberRate.Location = New System.Drawing.Point(373, 66)
        Me.FiberRate.Name = "FiberRate"
        Me.FiberRate.Size = New System.Drawing.Size(41, 21)
        Me.FiberRate.TabIndex = 14
        Me.FiberRate.Text = "-"
        Me.FiberRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberRate.valrevexDisableBackColor = False
        Me.FiberRate.valrevexDisableText = False
        Me.FiberRate.valrevexDpName = "FiberRate"
        Me.FiberRate.valrevexGrpIndex = 1
        '
        'lblFotId
        '
        Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotId.Location = New System.Drawing.Point(338, 66)
        Me.lblFotId.Name = "lblFotId"
        Me.lblFotId.Size = New System.Drawing.Size(53, 21)
        Me.lblFotId.TabIndex = 13
        Me.lblFotId.Text = "Type"
        Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotId.valrevexDpName = "FiberMode"
        Me.lblFotId.valrevexGrpIndex = 1
        '
        'LaserCurrent
        '
        Me.LaserCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.LaserCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LaserCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaserCurrent.ForeColor = System.Drawing.Color.Black
        Me.LaserCurrent.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.LaserCurrent.Location = New System.Drawing.Point(501, 43)
        Me.LaserCurrent.Name = "LaserCurrent"
        Me.LaserCurrent.Size = New System.Drawing.Size(132, 21)
        Me.LaserCurrent.TabIndex = 10
        Me.LaserCurrent.Text = "-"
        Me.LaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LaserCurrent.valrevexDisableBackColor = False
        Me.LaserCurrent.valrevexDisableText = False
        Me.LaserCurrent.valrevexDpName = "LaserCurrent"
        Me.LaserCurrent.valrevexGrpIndex = 1
        '
        'OpticRcvLevel
        '
        Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
        Me.OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRcvLevel.ForeColor = System.Drawing.Color.Black
        Me.OpticRcvLevel.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OpticRcvLevel.Location = New System.Drawing.Point(142, 21)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(132, 21)
        Me.OpticRcvLevel.TabIndex = 4
        Me.OpticRcvLevel.Text = "-"
        Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpticRcvLevel.valrevexDisableBackColor = True
        Me.OpticRcvLevel.valrevexDisableText = False
        Me.OpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.OpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblOpticRcvLevel
        '
        Me.lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRcvLevel.Location = New System.Drawing.Point(7, 20)
        Me.lblOpticRcvLevel.Name = "lblOpticRcvLevel"
        Me.lblOpticRcvLevel.Size = New System.Drawing.Size(135, 21)
        Me.lblOpticRcvLevel.TabIndex = 3
        Me.lblOpticRcvLevel.Text = "Optic Receive Level"
        Me.lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.lblOpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblLaserCurrent
        '
        Me.lblLaserCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaserCurrent.Location = New System.Drawing.Point(338, 43)
        Me.lblLaserCurrent.Name = "lblLaserCurrent"
        Me.lblLaserCurrent.Size = New System.Drawing.Size(135, 21)
        Me.lblLaserCurrent.TabIndex = 9
        Me.lblLaserCurrent.Text = "Laser Current"
        Me.lblLaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLaserCurrent.valrevexDpName = "LaserCurrent"
        Me.lblLaserCurrent.valrevexGrpIndex = 1
        '
        'lblOpticLevelFail
        '
        Me.lblOpticLevelFail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelFail.Location = New System.Drawing.Point(7, 64)
        Me.lblOpticLevelFail.Name = "lblOpticLevelFail"
        Me.lblOpticLevelFail.Size = New System.Drawing.Size(137, 21)
        Me.lblOpticLevelFail.TabIndex = 7
        Me.lblOpticLevelFail.Text = "Optic Level Fail @"
        Me.lblOpticLevelFail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelFail.valrevexDpName = "OpticLevelFailAt"
        Me.lblOpticLevelFail.valrevexGrpIndex = 1
        '
        'lblOpticLevelAlm
        '
        Me.lblOpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelAlm.Location = New System.Drawing.Point(7, 42)
        Me.lblOpticLevelAlm.Name = "lblOpticLevelAlm"
        Me.lblOpticLevelAlm.Size = New System.Drawing.Size(137, 21)
        Me.lblOpticLevelAlm.TabIndex = 5
        Me.lblOpticLevelAlm.Text = "Optic Level Alert @"
        Me.lblOpticLevelAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelAlm.valrevexDpName = "OpticLevelAlarmAt"
        Me.lblOpticLevelAlm.valrevexGrpIndex = 1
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
        Me.grbCbwPorts.Location = New System.Drawing.Point(6, 146)
        Me.grbCbwPorts.Name = "grbCbwPorts"
        Me.grbCbwPorts.Size = New System.Drawing.Size(367, 92)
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
        Me.StatusR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusR.Location = New System.Drawing.Point(83, 59)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(113, 21)
        Me.StatusR.TabIndex = 40
        Me.StatusR.Text = "-"
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpArrayIndex = CType(1, Short)
        Me.StatusR.valrevexDpName = "CbwStatus"
        Me.StatusR.valrevexGrpIndex = 1
        '
        'CbwPortR
        '
        Me.CbwPortR.BackColor = System.Drawing.SystemColors.Control
        Me.CbwPortR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwPortR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwPortR.ForeColor = System.Drawing.Color.Black
        Me.CbwPortR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwPortR.Location = New System.Drawing.Point(292, 59)
        Me.CbwPortR.Name = "CbwPortR"
        Me.CbwPortR.Size = New System.Drawing.Size(65, 21)
        Me.CbwPortR.TabIndex = 40
        Me.CbwPortR.Text = "-"
        Me.CbwPortR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwPortR.valrevexDisableBackColor = False
        Me.CbwPortR.valrevexDisableText = False
        Me.CbwPortR.valrevexDpArrayIndex = CType(1, Short)
        Me.CbwPortR.valrevexDpName = "CbwPort"
        Me.CbwPortR.valrevexGrpIndex = 1
        '
        'NodeR
        '
        Me.NodeR.BackColor = System.Drawing.SystemColors.Control
        Me.NodeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NodeR.ForeColor = System.Drawing.Color.Black
        Me.NodeR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.NodeR.Location = New System.Drawing.Point(244, 59)
        Me.NodeR.Name = "NodeR"
        Me.NodeR.Size = New System.Drawing.Size(47, 21)
        Me.NodeR.TabIndex = 40
        Me.NodeR.Text = "-"
        Me.NodeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NodeR.valrevexDisableBackColor = False
        Me.NodeR.valrevexDisableText = False
        Me.NodeR.valrevexDpArrayIndex = CType(1, Short)
        Me.NodeR.valrevexDpName = "CbwNode"
        Me.NodeR.valrevexGrpIndex = 1
        '
        'CbwPortL
        '
        Me.CbwPortL.BackColor = System.Drawing.SystemColors.Control
        Me.CbwPortL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwPortL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwPortL.ForeColor = System.Drawing.Color.Black
        Me.CbwPortL.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwPortL.Location = New System.Drawing.Point(292, 37)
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
        Me.NodeL.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.NodeL.Location = New System.Drawing.Point(244, 37)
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
        Me.RingR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RingR.Location = New System.Drawing.Point(197, 59)
        Me.RingR.Name = "RingR"
        Me.RingR.Size = New System.Drawing.Size(47, 21)
        Me.RingR.TabIndex = 40
        Me.RingR.Text = "-"
        Me.RingR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RingR.valrevexDisableBackColor = False
        Me.RingR.valrevexDisableText = False
        Me.RingR.valrevexDpArrayIndex = CType(1, Short)
        Me.RingR.valrevexDpName = "CbwRing"
        Me.RingR.valrevexGrpIndex = 1
        '
        'RingL
        '
        Me.RingL.BackColor = System.Drawing.SystemColors.Control
        Me.RingL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RingL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingL.ForeColor = System.Drawing.Color.Black
        Me.RingL.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.RingL.Location = New System.Drawing.Point(197, 37)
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
        Me.StatusL.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.StatusL.Location = New System.Drawing.Point(83, 37)
        Me.StatusL.Name = "StatusL"
        Me.StatusL.Size = New System.Drawing.Size(113, 21)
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
        Me.lblStatus.Location = New System.Drawing.Point(83, 15)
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
        Me.lblNode.Location = New System.Drawing.Point(244, 15)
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
        Me.lblRing.Location = New System.Drawing.Point(197, 15)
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
        Me.EnableR.valrevexDpArrayIndex = CType(1, Short)
        Me.EnableR.valrevexDpName = "CbwEnable"
        Me.EnableR.valrevexGrpIndex = 1
        '
        'lblCbwPort
        '
        Me.lblCbwPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwPort.Location = New System.Drawing.Point(292, 15)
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
        Me.tabWis.Controls.Add(Me.grbVtuStatusAndTests)
        Me.tabWis.Controls.Add(Me.grbWisDiagnostics)
        Me.tabWis.Location = New System.Drawing.Point(4, 23)
        Me.tabWis.Name = "tabWis"
        Me.tabWis.Size = New System.Drawing.Size(654, 509)
        Me.tabWis.TabIndex = 2
        Me.tabWis.Text = "WIS Diagnostics"
        '
        'grbVtuStatusAndTests
        '
        Me.grbVtuStatusAndTests.Controls.Add(Me.TabVts)
        Me.grbVtuStatusAndTests.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbVtuStatusAndTests.Location = New System.Drawing.Point(8, 110)
        Me.grbVtuStatusAndTests.Name = "grbVtuStatusAndTests"
        Me.grbVtuStatusAndTests.Size = New System.Drawing.Size(633, 403)
        Me.grbVtuStatusAndTests.TabIndex = 443
        Me.grbVtuStatusAndTests.TabStop = False
        Me.grbVtuStatusAndTests.Text = "VTU Status And Tests"
        '
        'TabVts
        '
        Me.TabVts.Controls.Add(Me.tabStatus)
        Me.TabVts.Controls.Add(Me.tabTestSetup)
        Me.TabVts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVts.Location = New System.Drawing.Point(2, 19)
        Me.TabVts.Name = "TabVts"
        Me.TabVts.SelectedIndex = 0
        Me.TabVts.Size = New System.Drawing.Size(625, 379)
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
        Me.tabStatus.Controls.Add(Me.lblCbwRangeStatusRight)
        Me.tabStatus.Controls.Add(Me.lblCbwRangeStatusLeft)
        Me.tabStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabStatus.Location = New System.Drawing.Point(4, 23)
        Me.tabStatus.Name = "tabStatus"
        Me.tabStatus.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStatus.Size = New System.Drawing.Size(617, 352)
        Me.tabStatus.TabIndex = 0
        Me.tabStatus.Text = "Status"
        '
        'lblCbwRPortDisabledStatus
        '
        Me.lblCbwRPortDisabledStatus.AutoSize = True
        Me.lblCbwRPortDisabledStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwRPortDisabledStatus.Location = New System.Drawing.Point(407, 150)
        Me.lblCbwRPortDisabledStatus.Name = "lblCbwRPortDisabledStatus"
        Me.lblCbwRPortDisabledStatus.Size = New System.Drawing.Size(147, 14)
        Me.lblCbwRPortDisabledStatus.TabIndex = 551
        Me.lblCbwRPortDisabledStatus.Text = "CBW-R Port is disabled"
        '
        'lblCbwLPortDisabledStatus
        '
        Me.lblCbwLPortDisabledStatus.AutoSize = True
        Me.lblCbwLPortDisabledStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwLPortDisabledStatus.Location = New System.Drawing.Point(84, 150)
        Me.lblCbwLPortDisabledStatus.Name = "lblCbwLPortDisabledStatus"
        Me.lblCbwLPortDisabledStatus.Size = New System.Drawing.Size(145, 14)
        Me.lblCbwLPortDisabledStatus.TabIndex = 551
        Me.lblCbwLPortDisabledStatus.Text = "CBW-L Port is disabled"
        '
        'pnlStatusRight
        '
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatusCol3)
        Me.pnlStatusRight.Controls.Add(Me.lblCbwStatusCol3)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus29)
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
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus30)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus44)
        Me.pnlStatusRight.Controls.Add(Me.lblWanStatusCol3)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatus43)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus29)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus56)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus30)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus55)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus31)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus56)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus32)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus55)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus31)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus54)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus32)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus53)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus33)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus54)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus34)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus53)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus33)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus52)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus34)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus51)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus35)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus52)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus36)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus51)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus35)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus50)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus36)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus49)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus37)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus50)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus38)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus49)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus37)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus48)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus38)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus47)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus39)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus48)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus40)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus47)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus39)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus46)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus40)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus45)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus41)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus46)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus42)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus45)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus41)
        Me.pnlStatusRight.Controls.Add(Me.lblVtStatusCol4)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus42)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus44)
        Me.pnlStatusRight.Controls.Add(Me.lblCbwStatusCol4)
        Me.pnlStatusRight.Controls.Add(Me.WanStatus43)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus43)
        Me.pnlStatusRight.Controls.Add(Me.lblWanStatusCol4)
        Me.pnlStatusRight.Controls.Add(Me.CbwStatus44)
        Me.pnlStatusRight.Location = New System.Drawing.Point(325, 7)
        Me.pnlStatusRight.Name = "pnlStatusRight"
        Me.pnlStatusRight.Size = New System.Drawing.Size(284, 308)
        Me.pnlStatusRight.TabIndex = 550
        Me.pnlStatusRight.Visible = False
        '
        'lblVtStatusCol3
        '
        Me.lblVtStatusCol3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatusCol3.Location = New System.Drawing.Point(7, 1)
        Me.lblVtStatusCol3.Name = "lblVtStatusCol3"
        Me.lblVtStatusCol3.Size = New System.Drawing.Size(32, 14)
        Me.lblVtStatusCol3.TabIndex = 464
        Me.lblVtStatusCol3.Text = "VTU"
        Me.lblVtStatusCol3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwStatusCol3
        '
        Me.lblCbwStatusCol3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwStatusCol3.Location = New System.Drawing.Point(80, 1)
        Me.lblCbwStatusCol3.Name = "lblCbwStatusCol3"
        Me.lblCbwStatusCol3.Size = New System.Drawing.Size(41, 14)
        Me.lblCbwStatusCol3.TabIndex = 445
        Me.lblCbwStatusCol3.Text = "CBW"
        Me.lblCbwStatusCol3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatus29
        '
        Me.CbwStatus29.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatus29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CbwStatus29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatus29.ForeColor = System.Drawing.Color.Black
        Me.CbwStatus29.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CbwStatus29.Location = New System.Drawing.Point(80, 17)
        Me.CbwStatus29.Name = "CbwStatus29"
        Me.CbwStatus29.Size = New System.Drawing.Size(41, 21)
        Me.CbwStatus29.TabIndex = 454
        Me.CbwStatus29.Text = "-"
        Me.CbwStatus29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatus29.valrevexDisableBackColor = False
        Me.CbwStatus29.valrevexDisableText = False
        Me.CbwStatus29.valrevexDpName = "VtCbwStatusR1"
        Me.CbwStatus29.valrevexGrpIndex = 2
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
    End Sub

End Class
