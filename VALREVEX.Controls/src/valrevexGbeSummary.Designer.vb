Partial Class valrevexGbeSummary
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

    Friend WithEvents lblInclude1 As System.Windows.Forms.Label
    Friend WithEvents lblUse As System.Windows.Forms.Label
    Friend WithEvents lblLanTypeSelected As System.Windows.Forms.Label
    Friend WithEvents lblPort8 As System.Windows.Forms.Label
    Friend WithEvents lblPort7 As System.Windows.Forms.Label
    Friend WithEvents lblPort6 As System.Windows.Forms.Label
    Friend WithEvents lblPort5 As System.Windows.Forms.Label
    Friend WithEvents lblPort4 As System.Windows.Forms.Label
    Friend WithEvents lblPort3 As System.Windows.Forms.Label
    Friend WithEvents lblPort2 As System.Windows.Forms.Label
    Friend WithEvents lblPort1 As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents lblVlanId1 As System.Windows.Forms.Label
    Friend WithEvents lblAssigned As System.Windows.Forms.Label
    Friend WithEvents lblAlmEnable As System.Windows.Forms.Label
    Friend WithEvents lblPortStatus As System.Windows.Forms.Label
    Friend WithEvents lblVLanId As System.Windows.Forms.Label
    Friend WithEvents lblMonitorMode As System.Windows.Forms.Label
    Friend WithEvents lblMirrorTo As System.Windows.Forms.Label
    Friend WithEvents lblInclude As System.Windows.Forms.Label
    Friend WithEvents rgInMon As System.Windows.Forms.GroupBox
    Friend WithEvents lblDod As System.Windows.Forms.Label
    Friend WithEvents lblDisonDis As System.Windows.Forms.Label
    Friend WithEvents lblMonitorPort As System.Windows.Forms.Label
    Friend WithEvents lblMonitorPort1 As System.Windows.Forms.Label
    Friend WithEvents lblPortType As System.Windows.Forms.Label
    Friend WithEvents lblPortType1 As System.Windows.Forms.Label
    Friend WithEvents Vid1 As System.Windows.Forms.ComboBox
    Friend WithEvents Vid2 As System.Windows.Forms.ComboBox
    Friend WithEvents Vid3 As System.Windows.Forms.ComboBox
    Friend WithEvents Vid4 As System.Windows.Forms.ComboBox
    Friend WithEvents Vid5 As System.Windows.Forms.ComboBox
    Friend WithEvents Vid6 As System.Windows.Forms.ComboBox
    Friend WithEvents Vid7 As System.Windows.Forms.ComboBox
    Friend WithEvents Vid8 As System.Windows.Forms.ComboBox
    Friend WithEvents rgOutMon As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    Private Sub InitializeComponent()
        Me.lblInclude1 = New System.Windows.Forms.Label
        Me.lblUse = New System.Windows.Forms.Label
        Me.lblLanTypeSelected = New System.Windows.Forms.Label
        Me.lblPort8 = New System.Windows.Forms.Label
        Me.lblPort7 = New System.Windows.Forms.Label
        Me.lblPort6 = New System.Windows.Forms.Label
        Me.lblPort5 = New System.Windows.Forms.Label
        Me.lblPort4 = New System.Windows.Forms.Label
        Me.lblPort3 = New System.Windows.Forms.Label
        Me.lblPort2 = New System.Windows.Forms.Label
        Me.lblPort1 = New System.Windows.Forms.Label
        Me.lblPort = New System.Windows.Forms.Label
        Me.lblVlanId1 = New System.Windows.Forms.Label
        Me.lblAssigned = New System.Windows.Forms.Label
        Me.lblAlmEnable = New System.Windows.Forms.Label
        Me.lblPortStatus = New System.Windows.Forms.Label
        Me.lblVLanId = New System.Windows.Forms.Label
        Me.lblMonitorMode = New System.Windows.Forms.Label
        Me.lblMirrorTo = New System.Windows.Forms.Label
        Me.lblInclude = New System.Windows.Forms.Label
        Me.rgInMon = New System.Windows.Forms.GroupBox
        Me.rgOutMon = New System.Windows.Forms.GroupBox
        Me.lblDod = New System.Windows.Forms.Label
        Me.lblDisonDis = New System.Windows.Forms.Label
        Me.lblMonitorPort = New System.Windows.Forms.Label
        Me.lblMonitorPort1 = New System.Windows.Forms.Label
        Me.lblPortType = New System.Windows.Forms.Label
        Me.lblPortType1 = New System.Windows.Forms.Label
        Me.Vid1 = New System.Windows.Forms.ComboBox
        Me.Vid2 = New System.Windows.Forms.ComboBox
        Me.Vid3 = New System.Windows.Forms.ComboBox
        Me.Vid4 = New System.Windows.Forms.ComboBox
        Me.Vid5 = New System.Windows.Forms.ComboBox
        Me.Vid6 = New System.Windows.Forms.ComboBox
        Me.Vid7 = New System.Windows.Forms.ComboBox
        Me.Vid8 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'lblInclude1
        '
        Me.lblInclude1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInclude1.Location = New System.Drawing.Point(570, 16)
        Me.lblInclude1.Name = "lblInclude1"
        Me.lblInclude1.Size = New System.Drawing.Size(64, 12)
        Me.lblInclude1.TabIndex = 105
        Me.lblInclude1.Text = "Monitored"
        Me.lblInclude1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUse
        '
        Me.lblUse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUse.Location = New System.Drawing.Point(560, 16)
        Me.lblUse.Name = "lblUse"
        Me.lblUse.Size = New System.Drawing.Size(88, 12)
        Me.lblUse.TabIndex = 103
        Me.lblUse.Text = "Monitor Port"
        Me.lblUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUse.Visible = False
        '
        'lblLanTypeSelected
        '
        Me.lblLanTypeSelected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanTypeSelected.Location = New System.Drawing.Point(324, 28)
        Me.lblLanTypeSelected.Name = "lblLanTypeSelected"
        Me.lblLanTypeSelected.Size = New System.Drawing.Size(172, 12)
        Me.lblLanTypeSelected.TabIndex = 110
        Me.lblLanTypeSelected.Text = "----- LAN Interface -----"
        Me.lblLanTypeSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPort8
        '
        Me.lblPort8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort8.Location = New System.Drawing.Point(2, 192)
        Me.lblPort8.Name = "lblPort8"
        Me.lblPort8.Size = New System.Drawing.Size(28, 21)
        Me.lblPort8.TabIndex = 128
        Me.lblPort8.Text = "G2"
        Me.lblPort8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort7
        '
        Me.lblPort7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort7.Location = New System.Drawing.Point(2, 171)
        Me.lblPort7.Name = "lblPort7"
        Me.lblPort7.Size = New System.Drawing.Size(28, 21)
        Me.lblPort7.TabIndex = 127
        Me.lblPort7.Text = "G1"
        Me.lblPort7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort6
        '
        Me.lblPort6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort6.Location = New System.Drawing.Point(2, 150)
        Me.lblPort6.Name = "lblPort6"
        Me.lblPort6.Size = New System.Drawing.Size(28, 21)
        Me.lblPort6.TabIndex = 126
        Me.lblPort6.Text = "6"
        Me.lblPort6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort5
        '
        Me.lblPort5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort5.Location = New System.Drawing.Point(2, 129)
        Me.lblPort5.Name = "lblPort5"
        Me.lblPort5.Size = New System.Drawing.Size(28, 21)
        Me.lblPort5.TabIndex = 125
        Me.lblPort5.Text = "5"
        Me.lblPort5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort4
        '
        Me.lblPort4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort4.Location = New System.Drawing.Point(2, 108)
        Me.lblPort4.Name = "lblPort4"
        Me.lblPort4.Size = New System.Drawing.Size(28, 21)
        Me.lblPort4.TabIndex = 124
        Me.lblPort4.Text = "4"
        Me.lblPort4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort3
        '
        Me.lblPort3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort3.Location = New System.Drawing.Point(2, 87)
        Me.lblPort3.Name = "lblPort3"
        Me.lblPort3.Size = New System.Drawing.Size(28, 21)
        Me.lblPort3.TabIndex = 123
        Me.lblPort3.Text = "3"
        Me.lblPort3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort2
        '
        Me.lblPort2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort2.Location = New System.Drawing.Point(2, 66)
        Me.lblPort2.Name = "lblPort2"
        Me.lblPort2.Size = New System.Drawing.Size(28, 21)
        Me.lblPort2.TabIndex = 122
        Me.lblPort2.Text = "2"
        Me.lblPort2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort1
        '
        Me.lblPort1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort1.Location = New System.Drawing.Point(2, 45)
        Me.lblPort1.Name = "lblPort1"
        Me.lblPort1.Size = New System.Drawing.Size(28, 21)
        Me.lblPort1.TabIndex = 121
        Me.lblPort1.Text = "1"
        Me.lblPort1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort
        '
        Me.lblPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(32, 16)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(74, 12)
        Me.lblPort.TabIndex = 101
        Me.lblPort.Text = "Enable"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVlanId1
        '
        Me.lblVlanId1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlanId1.Location = New System.Drawing.Point(264, 16)
        Me.lblVlanId1.Name = "lblVlanId1"
        Me.lblVlanId1.Size = New System.Drawing.Size(60, 12)
        Me.lblVlanId1.TabIndex = 102
        Me.lblVlanId1.Text = "D-PVLAN"
        Me.lblVlanId1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAssigned
        '
        Me.lblAssigned.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssigned.Location = New System.Drawing.Point(32, 28)
        Me.lblAssigned.Name = "lblAssigned"
        Me.lblAssigned.Size = New System.Drawing.Size(30, 12)
        Me.lblAssigned.TabIndex = 106
        Me.lblAssigned.Text = "Port"
        Me.lblAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlmEnable
        '
        Me.lblAlmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlmEnable.Location = New System.Drawing.Point(72, 28)
        Me.lblAlmEnable.Name = "lblAlmEnable"
        Me.lblAlmEnable.Size = New System.Drawing.Size(34, 12)
        Me.lblAlmEnable.TabIndex = 107
        Me.lblAlmEnable.Text = "Alert"
        Me.lblAlmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPortStatus
        '
        Me.lblPortStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortStatus.Location = New System.Drawing.Point(122, 28)
        Me.lblPortStatus.Name = "lblPortStatus"
        Me.lblPortStatus.Size = New System.Drawing.Size(62, 12)
        Me.lblPortStatus.TabIndex = 108
        Me.lblPortStatus.Text = "Status"
        Me.lblPortStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVLanId
        '
        Me.lblVLanId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVLanId.Location = New System.Drawing.Point(264, 28)
        Me.lblVLanId.Name = "lblVLanId"
        Me.lblVLanId.Size = New System.Drawing.Size(60, 12)
        Me.lblVLanId.TabIndex = 109
        Me.lblVLanId.Text = "ID"
        Me.lblVLanId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonitorMode
        '
        Me.lblMonitorMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitorMode.Location = New System.Drawing.Point(560, 28)
        Me.lblMonitorMode.Name = "lblMonitorMode"
        Me.lblMonitorMode.Size = New System.Drawing.Size(44, 12)
        Me.lblMonitorMode.TabIndex = 111
        Me.lblMonitorMode.Text = "In"
        Me.lblMonitorMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMonitorMode.Visible = False
        '
        'lblMirrorTo
        '
        Me.lblMirrorTo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMirrorTo.Location = New System.Drawing.Point(604, 28)
        Me.lblMirrorTo.Name = "lblMirrorTo"
        Me.lblMirrorTo.Size = New System.Drawing.Size(44, 12)
        Me.lblMirrorTo.TabIndex = 112
        Me.lblMirrorTo.Text = "Out"
        Me.lblMirrorTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMirrorTo.Visible = False
        '
        'lblInclude
        '
        Me.lblInclude.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInclude.Location = New System.Drawing.Point(570, 28)
        Me.lblInclude.Name = "lblInclude"
        Me.lblInclude.Size = New System.Drawing.Size(64, 12)
        Me.lblInclude.TabIndex = 113
        Me.lblInclude.Text = "Traffic"
        Me.lblInclude.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rgInMon
        '
        Me.rgInMon.Location = New System.Drawing.Point(560, 37)
        Me.rgInMon.Name = "rgInMon"
        Me.rgInMon.Size = New System.Drawing.Size(44, 180)
        Me.rgInMon.TabIndex = 130
        Me.rgInMon.TabStop = False
        Me.rgInMon.Visible = False
        '
        'rgOutMon
        '
        Me.rgOutMon.Location = New System.Drawing.Point(604, 37)
        Me.rgOutMon.Name = "rgOutMon"
        Me.rgOutMon.Size = New System.Drawing.Size(44, 180)
        Me.rgOutMon.TabIndex = 131
        Me.rgOutMon.TabStop = False
        Me.rgOutMon.Visible = False
        '
        'lblDod
        '
        Me.lblDod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDod.Location = New System.Drawing.Point(122, 16)
        Me.lblDod.Name = "lblDod"
        Me.lblDod.Size = New System.Drawing.Size(62, 12)
        Me.lblDod.TabIndex = 114
        Me.lblDod.Text = "Port"
        Me.lblDod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDisonDis
        '
        Me.lblDisonDis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisonDis.Location = New System.Drawing.Point(120, 28)
        Me.lblDisonDis.Name = "lblDisonDis"
        Me.lblDisonDis.Size = New System.Drawing.Size(52, 12)
        Me.lblDisonDis.TabIndex = 115
        Me.lblDisonDis.Text = "Disconn"
        Me.lblDisonDis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDisonDis.Visible = False
        '
        'lblMonitorPort
        '
        Me.lblMonitorPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitorPort.Location = New System.Drawing.Point(505, 16)
        Me.lblMonitorPort.Name = "lblMonitorPort"
        Me.lblMonitorPort.Size = New System.Drawing.Size(56, 12)
        Me.lblMonitorPort.TabIndex = 133
        Me.lblMonitorPort.Text = "Monitor"
        Me.lblMonitorPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonitorPort1
        '
        Me.lblMonitorPort1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonitorPort1.Location = New System.Drawing.Point(505, 28)
        Me.lblMonitorPort1.Name = "lblMonitorPort1"
        Me.lblMonitorPort1.Size = New System.Drawing.Size(56, 12)
        Me.lblMonitorPort1.TabIndex = 134
        Me.lblMonitorPort1.Text = "Port"
        Me.lblMonitorPort1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPortType
        '
        Me.lblPortType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortType.Location = New System.Drawing.Point(184, 16)
        Me.lblPortType.Name = "lblPortType"
        Me.lblPortType.Size = New System.Drawing.Size(62, 12)
        Me.lblPortType.TabIndex = 113
        Me.lblPortType.Text = "Port"
        Me.lblPortType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPortType1
        '
        Me.lblPortType1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortType1.Location = New System.Drawing.Point(184, 28)
        Me.lblPortType1.Name = "lblPortType1"
        Me.lblPortType1.Size = New System.Drawing.Size(62, 14)
        Me.lblPortType1.TabIndex = 114
        Me.lblPortType1.Text = "Type"
        Me.lblPortType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Vid1
        '
        Me.Vid1.FormattingEnabled = True
        Me.Vid1.Items.AddRange(New Object() {"Group"})
        Me.Vid1.Location = New System.Drawing.Point(264, 45)
        Me.Vid1.MaxDropDownItems = 1
        Me.Vid1.Name = "Vid1"
        Me.Vid1.Size = New System.Drawing.Size(60, 21)
        Me.Vid1.TabIndex = 200
        Me.Vid1.Text = "Group"
        Me.Vid1.Visible = False
        '
        'Vid2
        '
        Me.Vid2.FormattingEnabled = True
        Me.Vid2.Items.AddRange(New Object() {"Group"})
        Me.Vid2.Location = New System.Drawing.Point(264, 66)
        Me.Vid2.MaxDropDownItems = 1
        Me.Vid2.Name = "Vid2"
        Me.Vid2.Size = New System.Drawing.Size(60, 21)
        Me.Vid2.TabIndex = 201
        Me.Vid2.Text = "Group"
        Me.Vid2.Visible = False
        '
        'Vid3
        '
        Me.Vid3.FormattingEnabled = True
        Me.Vid3.Items.AddRange(New Object() {"Group"})
        Me.Vid3.Location = New System.Drawing.Point(264, 87)
        Me.Vid3.MaxDropDownItems = 1
        Me.Vid3.Name = "Vid3"
        Me.Vid3.Size = New System.Drawing.Size(60, 21)
        Me.Vid3.TabIndex = 202
        Me.Vid3.Text = "Group"
        Me.Vid3.Visible = False
        '
        'Vid4
        '
        Me.Vid4.FormattingEnabled = True
        Me.Vid4.Items.AddRange(New Object() {"Group"})
        Me.Vid4.Location = New System.Drawing.Point(264, 108)
        Me.Vid4.MaxDropDownItems = 1
        Me.Vid4.Name = "Vid4"
        Me.Vid4.Size = New System.Drawing.Size(60, 21)
        Me.Vid4.TabIndex = 203
        Me.Vid4.Text = "Group"
        Me.Vid4.Visible = False
        '
        'Vid5
        '
        Me.Vid5.FormattingEnabled = True
        Me.Vid5.Items.AddRange(New Object() {"Group"})
        Me.Vid5.Location = New System.Drawing.Point(264, 129)
        Me.Vid5.MaxDropDownItems = 1
        Me.Vid5.Name = "Vid5"
        Me.Vid5.Size = New System.Drawing.Size(60, 21)
        Me.Vid5.TabIndex = 204
        Me.Vid5.Text = "Group"
        Me.Vid5.Visible = False
        '
        'Vid6
        '
        Me.Vid6.FormattingEnabled = True
        Me.Vid6.Items.AddRange(New Object() {"Group"})
        Me.Vid6.Location = New System.Drawing.Point(264, 150)
        Me.Vid6.MaxDropDownItems = 1
        Me.Vid6.Name = "Vid6"
        Me.Vid6.Size = New System.Drawing.Size(60, 21)
        Me.Vid6.TabIndex = 205
        Me.Vid6.Text = "Group"
        Me.Vid6.Visible = False
        '
        'Vid7
        '
        Me.Vid7.FormattingEnabled = True
        Me.Vid7.Items.AddRange(New Object() {"Group"})
        Me.Vid7.Location = New System.Drawing.Point(264, 171)
        Me.Vid7.MaxDropDownItems = 1
        Me.Vid7.Name = "Vid7"
        Me.Vid7.Size = New System.Drawing.Size(60, 21)
        Me.Vid7.TabIndex = 206
        Me.Vid7.Text = "Group"
        Me.Vid7.Visible = False
        '
        'Vid8
        '
        Me.Vid8.FormattingEnabled = True
        Me.Vid8.Items.AddRange(New Object() {"Group"})
        Me.Vid8.Location = New System.Drawing.Point(264, 192)
        Me.Vid8.MaxDropDownItems = 1
        Me.Vid8.Name = "Vid8"
        Me.Vid8.Size = New System.Drawing.Size(60, 21)
        Me.Vid8.TabIndex = 207
        Me.Vid8.Text = "Group"
        Me.Vid8.Visible = False
        '
        'valrevexGbeSummary
        '
        Me.Controls.Add(Me.Vid8)
        Me.Controls.Add(Me.Vid7)
        Me.Controls.Add(Me.Vid6)
        Me.Controls.Add(Me.Vid5)
        Me.Controls.Add(Me.Vid4)
        Me.Controls.Add(Me.Vid3)
        Me.Controls.Add(Me.Vid2)
        Me.Controls.Add(Me.Vid1)
        Me.Controls.Add(Me.lblPort8)
        Me.Controls.Add(Me.lblPort7)
        Me.Controls.Add(Me.lblPort6)
        Me.Controls.Add(Me.lblPort5)
        Me.Controls.Add(Me.lblPort4)
        Me.Controls.Add(Me.lblPort3)
        Me.Controls.Add(Me.lblPort2)
        Me.Controls.Add(Me.lblPort1)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.lblVlanId1)
        Me.Controls.Add(Me.lblLanTypeSelected)
        Me.Controls.Add(Me.lblAssigned)
        Me.Controls.Add(Me.lblAlmEnable)
        Me.Controls.Add(Me.lblPortStatus)
        Me.Controls.Add(Me.lblVLanId)
        Me.Controls.Add(Me.lblDisonDis)
        Me.Controls.Add(Me.lblDod)
        Me.Controls.Add(Me.lblInclude1)
        Me.Controls.Add(Me.lblInclude)
        Me.Controls.Add(Me.lblMonitorPort)
        Me.Controls.Add(Me.lblMonitorPort1)
        Me.Controls.Add(Me.lblPortType1)
        Me.Controls.Add(Me.lblPortType)
        Me.Controls.Add(Me.rgOutMon)
        Me.Controls.Add(Me.rgInMon)
        Me.Controls.Add(Me.lblUse)
        Me.Controls.Add(Me.lblMonitorMode)
        Me.Controls.Add(Me.lblMirrorTo)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeSummary"
        Me.Size = New System.Drawing.Size(692, 226)
        Me.ResumeLayout(False)

    End Sub
End Class
