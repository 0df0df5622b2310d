Partial Class valrevexFormCRelay
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grbFormC As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FormCDefaults As System.Windows.Forms.Button
    Friend WithEvents SentinelStatus As System.Windows.Forms.Label
    Friend WithEvents MinorStatus As System.Windows.Forms.Label
    Friend WithEvents MajorStatus As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblClusterSentinel As System.Windows.Forms.Label
    Friend WithEvents lblOff As System.Windows.Forms.Label
    Friend WithEvents lblMinor As System.Windows.Forms.Label
    Friend WithEvents lblMajor As System.Windows.Forms.Label
    Friend WithEvents lblCdaxTest As System.Windows.Forms.Label
    Friend WithEvents lblDs0UnitAlarm As System.Windows.Forms.Label
    Friend WithEvents lblDs0UnitTest As System.Windows.Forms.Label
    Friend WithEvents lblPowerAlarm As System.Windows.Forms.Label
    Friend WithEvents lblAuxAlarm As System.Windows.Forms.Label
    Friend WithEvents lblCompanionAlarm As System.Windows.Forms.Label
    Friend WithEvents lblFormCStatus As System.Windows.Forms.Label
    Friend WithEvents lblCdaxAlert As System.Windows.Forms.Label
    Friend WithEvents lblCdaxAlarm As System.Windows.Forms.Label
    Friend WithEvents lblFC1 As System.Windows.Forms.Label
    Friend WithEvents lblFC2 As System.Windows.Forms.Label
    Friend WithEvents pCdaxAlarm As valrevexRadioGroupBox
    Friend WithEvents CdaxAlarm1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents CdaxAlarm2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents pCdaxAlert As valrevexRadioGroupBox
    Friend WithEvents CdaxAlert3 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents CdaxAlert1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents CdaxAlert2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents CdaxTest As valrevexRadioGroupBox
    Friend WithEvents CdaxTest2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents CdaxTest1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents Ds0UnitAlarm As valrevexRadioGroupBox
    Friend WithEvents Ds0UnitAlarm1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents Ds0UnitAlarm2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents Ds0UnitTest As valrevexRadioGroupBox
    Friend WithEvents Ds0UnitTest2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents Ds0UnitTest1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents PowerAlarm As valrevexRadioGroupBox
    Friend WithEvents PowerAlarm1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents PowerAlarm2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents AuxAlarm As valrevexRadioGroupBox
    Friend WithEvents AuxAlarm3 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents AuxAlarm1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents AuxAlarm2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents CompanionAlarm As valrevexRadioGroupBox
    Friend WithEvents CompanionAlarm1 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents CompanionAlarm2 As Global.VALREVEX.VALREVEX.RadioButtonColored
    Friend WithEvents EnableAlarmCutoff As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents CdaxAlarmSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents CdaxAlertSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents CdaxTestSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents Ds0UnitAlarmSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents Ds0UnitTestSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents PowerAlarmSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents AuxAlarmSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents CompAlarmSentinelSet As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents AlertOnLocalAuxAlarm As Global.VALREVEX.VALREVEX.CheckBoxColored
    Friend WithEvents CompanionAlarm3 As Global.VALREVEX.VALREVEX.RadioButtonColored

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbFormC = New System.Windows.Forms.GroupBox
        Me.AlertOnLocalAuxAlarm = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.CompAlarmSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.AuxAlarmSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.PowerAlarmSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.Ds0UnitTestSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.Ds0UnitAlarmSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.CdaxTestSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.CdaxAlertSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.CdaxAlarmSentinelSet = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.EnableAlarmCutoff = New Global.VALREVEX.VALREVEX.CheckBoxColored
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.FormCDefaults = New System.Windows.Forms.Button
        Me.SentinelStatus = New System.Windows.Forms.Label
        Me.MinorStatus = New System.Windows.Forms.Label
        Me.MajorStatus = New System.Windows.Forms.Label
        Me.lblClusterSentinel = New System.Windows.Forms.Label
        Me.lblOff = New System.Windows.Forms.Label
        Me.lblMinor = New System.Windows.Forms.Label
        Me.lblMajor = New System.Windows.Forms.Label
        Me.lblFormCStatus = New System.Windows.Forms.Label
        Me.lblFC1 = New System.Windows.Forms.Label
        Me.lblFC2 = New System.Windows.Forms.Label
        Me.pCdaxAlarm = New valrevexRadioGroupBox
        Me.CdaxAlarm1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.CdaxAlarm2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.pCdaxAlert = New valrevexRadioGroupBox
        Me.CdaxAlert3 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.CdaxAlert1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.CdaxAlert2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.CdaxTest = New valrevexRadioGroupBox
        Me.CdaxTest2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.CdaxTest1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.Ds0UnitAlarm = New valrevexRadioGroupBox
        Me.Ds0UnitAlarm1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.Ds0UnitAlarm2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.Ds0UnitTest = New valrevexRadioGroupBox
        Me.Ds0UnitTest2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.Ds0UnitTest1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.PowerAlarm = New valrevexRadioGroupBox
        Me.PowerAlarm1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.PowerAlarm2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.lblPowerAlarm = New System.Windows.Forms.Label
        Me.lblCdaxTest = New System.Windows.Forms.Label
        Me.lblDs0UnitAlarm = New System.Windows.Forms.Label
        Me.lblDs0UnitTest = New System.Windows.Forms.Label
        Me.lblCdaxAlert = New System.Windows.Forms.Label
        Me.lblCdaxAlarm = New System.Windows.Forms.Label
        Me.CompanionAlarm = New valrevexRadioGroupBox
        Me.CompanionAlarm3 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.CompanionAlarm1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.CompanionAlarm2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.AuxAlarm = New valrevexRadioGroupBox
        Me.AuxAlarm3 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.AuxAlarm1 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.AuxAlarm2 = New Global.VALREVEX.VALREVEX.RadioButtonColored
        Me.lblAuxAlarm = New System.Windows.Forms.Label
        Me.lblCompanionAlarm = New System.Windows.Forms.Label
        Me.grbFormC.SuspendLayout()
        Me.pCdaxAlarm.SuspendLayout()
        Me.pCdaxAlert.SuspendLayout()
        Me.CdaxTest.SuspendLayout()
        Me.Ds0UnitAlarm.SuspendLayout()
        Me.Ds0UnitTest.SuspendLayout()
        Me.PowerAlarm.SuspendLayout()
        Me.CompanionAlarm.SuspendLayout()
        Me.AuxAlarm.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbFormC
        '
        Me.grbFormC.AutoSize = True
        Me.grbFormC.Controls.Add(Me.AlertOnLocalAuxAlarm)
        Me.grbFormC.Controls.Add(Me.CompAlarmSentinelSet)
        Me.grbFormC.Controls.Add(Me.AuxAlarmSentinelSet)
        Me.grbFormC.Controls.Add(Me.PowerAlarmSentinelSet)
        Me.grbFormC.Controls.Add(Me.Ds0UnitTestSentinelSet)
        Me.grbFormC.Controls.Add(Me.Ds0UnitAlarmSentinelSet)
        Me.grbFormC.Controls.Add(Me.CdaxTestSentinelSet)
        Me.grbFormC.Controls.Add(Me.CdaxAlertSentinelSet)
        Me.grbFormC.Controls.Add(Me.CdaxAlarmSentinelSet)
        Me.grbFormC.Controls.Add(Me.EnableAlarmCutoff)
        Me.grbFormC.Controls.Add(Me.Label2)
        Me.grbFormC.Controls.Add(Me.Label21)
        Me.grbFormC.Controls.Add(Me.Label20)
        Me.grbFormC.Controls.Add(Me.Label19)
        Me.grbFormC.Controls.Add(Me.Label18)
        Me.grbFormC.Controls.Add(Me.Label17)
        Me.grbFormC.Controls.Add(Me.Label16)
        Me.grbFormC.Controls.Add(Me.Label15)
        Me.grbFormC.Controls.Add(Me.Label14)
        Me.grbFormC.Controls.Add(Me.Label13)
        Me.grbFormC.Controls.Add(Me.FormCDefaults)
        Me.grbFormC.Controls.Add(Me.SentinelStatus)
        Me.grbFormC.Controls.Add(Me.MinorStatus)
        Me.grbFormC.Controls.Add(Me.MajorStatus)
        Me.grbFormC.Controls.Add(Me.lblClusterSentinel)
        Me.grbFormC.Controls.Add(Me.lblOff)
        Me.grbFormC.Controls.Add(Me.lblMinor)
        Me.grbFormC.Controls.Add(Me.lblMajor)
        Me.grbFormC.Controls.Add(Me.lblFormCStatus)
        Me.grbFormC.Controls.Add(Me.lblFC1)
        Me.grbFormC.Controls.Add(Me.lblFC2)
        Me.grbFormC.Controls.Add(Me.pCdaxAlarm)
        Me.grbFormC.Controls.Add(Me.pCdaxAlert)
        Me.grbFormC.Controls.Add(Me.CdaxTest)
        Me.grbFormC.Controls.Add(Me.Ds0UnitAlarm)
        Me.grbFormC.Controls.Add(Me.Ds0UnitTest)
        Me.grbFormC.Controls.Add(Me.PowerAlarm)
        Me.grbFormC.Controls.Add(Me.lblPowerAlarm)
        Me.grbFormC.Controls.Add(Me.lblCdaxTest)
        Me.grbFormC.Controls.Add(Me.lblDs0UnitAlarm)
        Me.grbFormC.Controls.Add(Me.lblDs0UnitTest)
        Me.grbFormC.Controls.Add(Me.lblCdaxAlert)
        Me.grbFormC.Controls.Add(Me.lblCdaxAlarm)
        Me.grbFormC.Controls.Add(Me.CompanionAlarm)
        Me.grbFormC.Controls.Add(Me.AuxAlarm)
        Me.grbFormC.Controls.Add(Me.lblAuxAlarm)
        Me.grbFormC.Controls.Add(Me.lblCompanionAlarm)
        Me.grbFormC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFormC.Location = New System.Drawing.Point(0, 0)
        Me.grbFormC.Name = "grbFormC"
        Me.grbFormC.Size = New System.Drawing.Size(542, 429)
        Me.grbFormC.TabIndex = 80
        Me.grbFormC.TabStop = False
        Me.grbFormC.Text = "Form C Relay Setup"
        '
        'AlertOnLocalAuxAlarm
        '
        Me.AlertOnLocalAuxAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.AlertOnLocalAuxAlarm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AlertOnLocalAuxAlarm.CheckBoxColor = System.Drawing.Color.White
        Me.AlertOnLocalAuxAlarm.CustomBackColor = System.Drawing.SystemColors.Control
        Me.AlertOnLocalAuxAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertOnLocalAuxAlarm.Location = New System.Drawing.Point(16, 389)
        Me.AlertOnLocalAuxAlarm.Name = "AlertOnLocalAuxAlarm"
        Me.AlertOnLocalAuxAlarm.Size = New System.Drawing.Size(208, 20)
        Me.AlertOnLocalAuxAlarm.TabIndex = 622
        Me.AlertOnLocalAuxAlarm.Text = "NMS Alert on local Aux Alarm"
        Me.AlertOnLocalAuxAlarm.UseVisualStyleBackColor = False
        '
        'CompAlarmSentinelSet
        '
        Me.CompAlarmSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.CompAlarmSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.CompAlarmSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.CompAlarmSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompAlarmSentinelSet.Location = New System.Drawing.Point(464, 280)
        Me.CompAlarmSentinelSet.Name = "CompAlarmSentinelSet"
        Me.CompAlarmSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.CompAlarmSentinelSet.TabIndex = 27
        Me.CompAlarmSentinelSet.UseVisualStyleBackColor = False
        '
        'AuxAlarmSentinelSet
        '
        Me.AuxAlarmSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.AuxAlarmSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.AuxAlarmSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.AuxAlarmSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxAlarmSentinelSet.Location = New System.Drawing.Point(464, 248)
        Me.AuxAlarmSentinelSet.Name = "AuxAlarmSentinelSet"
        Me.AuxAlarmSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.AuxAlarmSentinelSet.TabIndex = 26
        Me.AuxAlarmSentinelSet.UseVisualStyleBackColor = False
        '
        'PowerAlarmSentinelSet
        '
        Me.PowerAlarmSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.PowerAlarmSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.PowerAlarmSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.PowerAlarmSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerAlarmSentinelSet.Location = New System.Drawing.Point(464, 216)
        Me.PowerAlarmSentinelSet.Name = "PowerAlarmSentinelSet"
        Me.PowerAlarmSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.PowerAlarmSentinelSet.TabIndex = 25
        Me.PowerAlarmSentinelSet.UseVisualStyleBackColor = False
        '
        'Ds0UnitTestSentinelSet
        '
        Me.Ds0UnitTestSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.Ds0UnitTestSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.Ds0UnitTestSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.Ds0UnitTestSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds0UnitTestSentinelSet.Location = New System.Drawing.Point(464, 184)
        Me.Ds0UnitTestSentinelSet.Name = "Ds0UnitTestSentinelSet"
        Me.Ds0UnitTestSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.Ds0UnitTestSentinelSet.TabIndex = 24
        Me.Ds0UnitTestSentinelSet.UseVisualStyleBackColor = False
        '
        'Ds0UnitAlarmSentinelSet
        '
        Me.Ds0UnitAlarmSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.Ds0UnitAlarmSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.Ds0UnitAlarmSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.Ds0UnitAlarmSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds0UnitAlarmSentinelSet.Location = New System.Drawing.Point(464, 152)
        Me.Ds0UnitAlarmSentinelSet.Name = "Ds0UnitAlarmSentinelSet"
        Me.Ds0UnitAlarmSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.Ds0UnitAlarmSentinelSet.TabIndex = 23
        Me.Ds0UnitAlarmSentinelSet.UseVisualStyleBackColor = False
        '
        'CdaxTestSentinelSet
        '
        Me.CdaxTestSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.CdaxTestSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.CdaxTestSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.CdaxTestSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdaxTestSentinelSet.Location = New System.Drawing.Point(464, 120)
        Me.CdaxTestSentinelSet.Name = "CdaxTestSentinelSet"
        Me.CdaxTestSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.CdaxTestSentinelSet.TabIndex = 22
        Me.CdaxTestSentinelSet.UseVisualStyleBackColor = False
        '
        'CdaxAlertSentinelSet
        '
        Me.CdaxAlertSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.CdaxAlertSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.CdaxAlertSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.CdaxAlertSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdaxAlertSentinelSet.Location = New System.Drawing.Point(464, 88)
        Me.CdaxAlertSentinelSet.Name = "CdaxAlertSentinelSet"
        Me.CdaxAlertSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.CdaxAlertSentinelSet.TabIndex = 21
        Me.CdaxAlertSentinelSet.UseVisualStyleBackColor = False
        '
        'CdaxAlarmSentinelSet
        '
        Me.CdaxAlarmSentinelSet.BackColor = System.Drawing.SystemColors.Control
        Me.CdaxAlarmSentinelSet.CheckBoxColor = System.Drawing.Color.White
        Me.CdaxAlarmSentinelSet.CustomBackColor = System.Drawing.SystemColors.Control
        Me.CdaxAlarmSentinelSet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdaxAlarmSentinelSet.Location = New System.Drawing.Point(464, 56)
        Me.CdaxAlarmSentinelSet.Name = "CdaxAlarmSentinelSet"
        Me.CdaxAlarmSentinelSet.Size = New System.Drawing.Size(16, 20)
        Me.CdaxAlarmSentinelSet.TabIndex = 20
        Me.CdaxAlarmSentinelSet.UseVisualStyleBackColor = False
        '
        'EnableAlarmCutoff
        '
        Me.EnableAlarmCutoff.BackColor = System.Drawing.SystemColors.Control
        Me.EnableAlarmCutoff.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnableAlarmCutoff.CheckBoxColor = System.Drawing.Color.White
        Me.EnableAlarmCutoff.CustomBackColor = System.Drawing.SystemColors.Control
        Me.EnableAlarmCutoff.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableAlarmCutoff.Location = New System.Drawing.Point(16, 360)
        Me.EnableAlarmCutoff.Name = "EnableAlarmCutoff"
        Me.EnableAlarmCutoff.Size = New System.Drawing.Size(208, 20)
        Me.EnableAlarmCutoff.TabIndex = 28
        Me.EnableAlarmCutoff.Text = "Enable Alarm Cutoff"
        Me.EnableAlarmCutoff.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(1, 336)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(535, 2)
        Me.Label2.TabIndex = 613
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Location = New System.Drawing.Point(1, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(535, 2)
        Me.Label21.TabIndex = 598
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Location = New System.Drawing.Point(1, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(535, 2)
        Me.Label20.TabIndex = 597
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Location = New System.Drawing.Point(1, 273)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(535, 2)
        Me.Label19.TabIndex = 596
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Location = New System.Drawing.Point(1, 241)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(535, 2)
        Me.Label18.TabIndex = 595
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Location = New System.Drawing.Point(1, 209)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(535, 2)
        Me.Label17.TabIndex = 594
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(1, 177)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(535, 2)
        Me.Label16.TabIndex = 593
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(1, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(535, 2)
        Me.Label15.TabIndex = 592
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Location = New System.Drawing.Point(1, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(535, 2)
        Me.Label14.TabIndex = 591
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(1, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(535, 2)
        Me.Label13.TabIndex = 590
        '
        'FormCDefaults
        '
        Me.FormCDefaults.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormCDefaults.Location = New System.Drawing.Point(336, 360)
        Me.FormCDefaults.Name = "FormCDefaults"
        Me.FormCDefaults.Size = New System.Drawing.Size(80, 21)
        Me.FormCDefaults.TabIndex = 28
        Me.FormCDefaults.Text = "Defaults"
        '
        'SentinelStatus
        '
        Me.SentinelStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SentinelStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SentinelStatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SentinelStatus.ForeColor = System.Drawing.Color.Black
        Me.SentinelStatus.Location = New System.Drawing.Point(432, 312)
        Me.SentinelStatus.Name = "SentinelStatus"
        Me.SentinelStatus.Size = New System.Drawing.Size(80, 21)
        Me.SentinelStatus.TabIndex = 601
        Me.SentinelStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MinorStatus
        '
        Me.MinorStatus.BackColor = System.Drawing.SystemColors.Control
        Me.MinorStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MinorStatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinorStatus.ForeColor = System.Drawing.Color.Black
        Me.MinorStatus.Location = New System.Drawing.Point(224, 312)
        Me.MinorStatus.Name = "MinorStatus"
        Me.MinorStatus.Size = New System.Drawing.Size(80, 21)
        Me.MinorStatus.TabIndex = 600
        Me.MinorStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MajorStatus
        '
        Me.MajorStatus.BackColor = System.Drawing.SystemColors.Control
        Me.MajorStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MajorStatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MajorStatus.ForeColor = System.Drawing.Color.Black
        Me.MajorStatus.Location = New System.Drawing.Point(144, 312)
        Me.MajorStatus.Name = "MajorStatus"
        Me.MajorStatus.Size = New System.Drawing.Size(80, 21)
        Me.MajorStatus.TabIndex = 599
        Me.MajorStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClusterSentinel
        '
        Me.lblClusterSentinel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClusterSentinel.Location = New System.Drawing.Point(416, 16)
        Me.lblClusterSentinel.Name = "lblClusterSentinel"
        Me.lblClusterSentinel.Size = New System.Drawing.Size(112, 13)
        Me.lblClusterSentinel.TabIndex = 581
        Me.lblClusterSentinel.Text = "Cluster Sentinel"
        Me.lblClusterSentinel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOff
        '
        Me.lblOff.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOff.Location = New System.Drawing.Point(320, 16)
        Me.lblOff.Name = "lblOff"
        Me.lblOff.Size = New System.Drawing.Size(40, 13)
        Me.lblOff.TabIndex = 580
        Me.lblOff.Text = "Off"
        Me.lblOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinor
        '
        Me.lblMinor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinor.Location = New System.Drawing.Point(241, 16)
        Me.lblMinor.Name = "lblMinor"
        Me.lblMinor.Size = New System.Drawing.Size(42, 13)
        Me.lblMinor.TabIndex = 579
        Me.lblMinor.Text = "Minor"
        Me.lblMinor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMajor
        '
        Me.lblMajor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMajor.Location = New System.Drawing.Point(159, 16)
        Me.lblMajor.Name = "lblMajor"
        Me.lblMajor.Size = New System.Drawing.Size(48, 13)
        Me.lblMajor.TabIndex = 578
        Me.lblMajor.Text = "Major"
        Me.lblMajor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFormCStatus
        '
        Me.lblFormCStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormCStatus.Location = New System.Drawing.Point(16, 312)
        Me.lblFormCStatus.Name = "lblFormCStatus"
        Me.lblFormCStatus.Size = New System.Drawing.Size(144, 21)
        Me.lblFormCStatus.TabIndex = 76
        Me.lblFormCStatus.Text = "Relay State"
        Me.lblFormCStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFC1
        '
        Me.lblFC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFC1.Location = New System.Drawing.Point(158, 32)
        Me.lblFC1.Name = "lblFC1"
        Me.lblFC1.Size = New System.Drawing.Size(48, 13)
        Me.lblFC1.TabIndex = 578
        Me.lblFC1.Text = " (FC#1)"
        Me.lblFC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFC2
        '
        Me.lblFC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFC2.Location = New System.Drawing.Point(237, 32)
        Me.lblFC2.Name = "lblFC2"
        Me.lblFC2.Size = New System.Drawing.Size(48, 13)
        Me.lblFC2.TabIndex = 579
        Me.lblFC2.Text = " (FC#2)"
        Me.lblFC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pCdaxAlarm
        '
        Me.pCdaxAlarm.Controls.Add(Me.CdaxAlarm1)
        Me.pCdaxAlarm.Controls.Add(Me.CdaxAlarm2)
        Me.pCdaxAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pCdaxAlarm.Location = New System.Drawing.Point(168, 56)
        Me.pCdaxAlarm.Name = "pCdaxAlarm"
        Me.pCdaxAlarm.Size = New System.Drawing.Size(136, 24)
        Me.pCdaxAlarm.TabIndex = 614
        Me.pCdaxAlarm.Text = " Trip Immunity "
        Me.pCdaxAlarm.valrevexDisableBackColor = True
        Me.pCdaxAlarm.valrevexDisableText = False
        Me.pCdaxAlarm.valrevexDpName = "CdaxAlarm"
        Me.pCdaxAlarm.valrevexGrpIndex = 16
        Me.pCdaxAlarm.valrevexShowValueAsLabel = True
        Me.pCdaxAlarm.valrevexUseOwnStatusColor = False
        '
        'CdaxAlarm1
        '
        Me.CdaxAlarm1.CausesValidation = False
        Me.CdaxAlarm1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CdaxAlarm1.HiddenValue = Nothing
        Me.CdaxAlarm1.Location = New System.Drawing.Point(8, 4)
        Me.CdaxAlarm1.Name = "CdaxAlarm1"
        Me.CdaxAlarm1.SetColor = System.Drawing.Color.Empty
        Me.CdaxAlarm1.SetNoCheck = False
        Me.CdaxAlarm1.SetReadOnly = False
        Me.CdaxAlarm1.Size = New System.Drawing.Size(28, 16)
        Me.CdaxAlarm1.StatusColor = System.Drawing.SystemColors.Window
        Me.CdaxAlarm1.TabIndex = 1
        Me.CdaxAlarm1.TabStop = True
        '
        'CdaxAlarm2
        '
        Me.CdaxAlarm2.CausesValidation = False
        Me.CdaxAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CdaxAlarm2.HiddenValue = Nothing
        Me.CdaxAlarm2.Location = New System.Drawing.Point(88, 4)
        Me.CdaxAlarm2.Name = "CdaxAlarm2"
        Me.CdaxAlarm2.SetColor = System.Drawing.Color.Empty
        Me.CdaxAlarm2.SetNoCheck = False
        Me.CdaxAlarm2.SetReadOnly = False
        Me.CdaxAlarm2.Size = New System.Drawing.Size(24, 16)
        Me.CdaxAlarm2.StatusColor = System.Drawing.SystemColors.Window
        Me.CdaxAlarm2.TabIndex = 2
        Me.CdaxAlarm2.TabStop = True
        '
        'pCdaxAlert
        '
        Me.pCdaxAlert.Controls.Add(Me.CdaxAlert3)
        Me.pCdaxAlert.Controls.Add(Me.CdaxAlert1)
        Me.pCdaxAlert.Controls.Add(Me.CdaxAlert2)
        Me.pCdaxAlert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pCdaxAlert.Location = New System.Drawing.Point(168, 88)
        Me.pCdaxAlert.Name = "pCdaxAlert"
        Me.pCdaxAlert.Size = New System.Drawing.Size(208, 24)
        Me.pCdaxAlert.TabIndex = 615
        Me.pCdaxAlert.Text = " Trip Immunity "
        Me.pCdaxAlert.valrevexDisableBackColor = True
        Me.pCdaxAlert.valrevexDisableText = False
        Me.pCdaxAlert.valrevexDpName = "CdaxAlert"
        Me.pCdaxAlert.valrevexGrpIndex = 16
        Me.pCdaxAlert.valrevexShowValueAsLabel = True
        Me.pCdaxAlert.valrevexUseOwnStatusColor = False
        '
        'CdaxAlert3
        '
        Me.CdaxAlert3.CausesValidation = False
        Me.CdaxAlert3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CdaxAlert3.HiddenValue = Nothing
        Me.CdaxAlert3.Location = New System.Drawing.Point(168, 4)
        Me.CdaxAlert3.Name = "CdaxAlert3"
        Me.CdaxAlert3.SetColor = System.Drawing.Color.Empty
        Me.CdaxAlert3.SetNoCheck = False
        Me.CdaxAlert3.SetReadOnly = False
        Me.CdaxAlert3.Size = New System.Drawing.Size(24, 16)
        Me.CdaxAlert3.StatusColor = System.Drawing.SystemColors.Window
        Me.CdaxAlert3.TabIndex = 5
        Me.CdaxAlert3.TabStop = True
        '
        'CdaxAlert1
        '
        Me.CdaxAlert1.CausesValidation = False
        Me.CdaxAlert1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CdaxAlert1.HiddenValue = Nothing
        Me.CdaxAlert1.Location = New System.Drawing.Point(8, 4)
        Me.CdaxAlert1.Name = "CdaxAlert1"
        Me.CdaxAlert1.SetColor = System.Drawing.Color.Empty
        Me.CdaxAlert1.SetNoCheck = False
        Me.CdaxAlert1.SetReadOnly = False
        Me.CdaxAlert1.Size = New System.Drawing.Size(28, 16)
        Me.CdaxAlert1.StatusColor = System.Drawing.SystemColors.Window
        Me.CdaxAlert1.TabIndex = 3
        Me.CdaxAlert1.TabStop = True
        '
        'CdaxAlert2
        '
        Me.CdaxAlert2.CausesValidation = False
        Me.CdaxAlert2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CdaxAlert2.HiddenValue = Nothing
        Me.CdaxAlert2.Location = New System.Drawing.Point(88, 4)
        Me.CdaxAlert2.Name = "CdaxAlert2"
        Me.CdaxAlert2.SetColor = System.Drawing.Color.Empty
        Me.CdaxAlert2.SetNoCheck = False
        Me.CdaxAlert2.SetReadOnly = False
        Me.CdaxAlert2.Size = New System.Drawing.Size(24, 16)
        Me.CdaxAlert2.StatusColor = System.Drawing.SystemColors.Window
        Me.CdaxAlert2.TabIndex = 4
        Me.CdaxAlert2.TabStop = True
        '
        'CdaxTest
        '
        Me.CdaxTest.Controls.Add(Me.CdaxTest2)
        Me.CdaxTest.Controls.Add(Me.CdaxTest1)
        Me.CdaxTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdaxTest.Location = New System.Drawing.Point(248, 120)
        Me.CdaxTest.Name = "CdaxTest"
        Me.CdaxTest.Size = New System.Drawing.Size(128, 24)
        Me.CdaxTest.TabIndex = 616
        Me.CdaxTest.Text = " Trip Immunity "
        Me.CdaxTest.valrevexDisableBackColor = True
        Me.CdaxTest.valrevexDisableText = False
        Me.CdaxTest.valrevexDpName = "CdaxTest"
        Me.CdaxTest.valrevexGrpIndex = 16
        Me.CdaxTest.valrevexShowValueAsLabel = True
        Me.CdaxTest.valrevexUseOwnStatusColor = False
        '
        'CdaxTest2
        '
        Me.CdaxTest2.CausesValidation = False
        Me.CdaxTest2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CdaxTest2.HiddenValue = Nothing
        Me.CdaxTest2.Location = New System.Drawing.Point(88, 4)
        Me.CdaxTest2.Name = "CdaxTest2"
        Me.CdaxTest2.SetColor = System.Drawing.Color.Empty
        Me.CdaxTest2.SetNoCheck = False
        Me.CdaxTest2.SetReadOnly = False
        Me.CdaxTest2.Size = New System.Drawing.Size(24, 16)
        Me.CdaxTest2.StatusColor = System.Drawing.SystemColors.Window
        Me.CdaxTest2.TabIndex = 7
        Me.CdaxTest2.TabStop = True
        '
        'CdaxTest1
        '
        Me.CdaxTest1.CausesValidation = False
        Me.CdaxTest1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CdaxTest1.HiddenValue = Nothing
        Me.CdaxTest1.Location = New System.Drawing.Point(8, 4)
        Me.CdaxTest1.Name = "CdaxTest1"
        Me.CdaxTest1.SetColor = System.Drawing.Color.Empty
        Me.CdaxTest1.SetNoCheck = False
        Me.CdaxTest1.SetReadOnly = False
        Me.CdaxTest1.Size = New System.Drawing.Size(24, 16)
        Me.CdaxTest1.StatusColor = System.Drawing.SystemColors.Window
        Me.CdaxTest1.TabIndex = 6
        Me.CdaxTest1.TabStop = True
        '
        'Ds0UnitAlarm
        '
        Me.Ds0UnitAlarm.Controls.Add(Me.Ds0UnitAlarm1)
        Me.Ds0UnitAlarm.Controls.Add(Me.Ds0UnitAlarm2)
        Me.Ds0UnitAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds0UnitAlarm.Location = New System.Drawing.Point(168, 152)
        Me.Ds0UnitAlarm.Name = "Ds0UnitAlarm"
        Me.Ds0UnitAlarm.Size = New System.Drawing.Size(136, 24)
        Me.Ds0UnitAlarm.TabIndex = 617
        Me.Ds0UnitAlarm.Text = " Trip Immunity "
        Me.Ds0UnitAlarm.valrevexDisableBackColor = True
        Me.Ds0UnitAlarm.valrevexDisableText = False
        Me.Ds0UnitAlarm.valrevexDpName = "Ds0UnitAlarm"
        Me.Ds0UnitAlarm.valrevexGrpIndex = 16
        Me.Ds0UnitAlarm.valrevexShowValueAsLabel = True
        Me.Ds0UnitAlarm.valrevexUseOwnStatusColor = False
        '
        'Ds0UnitAlarm1
        '
        Me.Ds0UnitAlarm1.CausesValidation = False
        Me.Ds0UnitAlarm1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Ds0UnitAlarm1.HiddenValue = Nothing
        Me.Ds0UnitAlarm1.Location = New System.Drawing.Point(8, 4)
        Me.Ds0UnitAlarm1.Name = "Ds0UnitAlarm1"
        Me.Ds0UnitAlarm1.SetColor = System.Drawing.Color.Empty
        Me.Ds0UnitAlarm1.SetNoCheck = False
        Me.Ds0UnitAlarm1.SetReadOnly = False
        Me.Ds0UnitAlarm1.Size = New System.Drawing.Size(28, 16)
        Me.Ds0UnitAlarm1.StatusColor = System.Drawing.SystemColors.Window
        Me.Ds0UnitAlarm1.TabIndex = 8
        Me.Ds0UnitAlarm1.TabStop = True
        '
        'Ds0UnitAlarm2
        '
        Me.Ds0UnitAlarm2.CausesValidation = False
        Me.Ds0UnitAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Ds0UnitAlarm2.HiddenValue = Nothing
        Me.Ds0UnitAlarm2.Location = New System.Drawing.Point(88, 4)
        Me.Ds0UnitAlarm2.Name = "Ds0UnitAlarm2"
        Me.Ds0UnitAlarm2.SetColor = System.Drawing.Color.Empty
        Me.Ds0UnitAlarm2.SetNoCheck = False
        Me.Ds0UnitAlarm2.SetReadOnly = False
        Me.Ds0UnitAlarm2.Size = New System.Drawing.Size(24, 16)
        Me.Ds0UnitAlarm2.StatusColor = System.Drawing.SystemColors.Window
        Me.Ds0UnitAlarm2.TabIndex = 9
        Me.Ds0UnitAlarm2.TabStop = True
        '
        'Ds0UnitTest
        '
        Me.Ds0UnitTest.Controls.Add(Me.Ds0UnitTest2)
        Me.Ds0UnitTest.Controls.Add(Me.Ds0UnitTest1)
        Me.Ds0UnitTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ds0UnitTest.Location = New System.Drawing.Point(248, 184)
        Me.Ds0UnitTest.Name = "Ds0UnitTest"
        Me.Ds0UnitTest.Size = New System.Drawing.Size(128, 24)
        Me.Ds0UnitTest.TabIndex = 618
        Me.Ds0UnitTest.Text = " Trip Immunity "
        Me.Ds0UnitTest.valrevexDisableBackColor = True
        Me.Ds0UnitTest.valrevexDisableText = False
        Me.Ds0UnitTest.valrevexDpName = "Ds0UnitTest"
        Me.Ds0UnitTest.valrevexGrpIndex = 16
        Me.Ds0UnitTest.valrevexShowValueAsLabel = True
        Me.Ds0UnitTest.valrevexUseOwnStatusColor = False
        '
        'Ds0UnitTest2
        '
        Me.Ds0UnitTest2.CausesValidation = False
        Me.Ds0UnitTest2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Ds0UnitTest2.HiddenValue = Nothing
        Me.Ds0UnitTest2.Location = New System.Drawing.Point(88, 4)
        Me.Ds0UnitTest2.Name = "Ds0UnitTest2"
        Me.Ds0UnitTest2.SetColor = System.Drawing.Color.Empty
        Me.Ds0UnitTest2.SetNoCheck = False
        Me.Ds0UnitTest2.SetReadOnly = False
        Me.Ds0UnitTest2.Size = New System.Drawing.Size(28, 16)
        Me.Ds0UnitTest2.StatusColor = System.Drawing.SystemColors.Window
        Me.Ds0UnitTest2.TabIndex = 11
        Me.Ds0UnitTest2.TabStop = True
        '
        'Ds0UnitTest1
        '
        Me.Ds0UnitTest1.CausesValidation = False
        Me.Ds0UnitTest1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Ds0UnitTest1.HiddenValue = Nothing
        Me.Ds0UnitTest1.Location = New System.Drawing.Point(8, 4)
        Me.Ds0UnitTest1.Name = "Ds0UnitTest1"
        Me.Ds0UnitTest1.SetColor = System.Drawing.Color.Empty
        Me.Ds0UnitTest1.SetNoCheck = False
        Me.Ds0UnitTest1.SetReadOnly = False
        Me.Ds0UnitTest1.Size = New System.Drawing.Size(24, 16)
        Me.Ds0UnitTest1.StatusColor = System.Drawing.SystemColors.Window
        Me.Ds0UnitTest1.TabIndex = 10
        Me.Ds0UnitTest1.TabStop = True
        '
        'PowerAlarm
        '
        Me.PowerAlarm.Controls.Add(Me.PowerAlarm1)
        Me.PowerAlarm.Controls.Add(Me.PowerAlarm2)
        Me.PowerAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerAlarm.Location = New System.Drawing.Point(168, 216)
        Me.PowerAlarm.Name = "PowerAlarm"
        Me.PowerAlarm.Size = New System.Drawing.Size(136, 24)
        Me.PowerAlarm.TabIndex = 619
        Me.PowerAlarm.Text = " Trip Immunity "
        Me.PowerAlarm.valrevexDisableBackColor = True
        Me.PowerAlarm.valrevexDisableText = False
        Me.PowerAlarm.valrevexDpName = "PowerAlarm"
        Me.PowerAlarm.valrevexGrpIndex = 16
        Me.PowerAlarm.valrevexShowValueAsLabel = True
        Me.PowerAlarm.valrevexUseOwnStatusColor = False
        '
        'PowerAlarm1
        '
        Me.PowerAlarm1.CausesValidation = False
        Me.PowerAlarm1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PowerAlarm1.HiddenValue = Nothing
        Me.PowerAlarm1.Location = New System.Drawing.Point(8, 4)
        Me.PowerAlarm1.Name = "PowerAlarm1"
        Me.PowerAlarm1.SetColor = System.Drawing.Color.Empty
        Me.PowerAlarm1.SetNoCheck = False
        Me.PowerAlarm1.SetReadOnly = False
        Me.PowerAlarm1.Size = New System.Drawing.Size(28, 16)
        Me.PowerAlarm1.StatusColor = System.Drawing.SystemColors.Window
        Me.PowerAlarm1.TabIndex = 12
        Me.PowerAlarm1.TabStop = True
        '
        'PowerAlarm2
        '
        Me.PowerAlarm2.CausesValidation = False
        Me.PowerAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PowerAlarm2.HiddenValue = Nothing
        Me.PowerAlarm2.Location = New System.Drawing.Point(88, 4)
        Me.PowerAlarm2.Name = "PowerAlarm2"
        Me.PowerAlarm2.SetColor = System.Drawing.Color.Empty
        Me.PowerAlarm2.SetNoCheck = False
        Me.PowerAlarm2.SetReadOnly = False
        Me.PowerAlarm2.Size = New System.Drawing.Size(24, 16)
        Me.PowerAlarm2.StatusColor = System.Drawing.SystemColors.Window
        Me.PowerAlarm2.TabIndex = 13
        Me.PowerAlarm2.TabStop = True
        '
        'lblPowerAlarm
        '
        Me.lblPowerAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerAlarm.Location = New System.Drawing.Point(16, 219)
        Me.lblPowerAlarm.Name = "lblPowerAlarm"
        Me.lblPowerAlarm.Size = New System.Drawing.Size(152, 20)
        Me.lblPowerAlarm.TabIndex = 79
        Me.lblPowerAlarm.Text = "Power (CIN#1) Alarm"
        Me.lblPowerAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCdaxTest
        '
        Me.lblCdaxTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCdaxTest.Location = New System.Drawing.Point(16, 123)
        Me.lblCdaxTest.Name = "lblCdaxTest"
        Me.lblCdaxTest.Size = New System.Drawing.Size(152, 20)
        Me.lblCdaxTest.TabIndex = 82
        Me.lblCdaxTest.Text = "CDAX Test"
        Me.lblCdaxTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDs0UnitAlarm
        '
        Me.lblDs0UnitAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs0UnitAlarm.Location = New System.Drawing.Point(16, 155)
        Me.lblDs0UnitAlarm.Name = "lblDs0UnitAlarm"
        Me.lblDs0UnitAlarm.Size = New System.Drawing.Size(152, 20)
        Me.lblDs0UnitAlarm.TabIndex = 81
        Me.lblDs0UnitAlarm.Text = "DS0 Unit Alarm /Alert"
        Me.lblDs0UnitAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDs0UnitTest
        '
        Me.lblDs0UnitTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDs0UnitTest.Location = New System.Drawing.Point(16, 187)
        Me.lblDs0UnitTest.Name = "lblDs0UnitTest"
        Me.lblDs0UnitTest.Size = New System.Drawing.Size(152, 20)
        Me.lblDs0UnitTest.TabIndex = 80
        Me.lblDs0UnitTest.Text = "DS0 Unit Test"
        Me.lblDs0UnitTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCdaxAlert
        '
        Me.lblCdaxAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCdaxAlert.Location = New System.Drawing.Point(16, 91)
        Me.lblCdaxAlert.Name = "lblCdaxAlert"
        Me.lblCdaxAlert.Size = New System.Drawing.Size(152, 20)
        Me.lblCdaxAlert.TabIndex = 75
        Me.lblCdaxAlert.Text = "CDAX Alert"
        Me.lblCdaxAlert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCdaxAlarm
        '
        Me.lblCdaxAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCdaxAlarm.Location = New System.Drawing.Point(16, 59)
        Me.lblCdaxAlarm.Name = "lblCdaxAlarm"
        Me.lblCdaxAlarm.Size = New System.Drawing.Size(152, 20)
        Me.lblCdaxAlarm.TabIndex = 74
        Me.lblCdaxAlarm.Text = "CDAX Alarm"
        Me.lblCdaxAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanionAlarm
        '
        Me.CompanionAlarm.Controls.Add(Me.CompanionAlarm3)
        Me.CompanionAlarm.Controls.Add(Me.CompanionAlarm1)
        Me.CompanionAlarm.Controls.Add(Me.CompanionAlarm2)
        Me.CompanionAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanionAlarm.Location = New System.Drawing.Point(168, 280)
        Me.CompanionAlarm.Name = "CompanionAlarm"
        Me.CompanionAlarm.Size = New System.Drawing.Size(208, 24)
        Me.CompanionAlarm.TabIndex = 621
        Me.CompanionAlarm.Text = " Trip Immunity "
        Me.CompanionAlarm.valrevexDisableBackColor = True
        Me.CompanionAlarm.valrevexDisableText = False
        Me.CompanionAlarm.valrevexDpName = "CompanionAlarm"
        Me.CompanionAlarm.valrevexGrpIndex = 16
        Me.CompanionAlarm.valrevexShowValueAsLabel = True
        Me.CompanionAlarm.valrevexUseOwnStatusColor = False
        '
        'CompanionAlarm3
        '
        Me.CompanionAlarm3.CausesValidation = False
        Me.CompanionAlarm3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CompanionAlarm3.HiddenValue = Nothing
        Me.CompanionAlarm3.Location = New System.Drawing.Point(168, 4)
        Me.CompanionAlarm3.Name = "CompanionAlarm3"
        Me.CompanionAlarm3.SetColor = System.Drawing.Color.Empty
        Me.CompanionAlarm3.SetNoCheck = False
        Me.CompanionAlarm3.SetReadOnly = False
        Me.CompanionAlarm3.Size = New System.Drawing.Size(24, 16)
        Me.CompanionAlarm3.StatusColor = System.Drawing.SystemColors.Window
        Me.CompanionAlarm3.TabIndex = 19
        Me.CompanionAlarm3.TabStop = True
        '
        'CompanionAlarm1
        '
        Me.CompanionAlarm1.CausesValidation = False
        Me.CompanionAlarm1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CompanionAlarm1.HiddenValue = Nothing
        Me.CompanionAlarm1.Location = New System.Drawing.Point(8, 4)
        Me.CompanionAlarm1.Name = "CompanionAlarm1"
        Me.CompanionAlarm1.SetColor = System.Drawing.Color.Empty
        Me.CompanionAlarm1.SetNoCheck = False
        Me.CompanionAlarm1.SetReadOnly = False
        Me.CompanionAlarm1.Size = New System.Drawing.Size(28, 16)
        Me.CompanionAlarm1.StatusColor = System.Drawing.SystemColors.Window
        Me.CompanionAlarm1.TabIndex = 17
        Me.CompanionAlarm1.TabStop = True
        '
        'CompanionAlarm2
        '
        Me.CompanionAlarm2.CausesValidation = False
        Me.CompanionAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CompanionAlarm2.HiddenValue = Nothing
        Me.CompanionAlarm2.Location = New System.Drawing.Point(88, 4)
        Me.CompanionAlarm2.Name = "CompanionAlarm2"
        Me.CompanionAlarm2.SetColor = System.Drawing.Color.Empty
        Me.CompanionAlarm2.SetNoCheck = False
        Me.CompanionAlarm2.SetReadOnly = False
        Me.CompanionAlarm2.Size = New System.Drawing.Size(24, 16)
        Me.CompanionAlarm2.StatusColor = System.Drawing.SystemColors.Window
        Me.CompanionAlarm2.TabIndex = 18
        Me.CompanionAlarm2.TabStop = True
        '
        'AuxAlarm
        '
        Me.AuxAlarm.Controls.Add(Me.AuxAlarm3)
        Me.AuxAlarm.Controls.Add(Me.AuxAlarm1)
        Me.AuxAlarm.Controls.Add(Me.AuxAlarm2)
        Me.AuxAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxAlarm.Location = New System.Drawing.Point(168, 248)
        Me.AuxAlarm.Name = "AuxAlarm"
        Me.AuxAlarm.Size = New System.Drawing.Size(208, 24)
        Me.AuxAlarm.TabIndex = 620
        Me.AuxAlarm.Text = " Trip Immunity "
        Me.AuxAlarm.valrevexDisableBackColor = True
        Me.AuxAlarm.valrevexDisableText = False
        Me.AuxAlarm.valrevexDpName = "AuxAlarm"
        Me.AuxAlarm.valrevexGrpIndex = 16
        Me.AuxAlarm.valrevexShowValueAsLabel = True
        Me.AuxAlarm.valrevexUseOwnStatusColor = False
        '
        'AuxAlarm3
        '
        Me.AuxAlarm3.CausesValidation = False
        Me.AuxAlarm3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AuxAlarm3.HiddenValue = Nothing
        Me.AuxAlarm3.Location = New System.Drawing.Point(168, 4)
        Me.AuxAlarm3.Name = "AuxAlarm3"
        Me.AuxAlarm3.SetColor = System.Drawing.Color.Empty
        Me.AuxAlarm3.SetNoCheck = False
        Me.AuxAlarm3.SetReadOnly = False
        Me.AuxAlarm3.Size = New System.Drawing.Size(24, 16)
        Me.AuxAlarm3.StatusColor = System.Drawing.SystemColors.Window
        Me.AuxAlarm3.TabIndex = 16
        Me.AuxAlarm3.TabStop = True
        '
        'AuxAlarm1
        '
        Me.AuxAlarm1.CausesValidation = False
        Me.AuxAlarm1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AuxAlarm1.HiddenValue = Nothing
        Me.AuxAlarm1.Location = New System.Drawing.Point(8, 4)
        Me.AuxAlarm1.Name = "AuxAlarm1"
        Me.AuxAlarm1.SetColor = System.Drawing.Color.Empty
        Me.AuxAlarm1.SetNoCheck = False
        Me.AuxAlarm1.SetReadOnly = False
        Me.AuxAlarm1.Size = New System.Drawing.Size(28, 16)
        Me.AuxAlarm1.StatusColor = System.Drawing.SystemColors.Window
        Me.AuxAlarm1.TabIndex = 14
        Me.AuxAlarm1.TabStop = True
        '
        'AuxAlarm2
        '
        Me.AuxAlarm2.CausesValidation = False
        Me.AuxAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AuxAlarm2.HiddenValue = Nothing
        Me.AuxAlarm2.Location = New System.Drawing.Point(88, 4)
        Me.AuxAlarm2.Name = "AuxAlarm2"
        Me.AuxAlarm2.SetColor = System.Drawing.Color.Empty
        Me.AuxAlarm2.SetNoCheck = False
        Me.AuxAlarm2.SetReadOnly = False
        Me.AuxAlarm2.Size = New System.Drawing.Size(24, 16)
        Me.AuxAlarm2.StatusColor = System.Drawing.SystemColors.Window
        Me.AuxAlarm2.TabIndex = 15
        Me.AuxAlarm2.TabStop = True
        '
        'lblAuxAlarm
        '
        Me.lblAuxAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuxAlarm.Location = New System.Drawing.Point(16, 251)
        Me.lblAuxAlarm.Name = "lblAuxAlarm"
        Me.lblAuxAlarm.Size = New System.Drawing.Size(152, 20)
        Me.lblAuxAlarm.TabIndex = 78
        Me.lblAuxAlarm.Text = "Aux (CIN#2) Alarm"
        Me.lblAuxAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompanionAlarm
        '
        Me.lblCompanionAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanionAlarm.Location = New System.Drawing.Point(16, 283)
        Me.lblCompanionAlarm.Name = "lblCompanionAlarm"
        Me.lblCompanionAlarm.Size = New System.Drawing.Size(152, 20)
        Me.lblCompanionAlarm.TabIndex = 77
        Me.lblCompanionAlarm.Text = "Companion CDAX Alarm"
        Me.lblCompanionAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valrevexFormCRelay
        '
        Me.AutoSize = True
        Me.Controls.Add(Me.grbFormC)
        Me.Name = "valrevexFormCRelay"
        Me.Size = New System.Drawing.Size(545, 436)
        Me.grbFormC.ResumeLayout(False)
        Me.pCdaxAlarm.ResumeLayout(False)
        Me.pCdaxAlert.ResumeLayout(False)
        Me.CdaxTest.ResumeLayout(False)
        Me.Ds0UnitAlarm.ResumeLayout(False)
        Me.Ds0UnitTest.ResumeLayout(False)
        Me.PowerAlarm.ResumeLayout(False)
        Me.CompanionAlarm.ResumeLayout(False)
        Me.AuxAlarm.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
