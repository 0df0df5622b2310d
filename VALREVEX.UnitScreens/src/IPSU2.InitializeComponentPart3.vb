Partial Public Class IPSU2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'TabTbos
        Me.TabTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTbos.Location = New System.Drawing.Point(4, 23)
        Me.TabTbos.Name = "TabTbos"
        Me.TabTbos.Size = New System.Drawing.Size(508, 433)
        Me.TabTbos.TabIndex = 2
        Me.TabTbos.Text = "TBOS Monitor"
        Me.TabTbos.Visible = False
        'tabTbosIn
        Me.tabTbosIn.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabTbosIn.Controls.Add(Me.tpNetworkElements)
        Me.tabTbosIn.Controls.Add(Me.tabNetSetup)
        Me.tabTbosIn.Location = New System.Drawing.Point(-1, -1)
        Me.tabTbosIn.Multiline = True
        Me.tabTbosIn.Name = "tabTbosIn"
        Me.tabTbosIn.SelectedIndex = 0
        Me.tabTbosIn.Size = New System.Drawing.Size(496, 345)
        Me.tabTbosIn.TabIndex = 0
        'tpNetworkElements
        Me.tpNetworkElements.Controls.Add(Me.grbNetworkElement)
        Me.tpNetworkElements.Controls.Add(Me.GroupBox1)
        Me.tpNetworkElements.Location = New System.Drawing.Point(4, 4)
        Me.tpNetworkElements.Name = "tpNetworkElements"
        Me.tpNetworkElements.Size = New System.Drawing.Size(488, 318)
        Me.tpNetworkElements.TabIndex = 2
        Me.tpNetworkElements.Text = "Network Element Display"
        'grbNetworkElement
        Me.grbNetworkElement.Controls.Add(Me.AisLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.SpeLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.JmuxLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.ChannelLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.PowerTbos)
        Me.grbNetworkElement.Controls.Add(Me.MajorTbos)
        Me.grbNetworkElement.Controls.Add(Me.SyncLeftTbos)
        Me.grbNetworkElement.Controls.Add(Me.ElementNumber)
        Me.grbNetworkElement.Controls.Add(Me.MinorTbos)
        Me.grbNetworkElement.Controls.Add(Me.lblElemNumber)
        Me.grbNetworkElement.Controls.Add(Me.LinkTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl18)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl17)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl16)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl14)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl15)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl13)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl12)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl11)
        Me.grbNetworkElement.Controls.Add(Me.JmuxRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.AisRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl1)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl2)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl4)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl9)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl10)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl8)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl5)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl6)
        Me.grbNetworkElement.Controls.Add(Me.SpeRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl3)
        Me.grbNetworkElement.Controls.Add(Me.ChannelRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.SyncRightTbos)
        Me.grbNetworkElement.Controls.Add(Me.ElementComboBox)
        Me.grbNetworkElement.Controls.Add(Me.TbosNodeR)
        Me.grbNetworkElement.Controls.Add(Me.TbosRingR)
        Me.grbNetworkElement.Controls.Add(Me.lblTbosRingR)
        Me.grbNetworkElement.Controls.Add(Me.lblElementComboBox)
        Me.grbNetworkElement.Controls.Add(Me.lblTbosNodeR)
        Me.grbNetworkElement.Controls.Add(Me.TbosLbl7)
        Me.grbNetworkElement.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbNetworkElement.Location = New System.Drawing.Point(14, 72)
        Me.grbNetworkElement.Name = "grbNetworkElement"
        Me.grbNetworkElement.Size = New System.Drawing.Size(464, 240)
        Me.grbNetworkElement.TabIndex = 75
        Me.grbNetworkElement.TabStop = False
        Me.grbNetworkElement.Text = " Network Element Display"
        'AisLeftTbos
        Me.AisLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AisLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AisLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AisLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.AisLeftTbos.Location = New System.Drawing.Point(400, 88)
        Me.AisLeftTbos.Name = "AisLeftTbos"
        Me.AisLeftTbos.Size = New System.Drawing.Size(56, 37)
        Me.AisLeftTbos.TabIndex = 177
        Me.AisLeftTbos.Tag = "3"
        Me.AisLeftTbos.Text = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.AisLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AisLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.AisLeftTbos.valrevexAlarmText = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.AisLeftTbos.valrevexDisableText = False
        Me.AisLeftTbos.valrevexDpName = "JmuxAisAlarmLeft"
        Me.AisLeftTbos.valrevexGrpIndex = 2
        Me.AisLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.AisLeftTbos.valrevexOnDisabledText = Nothing
        'SpeLeftTbos
        Me.SpeLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpeLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.SpeLeftTbos.Location = New System.Drawing.Point(344, 88)
        Me.SpeLeftTbos.Name = "SpeLeftTbos"
        Me.SpeLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.SpeLeftTbos.TabIndex = 176
        Me.SpeLeftTbos.Tag = "2"
        Me.SpeLeftTbos.Text = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SpeLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SpeLeftTbos.valrevexAlarmText = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SpeLeftTbos.valrevexDisableText = False
        Me.SpeLeftTbos.valrevexDpName = "SpeAlarmLeft"
        Me.SpeLeftTbos.valrevexGrpIndex = 2
        Me.SpeLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SpeLeftTbos.valrevexOnDisabledText = Nothing
        'JmuxLeftTbos
        Me.JmuxLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.JmuxLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JmuxLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.JmuxLeftTbos.Location = New System.Drawing.Point(288, 88)
        Me.JmuxLeftTbos.Name = "JmuxLeftTbos"
        Me.JmuxLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.JmuxLeftTbos.TabIndex = 175
        Me.JmuxLeftTbos.Tag = "1"
        Me.JmuxLeftTbos.Text = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.JmuxLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.JmuxLeftTbos.valrevexAlarmText = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.JmuxLeftTbos.valrevexDisableText = False
        Me.JmuxLeftTbos.valrevexDpName = "JmuxAlarmLeft"
        Me.JmuxLeftTbos.valrevexGrpIndex = 2
        Me.JmuxLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.JmuxLeftTbos.valrevexOnDisabledText = Nothing
        'ChannelLeftTbos
        Me.ChannelLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChannelLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChannelLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.ChannelLeftTbos.Location = New System.Drawing.Point(232, 88)
        Me.ChannelLeftTbos.Name = "ChannelLeftTbos"
        Me.ChannelLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.ChannelLeftTbos.TabIndex = 174
        Me.ChannelLeftTbos.Tag = "0"
        Me.ChannelLeftTbos.Text = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.ChannelLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChannelLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.ChannelLeftTbos.valrevexAlarmText = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.ChannelLeftTbos.valrevexDisableText = False
        Me.ChannelLeftTbos.valrevexDpName = "ChannelAlarmLeft"
        Me.ChannelLeftTbos.valrevexGrpIndex = 2
        Me.ChannelLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.ChannelLeftTbos.valrevexOnDisabledText = Nothing
        'PowerTbos
        Me.PowerTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PowerTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PowerTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerTbos.ForeColor = System.Drawing.Color.Black
        Me.PowerTbos.Location = New System.Drawing.Point(176, 88)
        Me.PowerTbos.Name = "PowerTbos"
        Me.PowerTbos.Size = New System.Drawing.Size(57, 37)
        Me.PowerTbos.TabIndex = 173
        Me.PowerTbos.Tag = "3"
        Me.PowerTbos.Text = "Power"
        Me.PowerTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PowerTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.PowerTbos.valrevexAlarmText = "Power"
        Me.PowerTbos.valrevexDisableText = False
        Me.PowerTbos.valrevexDpName = "PowerAlarm"
        Me.PowerTbos.valrevexGrpIndex = 2
        Me.PowerTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.PowerTbos.valrevexOnDisabledText = Nothing
        'MajorTbos
        Me.MajorTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MajorTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MajorTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MajorTbos.ForeColor = System.Drawing.Color.Black
        Me.MajorTbos.Location = New System.Drawing.Point(120, 88)
        Me.MajorTbos.Name = "MajorTbos"
        Me.MajorTbos.Size = New System.Drawing.Size(57, 37)
        Me.MajorTbos.TabIndex = 172
        Me.MajorTbos.Tag = "2"
        Me.MajorTbos.Text = "Major"
        Me.MajorTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MajorTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.MajorTbos.valrevexAlarmText = "Major"
        Me.MajorTbos.valrevexDisableText = False
        Me.MajorTbos.valrevexDpName = "MajorAlarm"
        Me.MajorTbos.valrevexGrpIndex = 2
        Me.MajorTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.MajorTbos.valrevexOnDisabledText = Nothing
        'SyncLeftTbos
        Me.SyncLeftTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SyncLeftTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SyncLeftTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncLeftTbos.ForeColor = System.Drawing.Color.Black
        Me.SyncLeftTbos.Location = New System.Drawing.Point(64, 88)
        Me.SyncLeftTbos.Name = "SyncLeftTbos"
        Me.SyncLeftTbos.Size = New System.Drawing.Size(57, 37)
        Me.SyncLeftTbos.TabIndex = 171
        Me.SyncLeftTbos.Tag = "1"
        Me.SyncLeftTbos.Text = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SyncLeftTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncLeftTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SyncLeftTbos.valrevexAlarmText = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Left"
        Me.SyncLeftTbos.valrevexDisableText = False
        Me.SyncLeftTbos.valrevexDpName = "SyncAlarmLeft"
        Me.SyncLeftTbos.valrevexGrpIndex = 2
        Me.SyncLeftTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SyncLeftTbos.valrevexOnDisabledText = Nothing
        'ElementNumber
        Me.ElementNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ElementNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementNumber.Location = New System.Drawing.Point(109, 60)
        Me.ElementNumber.Name = "ElementNumber"
        Me.ElementNumber.Size = New System.Drawing.Size(50, 21)
        Me.ElementNumber.TabIndex = 169
        Me.ElementNumber.Text = "01"
        Me.ElementNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'MinorTbos
        Me.MinorTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MinorTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinorTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinorTbos.ForeColor = System.Drawing.Color.Black
        Me.MinorTbos.Location = New System.Drawing.Point(8, 88)
        Me.MinorTbos.Name = "MinorTbos"
        Me.MinorTbos.Size = New System.Drawing.Size(57, 37)
        Me.MinorTbos.TabIndex = 170
        Me.MinorTbos.Tag = "0"
        Me.MinorTbos.Text = "Minor"
        Me.MinorTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinorTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.MinorTbos.valrevexAlarmText = "Minor"
        Me.MinorTbos.valrevexDisableText = False
        Me.MinorTbos.valrevexDpName = "MinorAlarm"
        Me.MinorTbos.valrevexGrpIndex = 2
        Me.MinorTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.MinorTbos.valrevexOnDisabledText = Nothing
        'lblElemNumber
        Me.lblElemNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElemNumber.Location = New System.Drawing.Point(8, 60)
        Me.lblElemNumber.Name = "lblElemNumber"
        Me.lblElemNumber.Size = New System.Drawing.Size(105, 21)
        Me.lblElemNumber.TabIndex = 168
        Me.lblElemNumber.Text = "Element Number"
        Me.lblElemNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'LinkTbos
        Me.LinkTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LinkTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkTbos.ForeColor = System.Drawing.Color.Black
        Me.LinkTbos.Location = New System.Drawing.Point(400, 196)
        Me.LinkTbos.Name = "LinkTbos"
        Me.LinkTbos.Size = New System.Drawing.Size(56, 37)
        Me.LinkTbos.TabIndex = 167
        Me.LinkTbos.Tag = "3"
        Me.LinkTbos.Text = "Link"
        Me.LinkTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.LinkTbos.valrevexAlarmText = "Link"
        Me.LinkTbos.valrevexDisableText = False
        Me.LinkTbos.valrevexDpName = "LinkAlarm"
        Me.LinkTbos.valrevexGrpIndex = 2
        Me.LinkTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.LinkTbos.valrevexOnDisabledText = Nothing
        'TbosLbl18
        Me.TbosLbl18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl18.Location = New System.Drawing.Point(344, 196)
        Me.TbosLbl18.Name = "TbosLbl18"
        Me.TbosLbl18.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl18.TabIndex = 166
        Me.TbosLbl18.Tag = "2"
        Me.TbosLbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl17
        Me.TbosLbl17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl17.Location = New System.Drawing.Point(288, 196)
        Me.TbosLbl17.Name = "TbosLbl17"
        Me.TbosLbl17.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl17.TabIndex = 165
        Me.TbosLbl17.Tag = "1"
        Me.TbosLbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl16
        Me.TbosLbl16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl16.Location = New System.Drawing.Point(232, 196)
        Me.TbosLbl16.Name = "TbosLbl16"
        Me.TbosLbl16.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl16.TabIndex = 164
        Me.TbosLbl16.Tag = "0"
        Me.TbosLbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl14
        Me.TbosLbl14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl14.Location = New System.Drawing.Point(120, 196)
        Me.TbosLbl14.Name = "TbosLbl14"
        Me.TbosLbl14.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl14.TabIndex = 162
        Me.TbosLbl14.Tag = "2"
        Me.TbosLbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl15
        Me.TbosLbl15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl15.Location = New System.Drawing.Point(176, 196)
        Me.TbosLbl15.Name = "TbosLbl15"
        Me.TbosLbl15.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl15.TabIndex = 163
        Me.TbosLbl15.Tag = "3"
        Me.TbosLbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl13
        Me.TbosLbl13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl13.Location = New System.Drawing.Point(64, 196)
        Me.TbosLbl13.Name = "TbosLbl13"
        Me.TbosLbl13.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl13.TabIndex = 161
        Me.TbosLbl13.Tag = "1"
        Me.TbosLbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl12
        Me.TbosLbl12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl12.Location = New System.Drawing.Point(8, 196)
        Me.TbosLbl12.Name = "TbosLbl12"
        Me.TbosLbl12.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl12.TabIndex = 160
        Me.TbosLbl12.Tag = "0"
        Me.TbosLbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl11
        Me.TbosLbl11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl11.Location = New System.Drawing.Point(400, 160)
        Me.TbosLbl11.Name = "TbosLbl11"
        Me.TbosLbl11.Size = New System.Drawing.Size(56, 37)
        Me.TbosLbl11.TabIndex = 159
        Me.TbosLbl11.Tag = "3"
        Me.TbosLbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'JmuxRightTbos
        Me.JmuxRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.JmuxRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JmuxRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmuxRightTbos.ForeColor = System.Drawing.Color.Black
        Me.JmuxRightTbos.Location = New System.Drawing.Point(288, 124)
        Me.JmuxRightTbos.Name = "JmuxRightTbos"
        Me.JmuxRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.JmuxRightTbos.TabIndex = 149
        Me.JmuxRightTbos.Tag = "1"
        Me.JmuxRightTbos.Text = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.JmuxRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JmuxRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.JmuxRightTbos.valrevexAlarmText = "JMUX " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.JmuxRightTbos.valrevexDisableText = False
        Me.JmuxRightTbos.valrevexDpName = "JmuxAlarmRight"
        Me.JmuxRightTbos.valrevexGrpIndex = 2
        Me.JmuxRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.JmuxRightTbos.valrevexOnDisabledText = Nothing
        'AisRightTbos
        Me.AisRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AisRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AisRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AisRightTbos.ForeColor = System.Drawing.Color.Black
        Me.AisRightTbos.Location = New System.Drawing.Point(400, 124)
        Me.AisRightTbos.Name = "AisRightTbos"
        Me.AisRightTbos.Size = New System.Drawing.Size(56, 37)
        Me.AisRightTbos.TabIndex = 151
        Me.AisRightTbos.Tag = "3"
        Me.AisRightTbos.Text = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.AisRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AisRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.AisRightTbos.valrevexAlarmText = "AIS " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.AisRightTbos.valrevexDisableText = False
        Me.AisRightTbos.valrevexDpName = "JmuxAisAlarmRight"
        Me.AisRightTbos.valrevexGrpIndex = 2
        Me.AisRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.AisRightTbos.valrevexOnDisabledText = Nothing
        'TbosLbl1
        Me.TbosLbl1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl1.Location = New System.Drawing.Point(8, 124)
        Me.TbosLbl1.Name = "TbosLbl1"
        Me.TbosLbl1.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl1.TabIndex = 144
        Me.TbosLbl1.Tag = "0"
        Me.TbosLbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl2
        Me.TbosLbl2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl2.Location = New System.Drawing.Point(120, 124)
        Me.TbosLbl2.Name = "TbosLbl2"
        Me.TbosLbl2.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl2.TabIndex = 146
        Me.TbosLbl2.Tag = "2"
        Me.TbosLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl4
        Me.TbosLbl4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl4.Location = New System.Drawing.Point(8, 160)
        Me.TbosLbl4.Name = "TbosLbl4"
        Me.TbosLbl4.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl4.TabIndex = 152
        Me.TbosLbl4.Tag = "0"
        Me.TbosLbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl9
        Me.TbosLbl9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl9.Location = New System.Drawing.Point(288, 160)
        Me.TbosLbl9.Name = "TbosLbl9"
        Me.TbosLbl9.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl9.TabIndex = 157
        Me.TbosLbl9.Tag = "1"
        Me.TbosLbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl10
        Me.TbosLbl10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl10.Location = New System.Drawing.Point(344, 160)
        Me.TbosLbl10.Name = "TbosLbl10"
        Me.TbosLbl10.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl10.TabIndex = 158
        Me.TbosLbl10.Tag = "2"
        Me.TbosLbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl8
        Me.TbosLbl8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl8.Location = New System.Drawing.Point(232, 160)
        Me.TbosLbl8.Name = "TbosLbl8"
        Me.TbosLbl8.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl8.TabIndex = 156
        Me.TbosLbl8.Tag = "0"
        Me.TbosLbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl5
        Me.TbosLbl5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl5.Location = New System.Drawing.Point(64, 160)
        Me.TbosLbl5.Name = "TbosLbl5"
        Me.TbosLbl5.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl5.TabIndex = 153
        Me.TbosLbl5.Tag = "1"
        Me.TbosLbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TbosLbl6
        Me.TbosLbl6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl6.Location = New System.Drawing.Point(120, 160)
        Me.TbosLbl6.Name = "TbosLbl6"
        Me.TbosLbl6.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl6.TabIndex = 154
        Me.TbosLbl6.Tag = "2"
        Me.TbosLbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'SpeRightTbos
        Me.SpeRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpeRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeRightTbos.ForeColor = System.Drawing.Color.Black
        Me.SpeRightTbos.Location = New System.Drawing.Point(344, 124)
        Me.SpeRightTbos.Name = "SpeRightTbos"
        Me.SpeRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.SpeRightTbos.TabIndex = 150
        Me.SpeRightTbos.Tag = "2"
        Me.SpeRightTbos.Text = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SpeRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpeRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SpeRightTbos.valrevexAlarmText = "SPE " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SpeRightTbos.valrevexDisableText = False
        Me.SpeRightTbos.valrevexDpName = "SpeAlarmRight"
        Me.SpeRightTbos.valrevexGrpIndex = 2
        Me.SpeRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SpeRightTbos.valrevexOnDisabledText = Nothing
        'TbosLbl3
        Me.TbosLbl3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl3.Location = New System.Drawing.Point(176, 124)
        Me.TbosLbl3.Name = "TbosLbl3"
        Me.TbosLbl3.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl3.TabIndex = 147
        Me.TbosLbl3.Tag = "3"
        Me.TbosLbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ChannelRightTbos
        Me.ChannelRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChannelRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChannelRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelRightTbos.ForeColor = System.Drawing.Color.Black
        Me.ChannelRightTbos.Location = New System.Drawing.Point(232, 124)
        Me.ChannelRightTbos.Name = "ChannelRightTbos"
        Me.ChannelRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.ChannelRightTbos.TabIndex = 148
        Me.ChannelRightTbos.Tag = "0"
        Me.ChannelRightTbos.Text = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.ChannelRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChannelRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.ChannelRightTbos.valrevexAlarmText = "Channel " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.ChannelRightTbos.valrevexDisableText = False
        Me.ChannelRightTbos.valrevexDpName = "ChannelAlarmRight"
        Me.ChannelRightTbos.valrevexGrpIndex = 2
        Me.ChannelRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.ChannelRightTbos.valrevexOnDisabledText = Nothing
        'SyncRightTbos
        Me.SyncRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SyncRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SyncRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncRightTbos.ForeColor = System.Drawing.Color.Black
        Me.SyncRightTbos.Location = New System.Drawing.Point(64, 124)
        Me.SyncRightTbos.Name = "SyncRightTbos"
        Me.SyncRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.SyncRightTbos.TabIndex = 145
        Me.SyncRightTbos.Tag = "1"
        Me.SyncRightTbos.Text = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SyncRightTbos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncRightTbos.valrevexAlarmColour = System.Drawing.Color.Red
        Me.SyncRightTbos.valrevexAlarmText = "Sync " & Global.Microsoft.VisualBasic.ChrW(10) & "Right"
        Me.SyncRightTbos.valrevexDisableText = False
        Me.SyncRightTbos.valrevexDpName = "SyncAlarmRight"
        Me.SyncRightTbos.valrevexGrpIndex = 2
        Me.SyncRightTbos.valrevexNoAlarmColour = System.Drawing.Color.WhiteSmoke
        Me.SyncRightTbos.valrevexOnDisabledText = Nothing
        'ElementComboBox
        Me.ElementComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ElementComboBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementComboBox.Location = New System.Drawing.Point(109, 24)
        Me.ElementComboBox.MaxDropDownItems = 16
        Me.ElementComboBox.Name = "ElementComboBox"
        Me.ElementComboBox.Size = New System.Drawing.Size(300, 21)
        Me.ElementComboBox.Sorted = True
        Me.ElementComboBox.TabIndex = 139
        'TbosNodeR
        Me.TbosNodeR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosNodeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNodeR.ForeColor = System.Drawing.Color.Black
        Me.TbosNodeR.FormatToType = Defs.valrevexLabel.FormatType.Int
        Me.TbosNodeR.Location = New System.Drawing.Point(358, 60)
        Me.TbosNodeR.Name = "TbosNodeR"
        Me.TbosNodeR.Size = New System.Drawing.Size(50, 21)
        Me.TbosNodeR.TabIndex = 92
        Me.TbosNodeR.Text = "-"
        Me.TbosNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosNodeR.valrevexDisableBackColor = True
        Me.TbosNodeR.valrevexDisableText = False
        Me.TbosNodeR.valrevexDpName = "TbosNode"
        Me.TbosNodeR.valrevexGrpIndex = 2
        'TbosRingR
        Me.TbosRingR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRingR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRingR.ForeColor = System.Drawing.Color.Black
        Me.TbosRingR.FormatToType = Defs.valrevexLabel.FormatType.Int
        Me.TbosRingR.Location = New System.Drawing.Point(232, 60)
        Me.TbosRingR.Name = "TbosRingR"
        Me.TbosRingR.Size = New System.Drawing.Size(50, 21)
        Me.TbosRingR.TabIndex = 90
        Me.TbosRingR.Text = "-"
        Me.TbosRingR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRingR.valrevexDisableBackColor = True
        Me.TbosRingR.valrevexDisableText = False
        Me.TbosRingR.valrevexDpName = "TbosRing"
        Me.TbosRingR.valrevexGrpIndex = 2
        'lblTbosRingR
        Me.lblTbosRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRingR.Location = New System.Drawing.Point(192, 60)
        Me.lblTbosRingR.Name = "lblTbosRingR"
        Me.lblTbosRingR.Size = New System.Drawing.Size(56, 21)
        Me.lblTbosRingR.TabIndex = 89
        Me.lblTbosRingR.Text = "Ring"
        Me.lblTbosRingR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRingR.valrevexDpName = "Ring"
        Me.lblTbosRingR.valrevexGrpIndex = 1
        'lblElementComboBox
        Me.lblElementComboBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementComboBox.Location = New System.Drawing.Point(7, 24)
        Me.lblElementComboBox.Name = "lblElementComboBox"
        Me.lblElementComboBox.Size = New System.Drawing.Size(105, 21)
        Me.lblElementComboBox.TabIndex = 138
        Me.lblElementComboBox.Text = "Select Element"
        Me.lblElementComboBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblTbosNodeR
        Me.lblTbosNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNodeR.Location = New System.Drawing.Point(313, 60)
        Me.lblTbosNodeR.Name = "lblTbosNodeR"
        Me.lblTbosNodeR.Size = New System.Drawing.Size(56, 21)
        Me.lblTbosNodeR.TabIndex = 91
        Me.lblTbosNodeR.Text = "Node"
        Me.lblTbosNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosNodeR.valrevexDpName = "Node"
        Me.lblTbosNodeR.valrevexGrpIndex = 1
        'TbosLbl7
        Me.TbosLbl7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl7.Location = New System.Drawing.Point(176, 160)
        Me.TbosLbl7.Name = "TbosLbl7"
        Me.TbosLbl7.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl7.TabIndex = 155
        Me.TbosLbl7.Tag = "3"
        Me.TbosLbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.TbosRateR)
        Me.GroupBox1.Controls.Add(Me.TbosStatusR)
        Me.GroupBox1.Controls.Add(Me.lblTbosStatusR)
        Me.GroupBox1.Controls.Add(Me.lblTbosRateR)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 56)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " TBOS"
        'TbosRateR
        Me.TbosRateR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRateR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosRateR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRateR.ForeColor = System.Drawing.Color.Black
        Me.TbosRateR.FormatToType = Defs.valrevexLabel.FormatType.Int
        Me.TbosRateR.Location = New System.Drawing.Point(296, 20)
        Me.TbosRateR.Name = "TbosRateR"
        Me.TbosRateR.Size = New System.Drawing.Size(88, 21)
        Me.TbosRateR.TabIndex = 92
        Me.TbosRateR.Text = "-"
        Me.TbosRateR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRateR.valrevexDisableBackColor = True
        Me.TbosRateR.valrevexDisableText = False
        Me.TbosRateR.valrevexDpName = "TbosRate"
        Me.TbosRateR.valrevexGrpIndex = 2
        'TbosStatusR
        Me.TbosStatusR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosStatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosStatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosStatusR.ForeColor = System.Drawing.Color.Black
        Me.TbosStatusR.FormatToType = Defs.valrevexLabel.FormatType.None
        Me.TbosStatusR.Location = New System.Drawing.Point(72, 20)
        Me.TbosStatusR.Name = "TbosStatusR"
        Me.TbosStatusR.Size = New System.Drawing.Size(88, 21)
        Me.TbosStatusR.TabIndex = 91
        Me.TbosStatusR.Text = "-"
        Me.TbosStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosStatusR.valrevexDisableBackColor = True
        Me.TbosStatusR.valrevexDisableText = False
        Me.TbosStatusR.valrevexDpName = "TbosStatus"
        Me.TbosStatusR.valrevexGrpIndex = 2
        'lblTbosStatusR
        Me.lblTbosStatusR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosStatusR.Location = New System.Drawing.Point(21, 20)
        Me.lblTbosStatusR.Name = "lblTbosStatusR"
        Me.lblTbosStatusR.Size = New System.Drawing.Size(64, 21)
        Me.lblTbosStatusR.TabIndex = 37
        Me.lblTbosStatusR.Text = "Status"
        Me.lblTbosStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosStatusR.valrevexDpName = "TbosStatus"
        Me.lblTbosStatusR.valrevexGrpIndex = 2
        'lblTbosRateR
        Me.lblTbosRateR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRateR.Location = New System.Drawing.Point(248, 20)
        Me.lblTbosRateR.Name = "lblTbosRateR"
        Me.lblTbosRateR.Size = New System.Drawing.Size(64, 21)
        Me.lblTbosRateR.TabIndex = 39
        Me.lblTbosRateR.Text = "Rate"
        Me.lblTbosRateR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRateR.valrevexDpName = "TbosRate"
        Me.lblTbosRateR.valrevexGrpIndex = 2
        'tabNetSetup
        Me.tabNetSetup.Controls.Add(Me.grbTbos)
        Me.tabNetSetup.Controls.Add(Me.grbNetworkSetup)
        Me.tabNetSetup.Location = New System.Drawing.Point(4, 4)
        Me.tabNetSetup.Name = "tabNetSetup"
        Me.tabNetSetup.Size = New System.Drawing.Size(488, 318)
        Me.tabNetSetup.TabIndex = 0
        Me.tabNetSetup.Text = "TBOS Setup"
        Me.tabNetSetup.Visible = False
        'grbTbos
        Me.grbTbos.Controls.Add(Me.TbosStatus)
        Me.grbTbos.Controls.Add(Me.TbosRate)
        Me.grbTbos.Controls.Add(Me.lblTbosRate)
        Me.grbTbos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTbos.Location = New System.Drawing.Point(38, 2)
        Me.grbTbos.Name = "grbTbos"
        Me.grbTbos.Size = New System.Drawing.Size(416, 56)
        Me.grbTbos.TabIndex = 73
        Me.grbTbos.TabStop = False
        Me.grbTbos.Text = " TBOS Interface"
        'TbosStatus
        Me.TbosStatus.BackColor = System.Drawing.SystemColors.Window
        Me.TbosStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosStatus.ForeColor = System.Drawing.Color.Black
        Me.TbosStatus.Location = New System.Drawing.Point(80, 20)
        Me.TbosStatus.Name = "TbosStatus"
        Me.TbosStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TbosStatus.Size = New System.Drawing.Size(111, 20)
        Me.TbosStatus.TabIndex = 50
        Me.TbosStatus.Text = "   Enabled"
        Me.TbosStatus.UseVisualStyleBackColor = False
        Me.TbosStatus.valrevexDisableBackColor = False
        Me.TbosStatus.valrevexDisableText = False
        Me.TbosStatus.valrevexDpName = "TbosStatus"
        Me.TbosStatus.valrevexGrpIndex = 2
        'TbosRate
        Me.TbosRate.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TbosRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRate.ForeColor = System.Drawing.Color.Black
        Me.TbosRate.FormatToType = Defs.valrevexComboBox.FormatType.None
        Me.TbosRate.Location = New System.Drawing.Point(275, 19)
        Me.TbosRate.MaxDropDownItems = 15
        Me.TbosRate.Name = "TbosRate"
        Me.TbosRate.Size = New System.Drawing.Size(100, 21)
        Me.TbosRate.TabIndex = 47
        Me.TbosRate.Text = "-"
        Me.TbosRate.valrevexDisableText = True
        Me.TbosRate.valrevexDpAdditionalValue = Nothing
        Me.TbosRate.valrevexDpMax = 0
        Me.TbosRate.valrevexDpMin = 0
        Me.TbosRate.valrevexDpName = "TbosRate"
        Me.TbosRate.valrevexGrpIndex = 2
        'lblTbosRate
        Me.lblTbosRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRate.Location = New System.Drawing.Point(224, 19)
        Me.lblTbosRate.Name = "lblTbosRate"
        Me.lblTbosRate.Size = New System.Drawing.Size(80, 21)
        Me.lblTbosRate.TabIndex = 39
        Me.lblTbosRate.Text = "Rate"
        Me.lblTbosRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRate.valrevexDpName = "TbosRate"
        Me.lblTbosRate.valrevexGrpIndex = 2
        'grbNetworkSetup
        Me.grbNetworkSetup.Controls.Add(Me.lblElement10)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement16)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement12)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement13)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement1)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement11)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement14)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement15)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode16)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing16)

    End Sub
End Class
