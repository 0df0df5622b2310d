Partial Public Class Eth1000
    Inherits UnitBaseControl

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eth1000))
        '
        'GbePvLanMembers1
        '
        Me.GbePvLanMembers1.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers1.Name = "GbePvLanMembers1"
        Me.GbePvLanMembers1.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers1.TabIndex = 14
        Me.GbePvLanMembers1.valrevexPVLANIncludeDpName = "P0_Trunk_Pvlans"
        Me.GbePvLanMembers1.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers1.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers1.valrevexVIDGrpIndex = 15
        '
        'GbePvLanMembers2
        '
        Me.GbePvLanMembers2.FirmwareVersion = 0
        Me.GbePvLanMembers2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GbePvLanMembers2.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers2.Name = "GbePvLanMembers2"
        Me.GbePvLanMembers2.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers2.TabIndex = 14
        Me.GbePvLanMembers2.valrevexPVLANIncludeDpName = "P1_Trunk_Pvlans"
        Me.GbePvLanMembers2.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers2.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers2.valrevexVIDGrpIndex = 15
        '
        'GbePvLanMembers3
        '
        Me.GbePvLanMembers3.FirmwareVersion = 0
        Me.GbePvLanMembers3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GbePvLanMembers3.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers3.Name = "GbePvLanMembers3"
        Me.GbePvLanMembers3.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers3.TabIndex = 14
        Me.GbePvLanMembers3.valrevexPVLANIncludeDpName = "P2_Trunk_Pvlans"
        Me.GbePvLanMembers3.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers3.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers3.valrevexVIDGrpIndex = 15
        '
        'GbePvLanMembers4
        '
        Me.GbePvLanMembers4.FirmwareVersion = 0
        Me.GbePvLanMembers4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GbePvLanMembers4.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers4.Name = "GbePvLanMembers4"
        Me.GbePvLanMembers4.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers4.TabIndex = 14
        Me.GbePvLanMembers4.valrevexPVLANIncludeDpName = "P3_Trunk_Pvlans"
        Me.GbePvLanMembers4.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers4.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers4.valrevexVIDGrpIndex = 15
        '
        'GbePvLanMembers5
        '
        Me.GbePvLanMembers5.FirmwareVersion = 0
        Me.GbePvLanMembers5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GbePvLanMembers5.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers5.Name = "GbePvLanMembers5"
        Me.GbePvLanMembers5.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers5.TabIndex = 14
        Me.GbePvLanMembers5.valrevexPVLANIncludeDpName = "P4_Trunk_Pvlans"
        Me.GbePvLanMembers5.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers5.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers5.valrevexVIDGrpIndex = 15
        '
        'GbePvLanMembers6
        '
        Me.GbePvLanMembers6.FirmwareVersion = 0
        Me.GbePvLanMembers6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GbePvLanMembers6.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers6.Name = "GbePvLanMembers6"
        Me.GbePvLanMembers6.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers6.TabIndex = 14
        Me.GbePvLanMembers6.valrevexPVLANIncludeDpName = "P5_Trunk_Pvlans"
        Me.GbePvLanMembers6.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers6.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers6.valrevexVIDGrpIndex = 15
        '
        'GbePvLanMembers7
        '
        Me.GbePvLanMembers7.FirmwareVersion = 0
        Me.GbePvLanMembers7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GbePvLanMembers7.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers7.Name = "GbePvLanMembers7"
        Me.GbePvLanMembers7.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers7.TabIndex = 14
        Me.GbePvLanMembers7.valrevexPVLANIncludeDpName = "P6_Trunk_Pvlans"
        Me.GbePvLanMembers7.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers7.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers7.valrevexVIDGrpIndex = 15
        '
        'GbePvLanMembers8
        '
        Me.GbePvLanMembers8.FirmwareVersion = 0
        Me.GbePvLanMembers8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GbePvLanMembers8.Location = New System.Drawing.Point(8, 16)
        Me.GbePvLanMembers8.Name = "GbePvLanMembers8"
        Me.GbePvLanMembers8.Size = New System.Drawing.Size(528, 345)
        Me.GbePvLanMembers8.TabIndex = 14
        Me.GbePvLanMembers8.valrevexPVLANIncludeDpName = "P7_Trunk_Pvlans"
        Me.GbePvLanMembers8.valrevexPVLANIncludeGrpIndex = 24
        Me.GbePvLanMembers8.valrevexVIDDpName = "Default Qvlan"
        Me.GbePvLanMembers8.valrevexVIDGrpIndex = 15
        '
        'grbPortSel2
        '
        Me.grbPortSel2.Controls.Add(Me.PortSelect3)
        Me.grbPortSel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSel2.Location = New System.Drawing.Point(6, 3)
        Me.grbPortSel2.Name = "grbPortSel2"
        Me.grbPortSel2.Size = New System.Drawing.Size(52, 192)
        Me.grbPortSel2.TabIndex = 87
        Me.grbPortSel2.TabStop = False
        Me.grbPortSel2.Text = "Port"
        '
        'PortSelect3
        '
        Me.PortSelect3.Location = New System.Drawing.Point(4, 16)
        Me.PortSelect3.Name = "PortSelect3"
        Me.PortSelect3.SelectedPort = -1
        Me.PortSelect3.SelectLoading = True
        Me.PortSelect3.SelectType = VALREVEX.valrevexGbePortSelect.TabSelectTypes.AllTabs
        Me.PortSelect3.Size = New System.Drawing.Size(40, 170)
        Me.PortSelect3.TabIndex = 3
        Me.PortSelect3.valrevexGrpIndex = 4
        '
        'lblVlanNote1
        '
        Me.lblVlanNote1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlanNote1.Location = New System.Drawing.Point(6, 520)
        Me.lblVlanNote1.Name = "lblVlanNote1"
        Me.lblVlanNote1.Size = New System.Drawing.Size(650, 13)
        Me.lblVlanNote1.TabIndex = 99
        Me.lblVlanNote1.Text = "NOTE:  Each egressing frame (out of port) has an added 802.1Q tag with VID corres" & _
            "ponding to originating D-PVLAN ID."
        Me.lblVlanNote1.Visible = False
        '
        'lblVlanNote
        '
        Me.lblVlanNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVlanNote.Location = New System.Drawing.Point(45, 540)
        Me.lblVlanNote.Name = "lblVlanNote"
        Me.lblVlanNote.Size = New System.Drawing.Size(634, 28)
        Me.lblVlanNote.TabIndex = 98
        Me.lblVlanNote.Text = resources.GetString("lblVlanNote.Text")
        Me.lblVlanNote.Visible = False
        '
        'grbPortType
        '
        Me.grbPortType.Controls.Add(Me.lblPvid)
        Me.grbPortType.Controls.Add(Me.PortType)
        Me.grbPortType.Controls.Add(Me.lblPortType)
        Me.grbPortType.Controls.Add(Me.DfltQvid1)
        Me.grbPortType.Controls.Add(Me.DfltQvid8)
        Me.grbPortType.Controls.Add(Me.lblDfltQvid)
        Me.grbPortType.Controls.Add(Me.DfltQvid7)
        Me.grbPortType.Controls.Add(Me.DfltQvid6)
        Me.grbPortType.Controls.Add(Me.DfltQvid5)
        Me.grbPortType.Controls.Add(Me.DfltQvid4)
        Me.grbPortType.Controls.Add(Me.Pvid)
        Me.grbPortType.Controls.Add(Me.pvidGroup)
        Me.grbPortType.Controls.Add(Me.DfltQvid3)
        Me.grbPortType.Controls.Add(Me.DfltQvid2)
        Me.grbPortType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortType.Location = New System.Drawing.Point(448, 3)
        Me.grbPortType.Name = "grbPortType"
        Me.grbPortType.Size = New System.Drawing.Size(184, 106)
        Me.grbPortType.TabIndex = 93
        Me.grbPortType.TabStop = False
        '
        'lblPvid
        '
        Me.lblPvid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvid.Location = New System.Drawing.Point(6, 47)
        Me.lblPvid.Name = "lblPvid"
        Me.lblPvid.Size = New System.Drawing.Size(100, 21)
        Me.lblPvid.TabIndex = 984
        Me.lblPvid.Text = "D-PVLAN ID"
        Me.lblPvid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPvid.valrevexDpName = "PVLanId"
        Me.lblPvid.valrevexGrpIndex = 3
        '
        'PortType
        '
        Me.PortType.BackColor = System.Drawing.SystemColors.Control
        Me.PortType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PortType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortType.ForeColor = System.Drawing.Color.Black
        Me.PortType.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.PortType.Location = New System.Drawing.Point(112, 18)
        Me.PortType.Name = "PortType"
        Me.PortType.Size = New System.Drawing.Size(65, 21)
        Me.PortType.TabIndex = 979
        Me.PortType.Text = "-"
        Me.PortType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PortType.valrevexDisableBackColor = False
        Me.PortType.valrevexDisableText = False
        Me.PortType.valrevexDpName = "Port_Mode"
        Me.PortType.valrevexGrpIndex = 3
        '
        'lblPortType
        '
        Me.lblPortType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortType.Location = New System.Drawing.Point(6, 18)
        Me.lblPortType.Name = "lblPortType"
        Me.lblPortType.Size = New System.Drawing.Size(100, 21)
        Me.lblPortType.TabIndex = 975
        Me.lblPortType.Text = "Port Type"
        Me.lblPortType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortType.valrevexDpName = "Port_Mode"
        Me.lblPortType.valrevexGrpIndex = 3
        '
        'DfltQvid1
        '
        Me.DfltQvid1.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid1.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid1.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid1.Name = "DfltQvid1"
        Me.DfltQvid1.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid1.TabIndex = 983
        Me.DfltQvid1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid1.valrevexDpMax = 4000
        Me.DfltQvid1.valrevexDpMin = 1
        Me.DfltQvid1.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid1.valrevexGrpIndex = 16
        Me.DfltQvid1.Visible = False
        '
        'DfltQvid8
        '
        Me.DfltQvid8.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid8.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid8.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid8.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid8.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid8.Name = "DfltQvid8"
        Me.DfltQvid8.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid8.TabIndex = 993
        Me.DfltQvid8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid8.valrevexDpMax = 4000
        Me.DfltQvid8.valrevexDpMin = 1
        Me.DfltQvid8.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid8.valrevexGrpIndex = 23
        Me.DfltQvid8.Visible = False
        '
        'lblDfltQvid
        '
        Me.lblDfltQvid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDfltQvid.Location = New System.Drawing.Point(6, 76)
        Me.lblDfltQvid.Name = "lblDfltQvid"
        Me.lblDfltQvid.Size = New System.Drawing.Size(108, 21)
        Me.lblDfltQvid.TabIndex = 982
        Me.lblDfltQvid.Text = "Default QVLAN ID"
        Me.lblDfltQvid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDfltQvid.valrevexDpName = "DefaultQVLan"
        Me.lblDfltQvid.valrevexGrpIndex = 16
        Me.lblDfltQvid.Visible = False
        '
        'DfltQvid7
        '
        Me.DfltQvid7.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid7.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid7.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid7.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid7.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid7.Name = "DfltQvid7"
        Me.DfltQvid7.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid7.TabIndex = 992
        Me.DfltQvid7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid7.valrevexDpMax = 4000
        Me.DfltQvid7.valrevexDpMin = 1
        Me.DfltQvid7.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid7.valrevexGrpIndex = 22
        Me.DfltQvid7.Visible = False
        '
        'DfltQvid6
        '
        Me.DfltQvid6.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid6.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid6.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid6.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid6.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid6.Name = "DfltQvid6"
        Me.DfltQvid6.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid6.TabIndex = 991
        Me.DfltQvid6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid6.valrevexDpMax = 4000
        Me.DfltQvid6.valrevexDpMin = 1
        Me.DfltQvid6.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid6.valrevexGrpIndex = 21
        Me.DfltQvid6.Visible = False
        '
        'DfltQvid5
        '
        Me.DfltQvid5.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid5.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid5.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid5.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid5.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid5.Name = "DfltQvid5"
        Me.DfltQvid5.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid5.TabIndex = 990
        Me.DfltQvid5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid5.valrevexDpMax = 4000
        Me.DfltQvid5.valrevexDpMin = 1
        Me.DfltQvid5.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid5.valrevexGrpIndex = 20
        Me.DfltQvid5.Visible = False
        '
        'DfltQvid4
        '
        Me.DfltQvid4.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid4.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid4.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid4.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid4.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid4.Name = "DfltQvid4"
        Me.DfltQvid4.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid4.TabIndex = 989
        Me.DfltQvid4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid4.valrevexDpMax = 4000
        Me.DfltQvid4.valrevexDpMin = 1
        Me.DfltQvid4.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid4.valrevexGrpIndex = 19
        Me.DfltQvid4.Visible = False
        '
        'Pvid
        '
        Me.Pvid.BackColor = System.Drawing.SystemColors.Control
        Me.Pvid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pvid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pvid.ForeColor = System.Drawing.Color.Black
        Me.Pvid.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.Pvid.Location = New System.Drawing.Point(112, 47)
        Me.Pvid.Name = "Pvid"
        Me.Pvid.Size = New System.Drawing.Size(65, 21)
        Me.Pvid.TabIndex = 985
        Me.Pvid.Text = "-"
        Me.Pvid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pvid.valrevexDisableBackColor = False
        Me.Pvid.valrevexDisableText = False
        Me.Pvid.valrevexDpName = "PVLanId"
        Me.Pvid.valrevexGrpIndex = 3
        '
        'pvidGroup
        '
        Me.pvidGroup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pvidGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvidGroup.Location = New System.Drawing.Point(112, 47)
        Me.pvidGroup.Name = "pvidGroup"
        Me.pvidGroup.Size = New System.Drawing.Size(65, 21)
        Me.pvidGroup.TabIndex = 986
        Me.pvidGroup.Text = "Group"
        Me.pvidGroup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DfltQvid3
        '
        Me.DfltQvid3.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid3.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid3.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid3.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid3.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid3.Name = "DfltQvid3"
        Me.DfltQvid3.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid3.TabIndex = 988
        Me.DfltQvid3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid3.valrevexDpMax = 4000
        Me.DfltQvid3.valrevexDpMin = 1
        Me.DfltQvid3.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid3.valrevexGrpIndex = 18
        Me.DfltQvid3.Visible = False
        '
        'DfltQvid2
        '
        Me.DfltQvid2.BackColor = System.Drawing.SystemColors.Window
        Me.DfltQvid2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DfltQvid2.ForeColor = System.Drawing.Color.Black
        Me.DfltQvid2.Location = New System.Drawing.Point(112, 76)
        Me.DfltQvid2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DfltQvid2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DfltQvid2.Name = "DfltQvid2"
        Me.DfltQvid2.Size = New System.Drawing.Size(65, 21)
        Me.DfltQvid2.TabIndex = 987
        Me.DfltQvid2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DfltQvid2.valrevexDpMax = 4000
        Me.DfltQvid2.valrevexDpMin = 1
        Me.DfltQvid2.valrevexDpName = "DefaultQVLan"
        Me.DfltQvid2.valrevexGrpIndex = 17
        Me.DfltQvid2.Visible = False
        '
        'grbFiltering
        '
        Me.grbFiltering.Controls.Add(Me.ValrevexGbeQvFilter1)
        Me.grbFiltering.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFiltering.Location = New System.Drawing.Point(70, 3)
        Me.grbFiltering.Name = "grbFiltering"
        Me.grbFiltering.Size = New System.Drawing.Size(372, 106)
        Me.grbFiltering.TabIndex = 97
        Me.grbFiltering.TabStop = False
        '
        'ValrevexGbeQvFilter1
        '
        Me.ValrevexGbeQvFilter1.dpArrayIndex = 0
        Me.ValrevexGbeQvFilter1.FirmwareVersion = 0
        Me.ValrevexGbeQvFilter1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeQvFilter1.Location = New System.Drawing.Point(2, 8)
        Me.ValrevexGbeQvFilter1.Name = "ValrevexGbeQvFilter1"
        Me.ValrevexGbeQvFilter1.Size = New System.Drawing.Size(360, 96)
        Me.ValrevexGbeQvFilter1.TabIndex = 977
        Me.ValrevexGbeQvFilter1.valrevexDpName = "QvFilterMode"
        Me.ValrevexGbeQvFilter1.valrevexGrpIndex = 3
        '
        'grbQVLanStaticMembers
        '
        Me.grbQVLanStaticMembers.Controls.Add(Me.lblDfltQvlan)
        Me.grbQVLanStaticMembers.Controls.Add(Me.clrQvMembers)
        Me.grbQVLanStaticMembers.Controls.Add(Me.QvPanel)
        Me.grbQVLanStaticMembers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbQVLanStaticMembers.Location = New System.Drawing.Point(70, 115)
        Me.grbQVLanStaticMembers.Name = "grbQVLanStaticMembers"
        Me.grbQVLanStaticMembers.Size = New System.Drawing.Size(562, 428)
        Me.grbQVLanStaticMembers.TabIndex = 90
        Me.grbQVLanStaticMembers.TabStop = False
        Me.grbQVLanStaticMembers.Text = "QVLAN Static Memberships"
        Me.grbQVLanStaticMembers.Visible = False
        '
        'lblDfltQvlan
        '
        Me.lblDfltQvlan.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblDfltQvlan.Location = New System.Drawing.Point(8, 400)
        Me.lblDfltQvlan.Name = "lblDfltQvlan"
        Me.lblDfltQvlan.Size = New System.Drawing.Size(125, 21)
        Me.lblDfltQvlan.TabIndex = 961
        Me.lblDfltQvlan.Text = "* Default QVLAN ID"
        Me.lblDfltQvlan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'clrQvMembers
        '
        Me.clrQvMembers.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrQvMembers.BackColor = System.Drawing.SystemColors.Control
        Me.clrQvMembers.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrQvMembers.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrQvMembers.ForeColor = System.Drawing.Color.Black
        Me.clrQvMembers.Location = New System.Drawing.Point(372, 401)
        Me.clrQvMembers.Name = "clrQvMembers"
        Me.clrQvMembers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrQvMembers.Size = New System.Drawing.Size(172, 21)
        Me.clrQvMembers.TabIndex = 884
        Me.clrQvMembers.Text = "Clear QVLAN Memberships"
        Me.clrQvMembers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrQvMembers.UseVisualStyleBackColor = False
        Me.clrQvMembers.valrevexDisableBackColor = False
        Me.clrQvMembers.valrevexDisableText = False
        Me.clrQvMembers.valrevexDpName = "clrQvMembers"
        Me.clrQvMembers.valrevexGrpIndex = 16
        '
        'QvPanel
        '
        Me.QvPanel.Controls.Add(Me.QvLanMembers1)
        Me.QvPanel.Controls.Add(Me.lblEgressMode3)
        Me.QvPanel.Controls.Add(Me.lblEgressMode2)
        Me.QvPanel.Controls.Add(Me.lblEgressMode1)
        Me.QvPanel.Controls.Add(Me.lblQvid3)
        Me.QvPanel.Controls.Add(Me.lblQvid2)
        Me.QvPanel.Controls.Add(Me.lblQvid1)
        Me.QvPanel.Controls.Add(Me.QvLanMembers8)
        Me.QvPanel.Controls.Add(Me.QvLanMembers7)
        Me.QvPanel.Controls.Add(Me.QvLanMembers6)
        Me.QvPanel.Controls.Add(Me.QvLanMembers5)
        Me.QvPanel.Controls.Add(Me.QvLanMembers4)
        Me.QvPanel.Controls.Add(Me.QvLanMembers3)
        Me.QvPanel.Controls.Add(Me.QvLanMembers2)
        Me.QvPanel.Location = New System.Drawing.Point(2, 14)
        Me.QvPanel.Name = "QvPanel"
        Me.QvPanel.Size = New System.Drawing.Size(552, 412)
        Me.QvPanel.TabIndex = 968
        '
        'QvLanMembers1
        '
        Me.QvLanMembers1.AllowTagged = True
        Me.QvLanMembers1.AllowUntagged = True
        Me.QvLanMembers1.FirmwareVersion = 0
        Me.QvLanMembers1.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers1.Name = "QvLanMembers1"
        Me.QvLanMembers1.PortMode = ""
        Me.QvLanMembers1.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers1.TabIndex = 886
        Me.QvLanMembers1.valrevexGrpIndex = 16
        '
        'lblEgressMode3
        '
        Me.lblEgressMode3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblEgressMode3.Location = New System.Drawing.Point(448, 2)
        Me.lblEgressMode3.Name = "lblEgressMode3"
        Me.lblEgressMode3.Size = New System.Drawing.Size(98, 21)
        Me.lblEgressMode3.TabIndex = 968
        Me.lblEgressMode3.Text = "Output Tagging"
        Me.lblEgressMode3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEgressMode2
        '
        Me.lblEgressMode2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblEgressMode2.Location = New System.Drawing.Point(268, 2)
        Me.lblEgressMode2.Name = "lblEgressMode2"
        Me.lblEgressMode2.Size = New System.Drawing.Size(98, 21)
        Me.lblEgressMode2.TabIndex = 967
        Me.lblEgressMode2.Text = "Output Tagging"
        Me.lblEgressMode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEgressMode1
        '
        Me.lblEgressMode1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblEgressMode1.Location = New System.Drawing.Point(88, 2)
        Me.lblEgressMode1.Name = "lblEgressMode1"
        Me.lblEgressMode1.Size = New System.Drawing.Size(98, 21)
        Me.lblEgressMode1.TabIndex = 966
        Me.lblEgressMode1.Text = "Output Tagging"
        Me.lblEgressMode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQvid3
        '
        Me.lblQvid3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblQvid3.Location = New System.Drawing.Point(392, 2)
        Me.lblQvid3.Name = "lblQvid3"
        Me.lblQvid3.Size = New System.Drawing.Size(48, 21)
        Me.lblQvid3.TabIndex = 965
        Me.lblQvid3.Text = "QVLAN"
        Me.lblQvid3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQvid2
        '
        Me.lblQvid2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblQvid2.Location = New System.Drawing.Point(212, 2)
        Me.lblQvid2.Name = "lblQvid2"
        Me.lblQvid2.Size = New System.Drawing.Size(48, 21)
        Me.lblQvid2.TabIndex = 964
        Me.lblQvid2.Text = "QVLAN"
        Me.lblQvid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQvid1
        '
        Me.lblQvid1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblQvid1.Location = New System.Drawing.Point(34, 2)
        Me.lblQvid1.Name = "lblQvid1"
        Me.lblQvid1.Size = New System.Drawing.Size(48, 21)
        Me.lblQvid1.TabIndex = 963
        Me.lblQvid1.Text = "QVLAN"
        Me.lblQvid1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QvLanMembers8
        '
        Me.QvLanMembers8.AllowTagged = True
        Me.QvLanMembers8.AllowUntagged = True
        Me.QvLanMembers8.FirmwareVersion = 0
        Me.QvLanMembers8.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers8.Name = "QvLanMembers8"
        Me.QvLanMembers8.PortMode = ""
        Me.QvLanMembers8.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers8.TabIndex = 975
        Me.QvLanMembers8.valrevexGrpIndex = 23
        '
        'QvLanMembers7
        '
        Me.QvLanMembers7.AllowTagged = True
        Me.QvLanMembers7.AllowUntagged = True
        Me.QvLanMembers7.FirmwareVersion = 0
        Me.QvLanMembers7.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers7.Name = "QvLanMembers7"
        Me.QvLanMembers7.PortMode = ""
        Me.QvLanMembers7.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers7.TabIndex = 974
        Me.QvLanMembers7.valrevexGrpIndex = 22
        '
        'QvLanMembers6
        '
        Me.QvLanMembers6.AllowTagged = True
        Me.QvLanMembers6.AllowUntagged = True
        Me.QvLanMembers6.FirmwareVersion = 0
        Me.QvLanMembers6.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers6.Name = "QvLanMembers6"
        Me.QvLanMembers6.PortMode = ""
        Me.QvLanMembers6.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers6.TabIndex = 973
        Me.QvLanMembers6.valrevexGrpIndex = 21
        '
        'QvLanMembers5
        '
        Me.QvLanMembers5.AllowTagged = True
        Me.QvLanMembers5.AllowUntagged = True
        Me.QvLanMembers5.FirmwareVersion = 0
        Me.QvLanMembers5.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers5.Name = "QvLanMembers5"
        Me.QvLanMembers5.PortMode = ""
        Me.QvLanMembers5.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers5.TabIndex = 972
        Me.QvLanMembers5.valrevexGrpIndex = 20
        '
        'QvLanMembers4
        '
        Me.QvLanMembers4.AllowTagged = True
        Me.QvLanMembers4.AllowUntagged = True
        Me.QvLanMembers4.FirmwareVersion = 0
        Me.QvLanMembers4.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers4.Name = "QvLanMembers4"
        Me.QvLanMembers4.PortMode = ""
        Me.QvLanMembers4.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers4.TabIndex = 971
        Me.QvLanMembers4.valrevexGrpIndex = 19
        '
        'QvLanMembers3
        '
        Me.QvLanMembers3.AllowTagged = True
        Me.QvLanMembers3.AllowUntagged = True
        Me.QvLanMembers3.FirmwareVersion = 0
        Me.QvLanMembers3.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers3.Name = "QvLanMembers3"
        Me.QvLanMembers3.PortMode = ""
        Me.QvLanMembers3.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers3.TabIndex = 970
        Me.QvLanMembers3.valrevexGrpIndex = 18
        '
        'QvLanMembers2
        '
        Me.QvLanMembers2.AllowTagged = True
        Me.QvLanMembers2.AllowUntagged = True
        Me.QvLanMembers2.FirmwareVersion = 0
        Me.QvLanMembers2.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers2.Name = "QvLanMembers2"
        Me.QvLanMembers2.PortMode = ""
        Me.QvLanMembers2.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers2.TabIndex = 969
        Me.QvLanMembers2.valrevexGrpIndex = 17
        '
        'grbDefaultId
        '
        Me.grbDefaultId.Controls.Add(Me.lblPort)
        Me.grbDefaultId.Controls.Add(Me.lblDefaultQvId)
        Me.grbDefaultId.Controls.Add(Me.DefaultQvid9)
        Me.grbDefaultId.Controls.Add(Me.DefaultQvid)
        Me.grbDefaultId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDefaultId.Location = New System.Drawing.Point(448, 3)
        Me.grbDefaultId.Name = "grbDefaultId"
        Me.grbDefaultId.Size = New System.Drawing.Size(184, 106)
        Me.grbDefaultId.TabIndex = 91
        Me.grbDefaultId.TabStop = False
        '
        'lblPort
        '
        Me.lblPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(36, 21)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(108, 21)
        Me.lblPort.TabIndex = 981
        Me.lblPort.Text = "Port's"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPort.valrevexDpName = "DefaultQVLan"
        Me.lblPort.valrevexGrpIndex = 16
        '
        'lblDefaultQvId
        '
        Me.lblDefaultQvId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultQvId.Location = New System.Drawing.Point(38, 42)
        Me.lblDefaultQvId.Name = "lblDefaultQvId"
        Me.lblDefaultQvId.Size = New System.Drawing.Size(108, 21)
        Me.lblDefaultQvId.TabIndex = 975
        Me.lblDefaultQvId.Text = "Default QVLAN ID"
        Me.lblDefaultQvId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDefaultQvId.valrevexDpName = "DefaultQVLan"
        Me.lblDefaultQvId.valrevexGrpIndex = 16
        '
        'DefaultQvid9
        '
        Me.DefaultQvid9.BackColor = System.Drawing.SystemColors.Window
        Me.DefaultQvid9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultQvid9.ForeColor = System.Drawing.Color.Black
        Me.DefaultQvid9.Location = New System.Drawing.Point(38, 63)
        Me.DefaultQvid9.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.DefaultQvid9.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.DefaultQvid9.Name = "DefaultQvid9"
        Me.DefaultQvid9.Size = New System.Drawing.Size(108, 21)
        Me.DefaultQvid9.TabIndex = 980
        Me.DefaultQvid9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DefaultQvid9.valrevexDpMax = 4063
        Me.DefaultQvid9.valrevexDpMin = 1
        Me.DefaultQvid9.valrevexDpName = "DefaultQVLan"
        Me.DefaultQvid9.valrevexGrpIndex = 16
        '
        'DefaultQvid
        '
        Me.DefaultQvid.BackColor = System.Drawing.SystemColors.Control
        Me.DefaultQvid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefaultQvid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultQvid.ForeColor = System.Drawing.Color.Black
        Me.DefaultQvid.FormatToType = VALREVEX.valrevexLabel.FormatType.None
        Me.DefaultQvid.Location = New System.Drawing.Point(38, 63)
        Me.DefaultQvid.Name = "DefaultQvid"
        Me.DefaultQvid.Size = New System.Drawing.Size(108, 21)
        Me.DefaultQvid.TabIndex = 979
        Me.DefaultQvid.Text = "-"
        Me.DefaultQvid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DefaultQvid.valrevexDisableBackColor = False
        Me.DefaultQvid.valrevexDisableText = False
        Me.DefaultQvid.valrevexDpName = "DefaultQVLan"
        Me.DefaultQvid.valrevexGrpIndex = 16
        '
        'TabPortStats
        '
        Me.TabPortStats.BackColor = System.Drawing.SystemColors.Control
        Me.TabPortStats.Controls.Add(Me.hide2d)
        Me.TabPortStats.Controls.Add(Me.hide2b)
        Me.TabPortStats.Controls.Add(Me.hide1d)
        Me.TabPortStats.Controls.Add(Me.hibe1b)
        Me.TabPortStats.Controls.Add(Me.hide1c)
        Me.TabPortStats.Controls.Add(Me.hide1a)
        Me.TabPortStats.Controls.Add(Me.Hide2c)
        Me.TabPortStats.Controls.Add(Me.Hide2a)
        Me.TabPortStats.Controls.Add(Me.grbStatsMode)
        Me.TabPortStats.Controls.Add(Me.grbPortSel)
        Me.TabPortStats.Controls.Add(Me.grbPortConfig01)
        Me.TabPortStats.Controls.Add(Me.grbFrameCounts)
        Me.TabPortStats.Location = New System.Drawing.Point(4, 23)
        Me.TabPortStats.Name = "TabPortStats"
        Me.TabPortStats.Size = New System.Drawing.Size(192, 73)
        Me.TabPortStats.TabIndex = 8
        Me.TabPortStats.Text = "Port Statistics"
        '
        'hide2d
        '
        Me.hide2d.Location = New System.Drawing.Point(98, 438)
        Me.hide2d.Name = "hide2d"
        Me.hide2d.Size = New System.Drawing.Size(460, 8)
        Me.hide2d.TabIndex = 117
        '
        'hide2b
        '
        Me.hide2b.Location = New System.Drawing.Point(98, 395)
        Me.hide2b.Name = "hide2b"
        Me.hide2b.Size = New System.Drawing.Size(460, 8)
        Me.hide2b.TabIndex = 116
        '
        'hide1d
        '
        Me.hide1d.Location = New System.Drawing.Point(0, 354)
        Me.hide1d.Name = "hide1d"
        Me.hide1d.Size = New System.Drawing.Size(96, 8)
        Me.hide1d.TabIndex = 115
        '
        'hibe1b
        '
        Me.hibe1b.Location = New System.Drawing.Point(0, 306)
        Me.hibe1b.Name = "hibe1b"
        Me.hibe1b.Size = New System.Drawing.Size(96, 8)
        Me.hibe1b.TabIndex = 114
        '
        'hide1c
        '
        Me.hide1c.Location = New System.Drawing.Point(90, 306)
        Me.hide1c.Name = "hide1c"
        Me.hide1c.Size = New System.Drawing.Size(8, 50)
        Me.hide1c.TabIndex = 113
        '
        'hide1a
        '
        Me.hide1a.Location = New System.Drawing.Point(0, 306)
        Me.hide1a.Name = "hide1a"
        Me.hide1a.Size = New System.Drawing.Size(8, 50)
        Me.hide1a.TabIndex = 112
        '
        'Hide2c
        '
        Me.Hide2c.Location = New System.Drawing.Point(556, 395)
        Me.Hide2c.Name = "Hide2c"
        Me.Hide2c.Size = New System.Drawing.Size(8, 48)
        Me.Hide2c.TabIndex = 111
        '
        'Hide2a
        '
        Me.Hide2a.Location = New System.Drawing.Point(98, 395)
        Me.Hide2a.Name = "Hide2a"
        Me.Hide2a.Size = New System.Drawing.Size(8, 48)
        Me.Hide2a.TabIndex = 110
        '
        'grbStatsMode
        '
        Me.grbStatsMode.Controls.Add(Me.lblStatsMode)
        Me.grbStatsMode.Controls.Add(Me.StatsMode)
        Me.grbStatsMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbStatsMode.Location = New System.Drawing.Point(102, 395)
        Me.grbStatsMode.Name = "grbStatsMode"
        Me.grbStatsMode.Size = New System.Drawing.Size(458, 48)
        Me.grbStatsMode.TabIndex = 109
        Me.grbStatsMode.TabStop = False
        '
        'lblStatsMode
        '
        Me.lblStatsMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatsMode.Location = New System.Drawing.Point(138, 18)
        Me.lblStatsMode.Name = "lblStatsMode"
        Me.lblStatsMode.Size = New System.Drawing.Size(196, 21)
        Me.lblStatsMode.TabIndex = 841
        Me.lblStatsMode.Text = "Show Frame Length Statistics for:"
        Me.lblStatsMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatsMode.valrevexDpName = "StatsMode"
        Me.lblStatsMode.valrevexGrpIndex = 3
        '
        'StatsMode
        '
        Me.StatsMode.BackColor = System.Drawing.SystemColors.Window
        Me.StatsMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StatsMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsMode.ForeColor = System.Drawing.Color.Black
        Me.StatsMode.FormatToType = VALREVEX.valrevexComboBox.FormatType.None
        Me.StatsMode.ItemHeight = 13
        Me.StatsMode.Location = New System.Drawing.Point(348, 18)
        Me.StatsMode.MaxDropDownItems = 15
        Me.StatsMode.Name = "StatsMode"
        Me.StatsMode.Size = New System.Drawing.Size(94, 21)
        Me.StatsMode.TabIndex = 587
        Me.StatsMode.valrevexDisableText = False
        Me.StatsMode.valrevexDpAdditionalValue = "-"
        Me.StatsMode.valrevexDpMax = 15
        Me.StatsMode.valrevexDpMin = 1
        Me.StatsMode.valrevexDpName = "StatsMode"
        Me.StatsMode.valrevexGrpIndex = 3
        '
        'grbPortSel
        '
        Me.grbPortSel.Controls.Add(Me.PortSelect1)
        Me.grbPortSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortSel.Location = New System.Drawing.Point(4, 1)
        Me.grbPortSel.Name = "grbPortSel"
        Me.grbPortSel.Size = New System.Drawing.Size(92, 234)
        Me.grbPortSel.TabIndex = 85
        Me.grbPortSel.TabStop = False
        Me.grbPortSel.Text = "Port"
        '
        'PortSelect1
        '
        Me.PortSelect1.Location = New System.Drawing.Point(14, 16)
        Me.PortSelect1.Name = "PortSelect1"
        Me.PortSelect1.SelectedPort = -1
        Me.PortSelect1.SelectLoading = True
        Me.PortSelect1.SelectType = VALREVEX.valrevexGbePortSelect.TabSelectTypes.FramesTab
        Me.PortSelect1.Size = New System.Drawing.Size(66, 212)
        Me.PortSelect1.TabIndex = 1
        Me.PortSelect1.valrevexGrpIndex = 4
        '
        'grbPortConfig01
        '
        Me.grbPortConfig01.Controls.Add(Me.clrCounters)
        Me.grbPortConfig01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
