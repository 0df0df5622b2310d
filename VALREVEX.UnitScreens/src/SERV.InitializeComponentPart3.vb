Imports System.ComponentModel
Imports ValrevexControls
Imports ValrevexControls.Labels
Imports valrevexObjects
Imports VALREVEX
Imports VALREVEX.Defs
Imports System.Windows

Partial Public Class SERV
    Inherits UnitBaseControl

#Region " Component Part3 Initialise "


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.TbosLbl2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl2.Location = New System.Drawing.Point(120, 124)
        Me.TbosLbl2.Name = "TbosLbl2"
        Me.TbosLbl2.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl2.TabIndex = 87
        Me.TbosLbl2.Tag = "2"
        Me.TbosLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl4
        '
        Me.TbosLbl4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl4.Location = New System.Drawing.Point(8, 160)
        Me.TbosLbl4.Name = "TbosLbl4"
        Me.TbosLbl4.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl4.TabIndex = 93
        Me.TbosLbl4.Tag = "0"
        Me.TbosLbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl9
        '
        Me.TbosLbl9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl9.Location = New System.Drawing.Point(288, 160)
        Me.TbosLbl9.Name = "TbosLbl9"
        Me.TbosLbl9.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl9.TabIndex = 98
        Me.TbosLbl9.Tag = "1"
        Me.TbosLbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl10
        '
        Me.TbosLbl10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl10.Location = New System.Drawing.Point(344, 160)
        Me.TbosLbl10.Name = "TbosLbl10"
        Me.TbosLbl10.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl10.TabIndex = 99
        Me.TbosLbl10.Tag = "2"
        Me.TbosLbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl8
        '
        Me.TbosLbl8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl8.Location = New System.Drawing.Point(232, 160)
        Me.TbosLbl8.Name = "TbosLbl8"
        Me.TbosLbl8.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl8.TabIndex = 97
        Me.TbosLbl8.Tag = "0"
        Me.TbosLbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl5
        '
        Me.TbosLbl5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl5.Location = New System.Drawing.Point(64, 160)
        Me.TbosLbl5.Name = "TbosLbl5"
        Me.TbosLbl5.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl5.TabIndex = 94
        Me.TbosLbl5.Tag = "1"
        Me.TbosLbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosLbl6
        '
        Me.TbosLbl6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl6.Location = New System.Drawing.Point(120, 160)
        Me.TbosLbl6.Name = "TbosLbl6"
        Me.TbosLbl6.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl6.TabIndex = 95
        Me.TbosLbl6.Tag = "2"
        Me.TbosLbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpeRightTbos
        '
        Me.SpeRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpeRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeRightTbos.ForeColor = System.Drawing.Color.Black
        Me.SpeRightTbos.Location = New System.Drawing.Point(344, 124)
        Me.SpeRightTbos.Name = "SpeRightTbos"
        Me.SpeRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.SpeRightTbos.TabIndex = 91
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
        '
        'TbosLbl3
        '
        Me.TbosLbl3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl3.Location = New System.Drawing.Point(176, 124)
        Me.TbosLbl3.Name = "TbosLbl3"
        Me.TbosLbl3.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl3.TabIndex = 88
        Me.TbosLbl3.Tag = "3"
        Me.TbosLbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChannelRightTbos
        '
        Me.ChannelRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChannelRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChannelRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelRightTbos.ForeColor = System.Drawing.Color.Black
        Me.ChannelRightTbos.Location = New System.Drawing.Point(232, 124)
        Me.ChannelRightTbos.Name = "ChannelRightTbos"
        Me.ChannelRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.ChannelRightTbos.TabIndex = 89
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
        '
        'SyncRightTbos
        '
        Me.SyncRightTbos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SyncRightTbos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SyncRightTbos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncRightTbos.ForeColor = System.Drawing.Color.Black
        Me.SyncRightTbos.Location = New System.Drawing.Point(64, 124)
        Me.SyncRightTbos.Name = "SyncRightTbos"
        Me.SyncRightTbos.Size = New System.Drawing.Size(57, 37)
        Me.SyncRightTbos.TabIndex = 86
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
        '
        'ElementComboBox
        '
        Me.ElementComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ElementComboBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementComboBox.Location = New System.Drawing.Point(109, 24)
        Me.ElementComboBox.MaxDropDownItems = 16
        Me.ElementComboBox.Name = "ElementComboBox"
        Me.ElementComboBox.Size = New System.Drawing.Size(300, 21)
        Me.ElementComboBox.Sorted = True
        Me.ElementComboBox.TabIndex = 70
        '
        'TbosNodeR
        '
        Me.TbosNodeR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosNodeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNodeR.ForeColor = System.Drawing.Color.Black
        Me.TbosNodeR.FormatToType = valrevexLabel.FormatType.None
        Me.TbosNodeR.Location = New System.Drawing.Point(358, 60)
        Me.TbosNodeR.Name = "TbosNodeR"
        Me.TbosNodeR.Size = New System.Drawing.Size(50, 21)
        Me.TbosNodeR.TabIndex = 76
        Me.TbosNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosNodeR.valrevexDisableBackColor = True
        Me.TbosNodeR.valrevexDisableText = False
        Me.TbosNodeR.valrevexDpName = "TbosNode"
        Me.TbosNodeR.valrevexGrpIndex = 2
        '
        'TbosRingR
        '
        Me.TbosRingR.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRingR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbosRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRingR.ForeColor = System.Drawing.Color.Black
        Me.TbosRingR.FormatToType = valrevexLabel.FormatType.None
        Me.TbosRingR.Location = New System.Drawing.Point(232, 60)
        Me.TbosRingR.Name = "TbosRingR"
        Me.TbosRingR.Size = New System.Drawing.Size(50, 21)
        Me.TbosRingR.TabIndex = 74
        Me.TbosRingR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TbosRingR.valrevexDisableBackColor = True
        Me.TbosRingR.valrevexDisableText = False
        Me.TbosRingR.valrevexDpName = "TbosRing"
        Me.TbosRingR.valrevexGrpIndex = 2
        '
        'lblTbosRingR
        '
        Me.lblTbosRingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRingR.Location = New System.Drawing.Point(192, 60)
        Me.lblTbosRingR.Name = "lblTbosRingR"
        Me.lblTbosRingR.Size = New System.Drawing.Size(56, 21)
        Me.lblTbosRingR.TabIndex = 73
        Me.lblTbosRingR.Text = "Ring"
        Me.lblTbosRingR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRingR.valrevexDpName = "Ring"
        Me.lblTbosRingR.valrevexGrpIndex = 1
        '
        'lblElementComboBox
        '
        Me.lblElementComboBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementComboBox.Location = New System.Drawing.Point(7, 24)
        Me.lblElementComboBox.Name = "lblElementComboBox"
        Me.lblElementComboBox.Size = New System.Drawing.Size(105, 21)
        Me.lblElementComboBox.TabIndex = 69
        Me.lblElementComboBox.Text = "Select Element"
        Me.lblElementComboBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTbosNodeR
        '
        Me.lblTbosNodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNodeR.Location = New System.Drawing.Point(313, 60)
        Me.lblTbosNodeR.Name = "lblTbosNodeR"
        Me.lblTbosNodeR.Size = New System.Drawing.Size(56, 21)
        Me.lblTbosNodeR.TabIndex = 75
        Me.lblTbosNodeR.Text = "Node"
        Me.lblTbosNodeR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosNodeR.valrevexDpName = "Node"
        Me.lblTbosNodeR.valrevexGrpIndex = 1
        '
        'TbosLbl7
        '
        Me.TbosLbl7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TbosLbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbosLbl7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosLbl7.Location = New System.Drawing.Point(176, 160)
        Me.TbosLbl7.Name = "TbosLbl7"
        Me.TbosLbl7.Size = New System.Drawing.Size(57, 37)
        Me.TbosLbl7.TabIndex = 96
        Me.TbosLbl7.Tag = "3"
        Me.TbosLbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabNetSetup
        '
        Me.tabNetSetup.Controls.Add(Me.grbTbos)
        Me.tabNetSetup.Controls.Add(Me.grbNetworkSetup)
        Me.tabNetSetup.Location = New System.Drawing.Point(4, 4)
        Me.tabNetSetup.Name = "tabNetSetup"
        Me.tabNetSetup.Size = New System.Drawing.Size(488, 318)
        Me.tabNetSetup.TabIndex = 0
        Me.tabNetSetup.Text = "TBOS Setup"
        '
        'grbTbos
        '
        Me.grbTbos.Controls.Add(Me.TbosStatus)
        Me.grbTbos.Controls.Add(Me.TbosRate)
        Me.grbTbos.Controls.Add(Me.lblTbosRate)
        Me.grbTbos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTbos.Location = New System.Drawing.Point(38, 2)
        Me.grbTbos.Name = "grbTbos"
        Me.grbTbos.Size = New System.Drawing.Size(416, 56)
        Me.grbTbos.TabIndex = 109
        Me.grbTbos.TabStop = False
        Me.grbTbos.Text = " TBOS Interface"
        '
        'TbosStatus
        '
        Me.TbosStatus.BackColor = System.Drawing.SystemColors.Window
        Me.TbosStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosStatus.ForeColor = System.Drawing.Color.Black
        Me.TbosStatus.Location = New System.Drawing.Point(81, 20)
        Me.TbosStatus.Name = "TbosStatus"
        Me.TbosStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TbosStatus.Size = New System.Drawing.Size(111, 20)
        Me.TbosStatus.TabIndex = 110
        Me.TbosStatus.Text = "   Enabled"
        Me.TbosStatus.UseVisualStyleBackColor = False
        Me.TbosStatus.valrevexDisableBackColor = False
        Me.TbosStatus.valrevexDisableText = False
        Me.TbosStatus.valrevexDpName = "TbosStatus"
        Me.TbosStatus.valrevexGrpIndex = 2
        '
        'TbosRate
        '
        Me.TbosRate.BackColor = System.Drawing.SystemColors.Control
        Me.TbosRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TbosRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRate.ForeColor = System.Drawing.Color.Black
        Me.TbosRate.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TbosRate.Location = New System.Drawing.Point(275, 19)
        Me.TbosRate.MaxDropDownItems = 15
        Me.TbosRate.Name = "TbosRate"
        Me.TbosRate.Size = New System.Drawing.Size(100, 21)
        Me.TbosRate.TabIndex = 112
        Me.TbosRate.Text = "-"
        Me.TbosRate.valrevexDisableText = True
        Me.TbosRate.valrevexDpAdditionalValue = Nothing
        Me.TbosRate.valrevexDpMax = 0
        Me.TbosRate.valrevexDpMin = 0
        Me.TbosRate.valrevexDpName = "TbosRate"
        Me.TbosRate.valrevexGrpIndex = 2
        '
        'lblTbosRate
        '
        Me.lblTbosRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosRate.Location = New System.Drawing.Point(232, 19)
        Me.lblTbosRate.Name = "lblTbosRate"
        Me.lblTbosRate.Size = New System.Drawing.Size(80, 21)
        Me.lblTbosRate.TabIndex = 111
        Me.lblTbosRate.Text = "Rate"
        Me.lblTbosRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTbosRate.valrevexDpName = "TbosRate"
        Me.lblTbosRate.valrevexGrpIndex = 2
        '
        'grbNetworkSetup
        '
        Me.grbNetworkSetup.Controls.Add(Me.lblElement1)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement10)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement11)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement12)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement13)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement14)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement15)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement16)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode16)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing16)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode15)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing15)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode14)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode13)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing14)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing13)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode12)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing12)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode11)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing11)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode10)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing10)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing9)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode9)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosNode2)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosRing2)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement09)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement02)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement03)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing5)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement08)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement01)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing2)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing6)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement04)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement05)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement2)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement06)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode2)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode8)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing4)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode5)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode4)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosNode1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode3)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing8)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing7)
        Me.grbNetworkSetup.Controls.Add(Me.lblTbosRing1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode7)
        Me.grbNetworkSetup.Controls.Add(Me.TbosNode6)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing1)
        Me.grbNetworkSetup.Controls.Add(Me.TbosRing3)
        Me.grbNetworkSetup.Controls.Add(Me.lblElement07)
        Me.grbNetworkSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbNetworkSetup.Location = New System.Drawing.Point(38, 64)
        Me.grbNetworkSetup.Name = "grbNetworkSetup"
        Me.grbNetworkSetup.Size = New System.Drawing.Size(416, 248)
        Me.grbNetworkSetup.TabIndex = 113
        Me.grbNetworkSetup.TabStop = False
        Me.grbNetworkSetup.Text = " Network Element Allocations"
        '
        'lblElement1
        '
        Me.lblElement1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement1.Location = New System.Drawing.Point(24, 25)
        Me.lblElement1.Name = "lblElement1"
        Me.lblElement1.Size = New System.Drawing.Size(55, 21)
        Me.lblElement1.TabIndex = 114
        Me.lblElement1.Text = "Element"
        Me.lblElement1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement10
        '
        Me.lblElement10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement10.Location = New System.Drawing.Point(224, 70)
        Me.lblElement10.Name = "lblElement10"
        Me.lblElement10.Size = New System.Drawing.Size(35, 21)
        Me.lblElement10.TabIndex = 129
        Me.lblElement10.Text = "10"
        Me.lblElement10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement11
        '
        Me.lblElement11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement11.Location = New System.Drawing.Point(224, 93)
        Me.lblElement11.Name = "lblElement11"
        Me.lblElement11.Size = New System.Drawing.Size(35, 21)
        Me.lblElement11.TabIndex = 135
        Me.lblElement11.Text = "11"
        Me.lblElement11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement12
        '
        Me.lblElement12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement12.Location = New System.Drawing.Point(224, 116)
        Me.lblElement12.Name = "lblElement12"
        Me.lblElement12.Size = New System.Drawing.Size(35, 21)
        Me.lblElement12.TabIndex = 141
        Me.lblElement12.Text = "12"
        Me.lblElement12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement13
        '
        Me.lblElement13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement13.Location = New System.Drawing.Point(224, 139)
        Me.lblElement13.Name = "lblElement13"
        Me.lblElement13.Size = New System.Drawing.Size(35, 21)
        Me.lblElement13.TabIndex = 147
        Me.lblElement13.Text = "13"
        Me.lblElement13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement14
        '
        Me.lblElement14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement14.Location = New System.Drawing.Point(224, 162)
        Me.lblElement14.Name = "lblElement14"
        Me.lblElement14.Size = New System.Drawing.Size(35, 21)
        Me.lblElement14.TabIndex = 153
        Me.lblElement14.Text = "14"
        Me.lblElement14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement15
        '
        Me.lblElement15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement15.Location = New System.Drawing.Point(224, 185)
        Me.lblElement15.Name = "lblElement15"
        Me.lblElement15.Size = New System.Drawing.Size(35, 21)
        Me.lblElement15.TabIndex = 159
        Me.lblElement15.Text = "15"
        Me.lblElement15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElement16
        '
        Me.lblElement16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElement16.Location = New System.Drawing.Point(224, 208)
        Me.lblElement16.Name = "lblElement16"
        Me.lblElement16.Size = New System.Drawing.Size(35, 21)
        Me.lblElement16.TabIndex = 165
        Me.lblElement16.Text = "16"
        Me.lblElement16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbosNode16
        '
        Me.TbosNode16.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode16.ForeColor = System.Drawing.Color.Black
        Me.TbosNode16.Location = New System.Drawing.Point(328, 208)
        Me.TbosNode16.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode16.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode16.Name = "TbosNode16"
        Me.TbosNode16.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode16.TabIndex = 167
        Me.TbosNode16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode16.valrevexDpArrayIndex = 15
        Me.TbosNode16.valrevexDpMax = 255
        Me.TbosNode16.valrevexDpMin = 0
        Me.TbosNode16.valrevexDpName = "TbosNode"
        Me.TbosNode16.valrevexGrpIndex = 2
        '
        'TbosRing16
        '
        Me.TbosRing16.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing16.ForeColor = System.Drawing.Color.Black
        Me.TbosRing16.Location = New System.Drawing.Point(272, 208)
        Me.TbosRing16.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing16.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing16.Name = "TbosRing16"
        Me.TbosRing16.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing16.TabIndex = 166
        Me.TbosRing16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing16.valrevexDpArrayIndex = 15
        Me.TbosRing16.valrevexDpMax = 255
        Me.TbosRing16.valrevexDpMin = 0
        Me.TbosRing16.valrevexDpName = "TbosRing"
        Me.TbosRing16.valrevexGrpIndex = 2
        '
        'TbosNode15
        '
        Me.TbosNode15.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode15.ForeColor = System.Drawing.Color.Black
        Me.TbosNode15.Location = New System.Drawing.Point(328, 185)
        Me.TbosNode15.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode15.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode15.Name = "TbosNode15"
        Me.TbosNode15.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode15.TabIndex = 161
        Me.TbosNode15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode15.valrevexDpArrayIndex = 14
        Me.TbosNode15.valrevexDpMax = 255
        Me.TbosNode15.valrevexDpMin = 0
        Me.TbosNode15.valrevexDpName = "TbosNode"
        Me.TbosNode15.valrevexGrpIndex = 2
        '
        'TbosRing15
        '
        Me.TbosRing15.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing15.ForeColor = System.Drawing.Color.Black
        Me.TbosRing15.Location = New System.Drawing.Point(272, 185)
        Me.TbosRing15.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing15.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing15.Name = "TbosRing15"
        Me.TbosRing15.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing15.TabIndex = 160
        Me.TbosRing15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing15.valrevexDpArrayIndex = 14
        Me.TbosRing15.valrevexDpMax = 255
        Me.TbosRing15.valrevexDpMin = 0
        Me.TbosRing15.valrevexDpName = "TbosRing"
        Me.TbosRing15.valrevexGrpIndex = 2
        '
        'TbosNode14
        '
        Me.TbosNode14.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode14.ForeColor = System.Drawing.Color.Black
        Me.TbosNode14.Location = New System.Drawing.Point(328, 162)
        Me.TbosNode14.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode14.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode14.Name = "TbosNode14"
        Me.TbosNode14.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode14.TabIndex = 155
        Me.TbosNode14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode14.valrevexDpArrayIndex = 13
        Me.TbosNode14.valrevexDpMax = 255
        Me.TbosNode14.valrevexDpMin = 0
        Me.TbosNode14.valrevexDpName = "TbosNode"
        Me.TbosNode14.valrevexGrpIndex = 2
        '
        'TbosNode13
        '
        Me.TbosNode13.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode13.ForeColor = System.Drawing.Color.Black
        Me.TbosNode13.Location = New System.Drawing.Point(328, 139)
        Me.TbosNode13.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode13.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode13.Name = "TbosNode13"
        Me.TbosNode13.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode13.TabIndex = 149
        Me.TbosNode13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode13.valrevexDpArrayIndex = 12
        Me.TbosNode13.valrevexDpMax = 255
        Me.TbosNode13.valrevexDpMin = 0
        Me.TbosNode13.valrevexDpName = "TbosNode"
        Me.TbosNode13.valrevexGrpIndex = 2
        '
        'TbosRing14
        '
        Me.TbosRing14.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing14.ForeColor = System.Drawing.Color.Black
        Me.TbosRing14.Location = New System.Drawing.Point(272, 162)
        Me.TbosRing14.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing14.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing14.Name = "TbosRing14"
        Me.TbosRing14.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing14.TabIndex = 154
        Me.TbosRing14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing14.valrevexDpArrayIndex = 13
        Me.TbosRing14.valrevexDpMax = 255
        Me.TbosRing14.valrevexDpMin = 0
        Me.TbosRing14.valrevexDpName = "TbosRing"
        Me.TbosRing14.valrevexGrpIndex = 2
        '
        'TbosRing13
        '
        Me.TbosRing13.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing13.ForeColor = System.Drawing.Color.Black
        Me.TbosRing13.Location = New System.Drawing.Point(272, 139)
        Me.TbosRing13.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing13.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing13.Name = "TbosRing13"
        Me.TbosRing13.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing13.TabIndex = 148
        Me.TbosRing13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing13.valrevexDpArrayIndex = 12
        Me.TbosRing13.valrevexDpMax = 255
        Me.TbosRing13.valrevexDpMin = 0
        Me.TbosRing13.valrevexDpName = "TbosRing"
        Me.TbosRing13.valrevexGrpIndex = 2
        '
        'TbosNode12
        '
        Me.TbosNode12.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode12.ForeColor = System.Drawing.Color.Black
        Me.TbosNode12.Location = New System.Drawing.Point(328, 116)
        Me.TbosNode12.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode12.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode12.Name = "TbosNode12"
        Me.TbosNode12.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode12.TabIndex = 143
        Me.TbosNode12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode12.valrevexDpArrayIndex = 11
        Me.TbosNode12.valrevexDpMax = 255
        Me.TbosNode12.valrevexDpMin = 0
        Me.TbosNode12.valrevexDpName = "TbosNode"
        Me.TbosNode12.valrevexGrpIndex = 2
        '
        'TbosRing12
        '
        Me.TbosRing12.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing12.ForeColor = System.Drawing.Color.Black
        Me.TbosRing12.Location = New System.Drawing.Point(272, 116)
        Me.TbosRing12.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing12.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing12.Name = "TbosRing12"
        Me.TbosRing12.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing12.TabIndex = 142
        Me.TbosRing12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing12.valrevexDpArrayIndex = 11
        Me.TbosRing12.valrevexDpMax = 255
        Me.TbosRing12.valrevexDpMin = 0
        Me.TbosRing12.valrevexDpName = "TbosRing"
        Me.TbosRing12.valrevexGrpIndex = 2
        '
        'TbosNode11
        '
        Me.TbosNode11.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode11.ForeColor = System.Drawing.Color.Black
        Me.TbosNode11.Location = New System.Drawing.Point(328, 93)
        Me.TbosNode11.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode11.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode11.Name = "TbosNode11"
        Me.TbosNode11.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode11.TabIndex = 137
        Me.TbosNode11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode11.valrevexDpArrayIndex = 10
        Me.TbosNode11.valrevexDpMax = 255
        Me.TbosNode11.valrevexDpMin = 0
        Me.TbosNode11.valrevexDpName = "TbosNode"
        Me.TbosNode11.valrevexGrpIndex = 2
        '
        'TbosRing11
        '
        Me.TbosRing11.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing11.ForeColor = System.Drawing.Color.Black
        Me.TbosRing11.Location = New System.Drawing.Point(272, 93)
        Me.TbosRing11.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing11.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing11.Name = "TbosRing11"
        Me.TbosRing11.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing11.TabIndex = 136
        Me.TbosRing11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing11.valrevexDpArrayIndex = 10
        Me.TbosRing11.valrevexDpMax = 255
        Me.TbosRing11.valrevexDpMin = 0
        Me.TbosRing11.valrevexDpName = "TbosRing"
        Me.TbosRing11.valrevexGrpIndex = 2
        '
        'TbosNode10
        '
        Me.TbosNode10.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode10.ForeColor = System.Drawing.Color.Black
        Me.TbosNode10.Location = New System.Drawing.Point(328, 70)
        Me.TbosNode10.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode10.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode10.Name = "TbosNode10"
        Me.TbosNode10.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode10.TabIndex = 131
        Me.TbosNode10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode10.valrevexDpArrayIndex = 9
        Me.TbosNode10.valrevexDpMax = 255
        Me.TbosNode10.valrevexDpMin = 0
        Me.TbosNode10.valrevexDpName = "TbosNode"
        Me.TbosNode10.valrevexGrpIndex = 2
        '
        'TbosRing10
        '
        Me.TbosRing10.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing10.ForeColor = System.Drawing.Color.Black
        Me.TbosRing10.Location = New System.Drawing.Point(272, 70)
        Me.TbosRing10.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing10.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing10.Name = "TbosRing10"
        Me.TbosRing10.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing10.TabIndex = 130
        Me.TbosRing10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing10.valrevexDpArrayIndex = 9
        Me.TbosRing10.valrevexDpMax = 255
        Me.TbosRing10.valrevexDpMin = 0
        Me.TbosRing10.valrevexDpName = "TbosRing"
        Me.TbosRing10.valrevexGrpIndex = 2
        '
        'TbosRing9
        '
        Me.TbosRing9.BackColor = System.Drawing.SystemColors.Window
        Me.TbosRing9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosRing9.ForeColor = System.Drawing.Color.Black
        Me.TbosRing9.Location = New System.Drawing.Point(272, 47)
        Me.TbosRing9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosRing9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosRing9.Name = "TbosRing9"
        Me.TbosRing9.Size = New System.Drawing.Size(56, 21)
        Me.TbosRing9.TabIndex = 124
        Me.TbosRing9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosRing9.valrevexDpArrayIndex = 8
        Me.TbosRing9.valrevexDpMax = 255
        Me.TbosRing9.valrevexDpMin = 0
        Me.TbosRing9.valrevexDpName = "TbosRing"
        Me.TbosRing9.valrevexGrpIndex = 2
        '
        'TbosNode9
        '
        Me.TbosNode9.BackColor = System.Drawing.SystemColors.Window
        Me.TbosNode9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbosNode9.ForeColor = System.Drawing.Color.Black
        Me.TbosNode9.Location = New System.Drawing.Point(328, 47)
        Me.TbosNode9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.TbosNode9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.TbosNode9.Name = "TbosNode9"
        Me.TbosNode9.Size = New System.Drawing.Size(56, 21)
        Me.TbosNode9.TabIndex = 125
        Me.TbosNode9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbosNode9.valrevexDpArrayIndex = 8
        Me.TbosNode9.valrevexDpMax = 255
        Me.TbosNode9.valrevexDpMin = 0
        Me.TbosNode9.valrevexDpName = "TbosNode"
        Me.TbosNode9.valrevexGrpIndex = 2
        '
        'lblTbosNode2
        '
        Me.lblTbosNode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbosNode2.Location = New System.Drawing.Point(331, 25)
        Me.lblTbosNode2.Name = "lblTbosNode2"
    End Sub

#End Region


End Class
