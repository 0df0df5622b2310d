Partial Class valrevexGbePortInfo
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlPortInfo = New System.Windows.Forms.Panel
        Me.brk2 = New System.Windows.Forms.Label
        Me.brk1 = New System.Windows.Forms.Label
        Me.brk2c = New System.Windows.Forms.Label
        Me.brk2b = New System.Windows.Forms.Label
        Me.brk2a = New System.Windows.Forms.Label
        Me.brk1c = New System.Windows.Forms.Label
        Me.brk1b = New System.Windows.Forms.Label
        Me.brk1a = New System.Windows.Forms.Label
        Me.lblRing = New System.Windows.Forms.Label
        Me.lblSideR = New System.Windows.Forms.Label
        Me.lblSideL = New System.Windows.Forms.Label
        Me.lblR4 = New System.Windows.Forms.Label
        Me.lblR3 = New System.Windows.Forms.Label
        Me.lblR2 = New System.Windows.Forms.Label
        Me.lblL4 = New System.Windows.Forms.Label
        Me.lblL3 = New System.Windows.Forms.Label
        Me.lblL2 = New System.Windows.Forms.Label
        Me.lblPort = New System.Windows.Forms.Label
        Me.lblUsageOutPeak = New System.Windows.Forms.Label
        Me.lblUsageOutNow = New System.Windows.Forms.Label
        Me.lblUsageInPk = New System.Windows.Forms.Label
        Me.lblUsageInNow = New System.Windows.Forms.Label
        Me.lblCv = New System.Windows.Forms.Label
        Me.lblBer = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.btnUsageOutMode = New System.Windows.Forms.CheckBox
        Me.btnUsageInMode = New System.Windows.Forms.CheckBox
        Me.lblR1 = New System.Windows.Forms.Label
        Me.lblL1 = New System.Windows.Forms.Label
        Me.lblTop = New System.Windows.Forms.Label
        Me.lblDrop = New System.Windows.Forms.Label
        Me.lblConnectedTo = New System.Windows.Forms.Label
        Me.lblErrors = New System.Windows.Forms.Label
        Me.lblNode = New System.Windows.Forms.Label
        Me.pnlPortInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPortInfo
        '
        Me.pnlPortInfo.Controls.Add(Me.brk2)
        Me.pnlPortInfo.Controls.Add(Me.brk1)
        Me.pnlPortInfo.Controls.Add(Me.brk2c)
        Me.pnlPortInfo.Controls.Add(Me.brk2b)
        Me.pnlPortInfo.Controls.Add(Me.brk2a)
        Me.pnlPortInfo.Controls.Add(Me.brk1c)
        Me.pnlPortInfo.Controls.Add(Me.brk1b)
        Me.pnlPortInfo.Controls.Add(Me.brk1a)
        Me.pnlPortInfo.Controls.Add(Me.lblRing)
        Me.pnlPortInfo.Controls.Add(Me.lblSideR)
        Me.pnlPortInfo.Controls.Add(Me.lblSideL)
        Me.pnlPortInfo.Controls.Add(Me.lblR4)
        Me.pnlPortInfo.Controls.Add(Me.lblR3)
        Me.pnlPortInfo.Controls.Add(Me.lblR2)
        Me.pnlPortInfo.Controls.Add(Me.lblL4)
        Me.pnlPortInfo.Controls.Add(Me.lblL3)
        Me.pnlPortInfo.Controls.Add(Me.lblL2)
        Me.pnlPortInfo.Controls.Add(Me.lblPort)
        Me.pnlPortInfo.Controls.Add(Me.lblUsageOutPeak)
        Me.pnlPortInfo.Controls.Add(Me.lblUsageOutNow)
        Me.pnlPortInfo.Controls.Add(Me.lblUsageInPk)
        Me.pnlPortInfo.Controls.Add(Me.lblUsageInNow)
        Me.pnlPortInfo.Controls.Add(Me.lblCv)
        Me.pnlPortInfo.Controls.Add(Me.lblBer)
        Me.pnlPortInfo.Controls.Add(Me.lblStatus)
        Me.pnlPortInfo.Controls.Add(Me.btnUsageOutMode)
        Me.pnlPortInfo.Controls.Add(Me.btnUsageInMode)
        Me.pnlPortInfo.Controls.Add(Me.lblR1)
        Me.pnlPortInfo.Controls.Add(Me.lblL1)
        Me.pnlPortInfo.Controls.Add(Me.lblTop)
        Me.pnlPortInfo.Controls.Add(Me.lblDrop)
        Me.pnlPortInfo.Controls.Add(Me.lblConnectedTo)
        Me.pnlPortInfo.Controls.Add(Me.lblErrors)
        Me.pnlPortInfo.Controls.Add(Me.lblNode)
        Me.pnlPortInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPortInfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlPortInfo.Name = "pnlPortInfo"
        Me.pnlPortInfo.Size = New System.Drawing.Size(624, 232)
        Me.pnlPortInfo.TabIndex = 0
        '
        'brk2
        '
        Me.brk2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk2.Location = New System.Drawing.Point(23, 128)
        Me.brk2.Name = "brk2"
        Me.brk2.Size = New System.Drawing.Size(2, 55)
        Me.brk2.TabIndex = 844
        '
        'brk1
        '
        Me.brk1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk1.Location = New System.Drawing.Point(23, 54)
        Me.brk1.Name = "brk1"
        Me.brk1.Size = New System.Drawing.Size(2, 55)
        Me.brk1.TabIndex = 846
        '
        'brk2c
        '
        Me.brk2c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk2c.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk2c.Location = New System.Drawing.Point(16, 81)
        Me.brk2c.Name = "brk2c"
        Me.brk2c.Size = New System.Drawing.Size(8, 2)
        Me.brk2c.TabIndex = 851
        '
        'brk2b
        '
        Me.brk2b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk2b.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk2b.Location = New System.Drawing.Point(23, 182)
        Me.brk2b.Name = "brk2b"
        Me.brk2b.Size = New System.Drawing.Size(10, 2)
        Me.brk2b.TabIndex = 850
        '
        'brk2a
        '
        Me.brk2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk2a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk2a.Location = New System.Drawing.Point(23, 128)
        Me.brk2a.Name = "brk2a"
        Me.brk2a.Size = New System.Drawing.Size(10, 2)
        Me.brk2a.TabIndex = 849
        '
        'brk1c
        '
        Me.brk1c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk1c.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk1c.Location = New System.Drawing.Point(16, 155)
        Me.brk1c.Name = "brk1c"
        Me.brk1c.Size = New System.Drawing.Size(8, 2)
        Me.brk1c.TabIndex = 848
        '
        'brk1b
        '
        Me.brk1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk1b.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk1b.Location = New System.Drawing.Point(23, 108)
        Me.brk1b.Name = "brk1b"
        Me.brk1b.Size = New System.Drawing.Size(10, 2)
        Me.brk1b.TabIndex = 847
        '
        'brk1a
        '
        Me.brk1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brk1a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brk1a.Location = New System.Drawing.Point(23, 54)
        Me.brk1a.Name = "brk1a"
        Me.brk1a.Size = New System.Drawing.Size(10, 2)
        Me.brk1a.TabIndex = 845
        '
        'lblRing
        '
        Me.lblRing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRing.Location = New System.Drawing.Point(478, 30)
        Me.lblRing.Name = "lblRing"
        Me.lblRing.Size = New System.Drawing.Size(32, 14)
        Me.lblRing.TabIndex = 117
        Me.lblRing.Text = "Ring"
        Me.lblRing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSideR
        '
        Me.lblSideR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSideR.Location = New System.Drawing.Point(6, 146)
        Me.lblSideR.Name = "lblSideR"
        Me.lblSideR.Size = New System.Drawing.Size(24, 18)
        Me.lblSideR.TabIndex = 125
        Me.lblSideR.Text = "R"
        Me.lblSideR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSideL
        '
        Me.lblSideL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSideL.Location = New System.Drawing.Point(6, 72)
        Me.lblSideL.Name = "lblSideL"
        Me.lblSideL.Size = New System.Drawing.Size(24, 18)
        Me.lblSideL.TabIndex = 124
        Me.lblSideL.Text = "L"
        Me.lblSideL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR4
        '
        Me.lblR4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR4.Location = New System.Drawing.Point(30, 173)
        Me.lblR4.Name = "lblR4"
        Me.lblR4.Size = New System.Drawing.Size(80, 18)
        Me.lblR4.TabIndex = 107
        Me.lblR4.Text = "TDM pipe #4"
        Me.lblR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR3
        '
        Me.lblR3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR3.Location = New System.Drawing.Point(30, 155)
        Me.lblR3.Name = "lblR3"
        Me.lblR3.Size = New System.Drawing.Size(80, 18)
        Me.lblR3.TabIndex = 106
        Me.lblR3.Text = "TDM pipe #3"
        Me.lblR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblR2
        '
        Me.lblR2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR2.Location = New System.Drawing.Point(30, 137)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(80, 18)
        Me.lblR2.TabIndex = 105
        Me.lblR2.Text = "TDM pipe #2"
        Me.lblR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblL4
        '
        Me.lblL4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL4.Location = New System.Drawing.Point(30, 99)
        Me.lblL4.Name = "lblL4"
        Me.lblL4.Size = New System.Drawing.Size(80, 18)
        Me.lblL4.TabIndex = 103
        Me.lblL4.Text = "TDM pipe #4"
        Me.lblL4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblL3
        '
        Me.lblL3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL3.Location = New System.Drawing.Point(30, 81)
        Me.lblL3.Name = "lblL3"
        Me.lblL3.Size = New System.Drawing.Size(80, 18)
        Me.lblL3.TabIndex = 102
        Me.lblL3.Text = "TDM pipe #3"
        Me.lblL3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblL2
        '
        Me.lblL2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL2.Location = New System.Drawing.Point(30, 63)
        Me.lblL2.Name = "lblL2"
        Me.lblL2.Size = New System.Drawing.Size(80, 18)
        Me.lblL2.TabIndex = 101
        Me.lblL2.Text = "TDM pipe #2"
        Me.lblL2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort
        '
        Me.lblPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(554, 30)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(64, 14)
        Me.lblPort.TabIndex = 119
        Me.lblPort.Text = "CBW Port"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUsageOutPeak
        '
        Me.lblUsageOutPeak.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsageOutPeak.Location = New System.Drawing.Point(424, 30)
        Me.lblUsageOutPeak.Name = "lblUsageOutPeak"
        Me.lblUsageOutPeak.Size = New System.Drawing.Size(54, 14)
        Me.lblUsageOutPeak.TabIndex = 116
        Me.lblUsageOutPeak.Text = "Peak"
        Me.lblUsageOutPeak.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUsageOutNow
        '
        Me.lblUsageOutNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsageOutNow.Location = New System.Drawing.Point(369, 30)
        Me.lblUsageOutNow.Name = "lblUsageOutNow"
        Me.lblUsageOutNow.Size = New System.Drawing.Size(54, 14)
        Me.lblUsageOutNow.TabIndex = 115
        Me.lblUsageOutNow.Text = "Now"
        Me.lblUsageOutNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUsageInPk
        '
        Me.lblUsageInPk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsageInPk.Location = New System.Drawing.Point(315, 30)
        Me.lblUsageInPk.Name = "lblUsageInPk"
        Me.lblUsageInPk.Size = New System.Drawing.Size(54, 14)
        Me.lblUsageInPk.TabIndex = 114
        Me.lblUsageInPk.Text = "Peak"
        Me.lblUsageInPk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUsageInNow
        '
        Me.lblUsageInNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsageInNow.Location = New System.Drawing.Point(261, 30)
        Me.lblUsageInNow.Name = "lblUsageInNow"
        Me.lblUsageInNow.Size = New System.Drawing.Size(54, 14)
        Me.lblUsageInNow.TabIndex = 113
        Me.lblUsageInNow.Text = "Now"
        Me.lblUsageInNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCv
        '
        Me.lblCv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCv.Location = New System.Drawing.Point(222, 30)
        Me.lblCv.Name = "lblCv"
        Me.lblCv.Size = New System.Drawing.Size(39, 14)
        Me.lblCv.TabIndex = 112
        Me.lblCv.Text = "CV"
        Me.lblCv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBer
        '
        Me.lblBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBer.Location = New System.Drawing.Point(167, 30)
        Me.lblBer.Name = "lblBer"
        Me.lblBer.Size = New System.Drawing.Size(55, 14)
        Me.lblBer.TabIndex = 111
        Me.lblBer.Text = "BER"
        Me.lblBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(110, 30)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(57, 14)
        Me.lblStatus.TabIndex = 110
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUsageOutMode
        '
        Me.btnUsageOutMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnUsageOutMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsageOutMode.Location = New System.Drawing.Point(369, 6)
        Me.btnUsageOutMode.Name = "btnUsageOutMode"
        Me.btnUsageOutMode.Size = New System.Drawing.Size(110, 20)
        Me.btnUsageOutMode.TabIndex = 122
        Me.btnUsageOutMode.Text = "Usage Out - Mb/s"
        Me.btnUsageOutMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUsageInMode
        '
        Me.btnUsageInMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnUsageInMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsageInMode.Location = New System.Drawing.Point(261, 6)
        Me.btnUsageInMode.Name = "btnUsageInMode"
        Me.btnUsageInMode.Size = New System.Drawing.Size(108, 20)
        Me.btnUsageInMode.TabIndex = 121
        Me.btnUsageInMode.Text = "Usage In - Mb/s"
        Me.btnUsageInMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR1
        '
        Me.lblR1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1.Location = New System.Drawing.Point(30, 119)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.Size = New System.Drawing.Size(80, 18)
        Me.lblR1.TabIndex = 104
        Me.lblR1.Text = "TDM pipe #1"
        Me.lblR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblL1
        '
        Me.lblL1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1.Location = New System.Drawing.Point(30, 45)
        Me.lblL1.Name = "lblL1"
        Me.lblL1.Size = New System.Drawing.Size(80, 18)
        Me.lblL1.TabIndex = 100
        Me.lblL1.Text = "TDM pipe #1"
        Me.lblL1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTop
        '
        Me.lblTop.Enabled = False
        Me.lblTop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTop.Location = New System.Drawing.Point(227, 211)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(34, 18)
        Me.lblTop.TabIndex = 109
        Me.lblTop.Text = "Top"
        Me.lblTop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTop.Visible = False
        '
        'lblDrop
        '
        Me.lblDrop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrop.Location = New System.Drawing.Point(227, 193)
        Me.lblDrop.Name = "lblDrop"
        Me.lblDrop.Size = New System.Drawing.Size(34, 18)
        Me.lblDrop.TabIndex = 108
        Me.lblDrop.Text = "Drop"
        Me.lblDrop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblConnectedTo
        '
        Me.lblConnectedTo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectedTo.Location = New System.Drawing.Point(478, 10)
        Me.lblConnectedTo.Name = "lblConnectedTo"
        Me.lblConnectedTo.Size = New System.Drawing.Size(140, 16)
        Me.lblConnectedTo.TabIndex = 123
        Me.lblConnectedTo.Text = "Connected to"
        Me.lblConnectedTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrors
        '
        Me.lblErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrors.Location = New System.Drawing.Point(167, 10)
        Me.lblErrors.Name = "lblErrors"
        Me.lblErrors.Size = New System.Drawing.Size(94, 16)
        Me.lblErrors.TabIndex = 120
        Me.lblErrors.Text = "--- Errors ---"
        Me.lblErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNode
        '
        Me.lblNode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNode.Location = New System.Drawing.Point(516, 30)
        Me.lblNode.Name = "lblNode"
        Me.lblNode.Size = New System.Drawing.Size(38, 14)
        Me.lblNode.TabIndex = 118
        Me.lblNode.Text = "Node"
        Me.lblNode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbePortInfo
        '
        Me.Controls.Add(Me.pnlPortInfo)
        Me.Name = "valrevexGbePortInfo"
        Me.Size = New System.Drawing.Size(624, 232)
        Me.pnlPortInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnUsageOutMode As System.Windows.Forms.CheckBox
    Friend WithEvents btnUsageInMode As System.Windows.Forms.CheckBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblBer As System.Windows.Forms.Label
    Friend WithEvents lblCv As System.Windows.Forms.Label
    Friend WithEvents lblUsageInNow As System.Windows.Forms.Label
    Friend WithEvents lblUsageInPk As System.Windows.Forms.Label
    Friend WithEvents lblUsageOutNow As System.Windows.Forms.Label
    Friend WithEvents lblUsageOutPeak As System.Windows.Forms.Label
    Friend WithEvents lblRing As System.Windows.Forms.Label
    Friend WithEvents lblNode As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents lblErrors As System.Windows.Forms.Label
    Friend WithEvents lblConnectedTo As System.Windows.Forms.Label
    Friend WithEvents lblDrop As System.Windows.Forms.Label
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents lblR1 As System.Windows.Forms.Label
    Friend WithEvents lblL1 As System.Windows.Forms.Label
    Friend WithEvents lblL2 As System.Windows.Forms.Label
    Friend WithEvents lblL3 As System.Windows.Forms.Label
    Friend WithEvents lblL4 As System.Windows.Forms.Label
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents lblR3 As System.Windows.Forms.Label
    Friend WithEvents lblR4 As System.Windows.Forms.Label
    Friend WithEvents pnlPortInfo As System.Windows.Forms.Panel
    Friend WithEvents lblSideL As System.Windows.Forms.Label
    Friend WithEvents brk2 As System.Windows.Forms.Label
    Friend WithEvents brk1 As System.Windows.Forms.Label
    Friend WithEvents brk1a As System.Windows.Forms.Label
    Friend WithEvents brk2c As System.Windows.Forms.Label
    Friend WithEvents brk2b As System.Windows.Forms.Label
    Friend WithEvents brk2a As System.Windows.Forms.Label
    Friend WithEvents brk1c As System.Windows.Forms.Label
    Friend WithEvents brk1b As System.Windows.Forms.Label
    Friend WithEvents lblSideR As System.Windows.Forms.Label
End Class
