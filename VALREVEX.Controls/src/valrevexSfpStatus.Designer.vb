Partial Class valrevexSfpStatus
    Inherits System.Windows.Forms.UserControl

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Component Designer generated code"
    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblSfpMode As System.Windows.Forms.Label
    Friend WithEvents lblSfpDistance As System.Windows.Forms.Label
    Friend WithEvents lblSfpWavelength As System.Windows.Forms.Label
    Friend WithEvents lblSfpConnector As System.Windows.Forms.Label
    Friend WithEvents lblSfpTemperature As System.Windows.Forms.Label
    Friend WithEvents lblSfpOutputPower As System.Windows.Forms.Label
    Friend WithEvents lblSfpLaserBias As System.Windows.Forms.Label
    Friend WithEvents lblSfpRcvLevel As System.Windows.Forms.Label
    Friend WithEvents lblLowAlrt As System.Windows.Forms.Label
    Friend WithEvents lblHighAlarm As System.Windows.Forms.Label
    Friend WithEvents SfpVendor As System.Windows.Forms.Label
    Friend WithEvents SfpModel As System.Windows.Forms.Label
    Friend WithEvents SfpMode As System.Windows.Forms.Label
    Friend WithEvents SfpDistance As System.Windows.Forms.Label
    Friend WithEvents SfpWavelength As System.Windows.Forms.Label
    Friend WithEvents SfpConnector As System.Windows.Forms.Label
    Friend WithEvents SfpTemperature As System.Windows.Forms.Label
    Friend WithEvents SfpOutputPower As System.Windows.Forms.Label
    Friend WithEvents SfpLaserBias As System.Windows.Forms.Label
    Friend WithEvents SfpRcvLevel As System.Windows.Forms.Label
    Friend WithEvents LowAlert As System.Windows.Forms.Label
    Friend WithEvents HighAlert As System.Windows.Forms.Label
    Friend WithEvents LowAlarm As System.Windows.Forms.Label
    Friend WithEvents HighAlarm As System.Windows.Forms.Label
    Friend WithEvents HiTempAlm As System.Windows.Forms.Label
    Friend WithEvents LowTempAlm As System.Windows.Forms.Label
    Friend WithEvents HiTempAlrt As System.Windows.Forms.Label
    Friend WithEvents LowTempAlrt As System.Windows.Forms.Label
    Friend WithEvents lblLowTempAlrt As System.Windows.Forms.Label
    Friend WithEvents lblHiTempAlm As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSfpMode = New System.Windows.Forms.Label
        Me.lblSfpDistance = New System.Windows.Forms.Label
        Me.lblSfpWavelength = New System.Windows.Forms.Label
        Me.lblSfpConnector = New System.Windows.Forms.Label
        Me.lblSfpTemperature = New System.Windows.Forms.Label
        Me.lblSfpOutputPower = New System.Windows.Forms.Label
        Me.lblSfpLaserBias = New System.Windows.Forms.Label
        Me.lblSfpRcvLevel = New System.Windows.Forms.Label
        Me.lblLowAlrt = New System.Windows.Forms.Label
        Me.lblHighAlarm = New System.Windows.Forms.Label
        Me.SfpVendor = New System.Windows.Forms.Label
        Me.SfpModel = New System.Windows.Forms.Label
        Me.SfpMode = New System.Windows.Forms.Label
        Me.SfpDistance = New System.Windows.Forms.Label
        Me.SfpWavelength = New System.Windows.Forms.Label
        Me.SfpConnector = New System.Windows.Forms.Label
        Me.SfpTemperature = New System.Windows.Forms.Label
        Me.SfpOutputPower = New System.Windows.Forms.Label
        Me.SfpLaserBias = New System.Windows.Forms.Label
        Me.SfpRcvLevel = New System.Windows.Forms.Label
        Me.LowAlert = New System.Windows.Forms.Label
        Me.HighAlert = New System.Windows.Forms.Label
        Me.LowAlarm = New System.Windows.Forms.Label
        Me.HighAlarm = New System.Windows.Forms.Label
        Me.HiTempAlm = New System.Windows.Forms.Label
        Me.LowTempAlm = New System.Windows.Forms.Label
        Me.HiTempAlrt = New System.Windows.Forms.Label
        Me.LowTempAlrt = New System.Windows.Forms.Label
        Me.lblHiTempAlm = New System.Windows.Forms.Label
        Me.lblLowTempAlrt = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblSfpMode
        '
        Me.lblSfpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpMode.Location = New System.Drawing.Point(2, 19)
        Me.lblSfpMode.Name = "lblSfpMode"
        Me.lblSfpMode.Size = New System.Drawing.Size(52, 17)
        Me.lblSfpMode.TabIndex = 486
        Me.lblSfpMode.Text = "Fiber"
        Me.lblSfpMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSfpDistance
        '
        Me.lblSfpDistance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpDistance.Location = New System.Drawing.Point(54, 19)
        Me.lblSfpDistance.Name = "lblSfpDistance"
        Me.lblSfpDistance.Size = New System.Drawing.Size(64, 17)
        Me.lblSfpDistance.TabIndex = 487
        Me.lblSfpDistance.Text = "Distance"
        Me.lblSfpDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSfpWavelength
        '
        Me.lblSfpWavelength.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpWavelength.Location = New System.Drawing.Point(118, 19)
        Me.lblSfpWavelength.Name = "lblSfpWavelength"
        Me.lblSfpWavelength.Size = New System.Drawing.Size(80, 17)
        Me.lblSfpWavelength.TabIndex = 488
        Me.lblSfpWavelength.Text = "Wavelength"
        Me.lblSfpWavelength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSfpConnector
        '
        Me.lblSfpConnector.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpConnector.Location = New System.Drawing.Point(198, 19)
        Me.lblSfpConnector.Name = "lblSfpConnector"
        Me.lblSfpConnector.Size = New System.Drawing.Size(76, 17)
        Me.lblSfpConnector.TabIndex = 489
        Me.lblSfpConnector.Text = "Connector"
        Me.lblSfpConnector.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSfpTemperature
        '
        Me.lblSfpTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpTemperature.Location = New System.Drawing.Point(2, 53)
        Me.lblSfpTemperature.Name = "lblSfpTemperature"
        Me.lblSfpTemperature.Size = New System.Drawing.Size(88, 17)
        Me.lblSfpTemperature.TabIndex = 490
        Me.lblSfpTemperature.Text = "Temperature"
        Me.lblSfpTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSfpOutputPower
        '
        Me.lblSfpOutputPower.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpOutputPower.Location = New System.Drawing.Point(2, 87)
        Me.lblSfpOutputPower.Name = "lblSfpOutputPower"
        Me.lblSfpOutputPower.Size = New System.Drawing.Size(88, 17)
        Me.lblSfpOutputPower.TabIndex = 491
        Me.lblSfpOutputPower.Text = "Output Power"
        Me.lblSfpOutputPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSfpLaserBias
        '
        Me.lblSfpLaserBias.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpLaserBias.Location = New System.Drawing.Point(2, 104)
        Me.lblSfpLaserBias.Name = "lblSfpLaserBias"
        Me.lblSfpLaserBias.Size = New System.Drawing.Size(88, 17)
        Me.lblSfpLaserBias.TabIndex = 492
        Me.lblSfpLaserBias.Text = "Laser Bias"
        Me.lblSfpLaserBias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSfpRcvLevel
        '
        Me.lblSfpRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpRcvLevel.Location = New System.Drawing.Point(2, 121)
        Me.lblSfpRcvLevel.Name = "lblSfpRcvLevel"
        Me.lblSfpRcvLevel.Size = New System.Drawing.Size(88, 17)
        Me.lblSfpRcvLevel.TabIndex = 493
        Me.lblSfpRcvLevel.Text = "Receive Level"
        Me.lblSfpRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLowAlrt
        '
        Me.lblLowAlrt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowAlrt.Location = New System.Drawing.Point(2, 138)
        Me.lblLowAlrt.Name = "lblLowAlrt"
        Me.lblLowAlrt.Size = New System.Drawing.Size(44, 17)
        Me.lblLowAlrt.TabIndex = 494
        Me.lblLowAlrt.Text = "  Alert/"
        Me.lblLowAlrt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHighAlarm
        '
        Me.lblHighAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighAlarm.Location = New System.Drawing.Point(42, 138)
        Me.lblHighAlarm.Name = "lblHighAlarm"
        Me.lblHighAlarm.Size = New System.Drawing.Size(74, 17)
        Me.lblHighAlarm.TabIndex = 495
        Me.lblHighAlarm.Text = "Alarm (dBm)"
        Me.lblHighAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SfpVendor
        '
        Me.SfpVendor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpVendor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpVendor.Location = New System.Drawing.Point(2, 2)
        Me.SfpVendor.Name = "SfpVendor"
        Me.SfpVendor.Size = New System.Drawing.Size(130, 17)
        Me.SfpVendor.TabIndex = 861
        Me.SfpVendor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpModel
        '
        Me.SfpModel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpModel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpModel.Location = New System.Drawing.Point(132, 2)
        Me.SfpModel.Name = "SfpModel"
        Me.SfpModel.Size = New System.Drawing.Size(142, 17)
        Me.SfpModel.TabIndex = 862
        Me.SfpModel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpMode
        '
        Me.SfpMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpMode.Location = New System.Drawing.Point(2, 36)
        Me.SfpMode.Name = "SfpMode"
        Me.SfpMode.Size = New System.Drawing.Size(52, 17)
        Me.SfpMode.TabIndex = 863
        Me.SfpMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpDistance
        '
        Me.SfpDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpDistance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpDistance.Location = New System.Drawing.Point(54, 36)
        Me.SfpDistance.Name = "SfpDistance"
        Me.SfpDistance.Size = New System.Drawing.Size(64, 17)
        Me.SfpDistance.TabIndex = 864
        Me.SfpDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpWavelength
        '
        Me.SfpWavelength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpWavelength.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpWavelength.Location = New System.Drawing.Point(118, 36)
        Me.SfpWavelength.Name = "SfpWavelength"
        Me.SfpWavelength.Size = New System.Drawing.Size(80, 17)
        Me.SfpWavelength.TabIndex = 865
        Me.SfpWavelength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpConnector
        '
        Me.SfpConnector.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpConnector.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpConnector.Location = New System.Drawing.Point(198, 36)
        Me.SfpConnector.Name = "SfpConnector"
        Me.SfpConnector.Size = New System.Drawing.Size(76, 17)
        Me.SfpConnector.TabIndex = 866
        Me.SfpConnector.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpTemperature
        '
        Me.SfpTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpTemperature.Location = New System.Drawing.Point(118, 53)
        Me.SfpTemperature.Name = "SfpTemperature"
        Me.SfpTemperature.Size = New System.Drawing.Size(156, 17)
        Me.SfpTemperature.TabIndex = 867
        Me.SfpTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpOutputPower
        '
        Me.SfpOutputPower.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpOutputPower.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpOutputPower.Location = New System.Drawing.Point(118, 87)
        Me.SfpOutputPower.Name = "SfpOutputPower"
        Me.SfpOutputPower.Size = New System.Drawing.Size(156, 17)
        Me.SfpOutputPower.TabIndex = 868
        Me.SfpOutputPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpLaserBias
        '
        Me.SfpLaserBias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpLaserBias.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpLaserBias.Location = New System.Drawing.Point(118, 104)
        Me.SfpLaserBias.Name = "SfpLaserBias"
        Me.SfpLaserBias.Size = New System.Drawing.Size(156, 17)
        Me.SfpLaserBias.TabIndex = 869
        Me.SfpLaserBias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SfpRcvLevel
        '
        Me.SfpRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpRcvLevel.Location = New System.Drawing.Point(118, 121)
        Me.SfpRcvLevel.Name = "SfpRcvLevel"
        Me.SfpRcvLevel.Size = New System.Drawing.Size(156, 17)
        Me.SfpRcvLevel.TabIndex = 870
        Me.SfpRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LowAlert
        '
        Me.LowAlert.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LowAlert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowAlert.Location = New System.Drawing.Point(157, 138)
        Me.LowAlert.Name = "LowAlert"
        Me.LowAlert.Size = New System.Drawing.Size(39, 17)
        Me.LowAlert.TabIndex = 871
        Me.LowAlert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HighAlert
        '
        Me.HighAlert.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HighAlert.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HighAlert.Location = New System.Drawing.Point(196, 138)
        Me.HighAlert.Name = "HighAlert"
        Me.HighAlert.Size = New System.Drawing.Size(39, 17)
        Me.HighAlert.TabIndex = 872
        Me.HighAlert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LowAlarm
        '
        Me.LowAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LowAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowAlarm.Location = New System.Drawing.Point(118, 138)
        Me.LowAlarm.Name = "LowAlarm"
        Me.LowAlarm.Size = New System.Drawing.Size(39, 17)
        Me.LowAlarm.TabIndex = 873
        Me.LowAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HighAlarm
        '
        Me.HighAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HighAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HighAlarm.Location = New System.Drawing.Point(235, 138)
        Me.HighAlarm.Name = "HighAlarm"
        Me.HighAlarm.Size = New System.Drawing.Size(39, 17)
        Me.HighAlarm.TabIndex = 874
        Me.HighAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HiTempAlm
        '
        Me.HiTempAlm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HiTempAlm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiTempAlm.Location = New System.Drawing.Point(235, 70)
        Me.HiTempAlm.Name = "HiTempAlm"
        Me.HiTempAlm.Size = New System.Drawing.Size(39, 17)
        Me.HiTempAlm.TabIndex = 880
        Me.HiTempAlm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LowTempAlm
        '
        Me.LowTempAlm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LowTempAlm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowTempAlm.Location = New System.Drawing.Point(118, 70)
        Me.LowTempAlm.Name = "LowTempAlm"
        Me.LowTempAlm.Size = New System.Drawing.Size(39, 17)
        Me.LowTempAlm.TabIndex = 879
        Me.LowTempAlm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HiTempAlrt
        '
        Me.HiTempAlrt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HiTempAlrt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HiTempAlrt.Location = New System.Drawing.Point(196, 70)
        Me.HiTempAlrt.Name = "HiTempAlrt"
        Me.HiTempAlrt.Size = New System.Drawing.Size(39, 17)
        Me.HiTempAlrt.TabIndex = 878
        Me.HiTempAlrt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LowTempAlrt
        '
        Me.LowTempAlrt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LowTempAlrt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowTempAlrt.Location = New System.Drawing.Point(157, 70)
        Me.LowTempAlrt.Name = "LowTempAlrt"
        Me.LowTempAlrt.Size = New System.Drawing.Size(39, 17)
        Me.LowTempAlrt.TabIndex = 877
        Me.LowTempAlrt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHiTempAlm
        '
        Me.lblHiTempAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHiTempAlm.Location = New System.Drawing.Point(42, 70)
        Me.lblHiTempAlm.Name = "lblHiTempAlm"
        Me.lblHiTempAlm.Size = New System.Drawing.Size(74, 17)
        Me.lblHiTempAlm.TabIndex = 876
        Me.lblHiTempAlm.Text = "Alarm (^C)"
        Me.lblHiTempAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLowTempAlrt
        '
        Me.lblLowTempAlrt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowTempAlrt.Location = New System.Drawing.Point(2, 70)
        Me.lblLowTempAlrt.Name = "lblLowTempAlrt"
        Me.lblLowTempAlrt.Size = New System.Drawing.Size(44, 17)
        Me.lblLowTempAlrt.TabIndex = 875
        Me.lblLowTempAlrt.Text = "  Alert/"
        Me.lblLowTempAlrt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valrevexSfpStatus
        '
        Me.Controls.Add(HiTempAlm)
        Me.Controls.Add(LowTempAlm)
        Me.Controls.Add(HiTempAlrt)
        Me.Controls.Add(LowTempAlrt)
        Me.Controls.Add(lblHiTempAlm)
        Me.Controls.Add(lblLowTempAlrt)
        Me.Controls.Add(HighAlarm)
        Me.Controls.Add(LowAlarm)
        Me.Controls.Add(HighAlert)
        Me.Controls.Add(LowAlert)
        Me.Controls.Add(SfpRcvLevel)
        Me.Controls.Add(SfpLaserBias)
        Me.Controls.Add(SfpOutputPower)
        Me.Controls.Add(SfpTemperature)
        Me.Controls.Add(SfpConnector)
        Me.Controls.Add(SfpWavelength)
        Me.Controls.Add(SfpDistance)
        Me.Controls.Add(SfpMode)
        Me.Controls.Add(SfpModel)
        Me.Controls.Add(SfpVendor)
        Me.Controls.Add(Me.lblHighAlarm)
        Me.Controls.Add(Me.lblLowAlrt)
        Me.Controls.Add(Me.lblSfpRcvLevel)
        Me.Controls.Add(Me.lblSfpLaserBias)
        Me.Controls.Add(Me.lblSfpOutputPower)
        Me.Controls.Add(Me.lblSfpTemperature)
        Me.Controls.Add(Me.lblSfpConnector)
        Me.Controls.Add(Me.lblSfpWavelength)
        Me.Controls.Add(Me.lblSfpDistance)
        Me.Controls.Add(Me.lblSfpMode)
        Me.Name = "valrevexSfpStatus"
        Me.Size = New System.Drawing.Size(276, 157)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
