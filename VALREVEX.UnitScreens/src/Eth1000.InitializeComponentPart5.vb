Partial Public Class Eth1000
    Inherits UnitBaseControl


#Region "Component Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Eth1000))
        '
        'DefaultQvid
        '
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
        'grbFiltering
        '
        Me.grbFiltering.Controls.Add(Me.FwVersion6)
        Me.grbFiltering.Controls.Add(Me.ValrevexGbeQvFilter1)
        Me.grbFiltering.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFiltering.Location = New System.Drawing.Point(70, 3)
        Me.grbFiltering.Name = "grbFiltering"
        Me.grbFiltering.Size = New System.Drawing.Size(372, 106)
        Me.grbFiltering.TabIndex = 97
        Me.grbFiltering.TabStop = False
        '
        'FwVersion6
        '
        Me.FwVersion6.BackColor = System.Drawing.SystemColors.Control
        Me.FwVersion6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion6.ForeColor = System.Drawing.Color.Black
        Me.FwVersion6.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FwVersion6.Location = New System.Drawing.Point(327, 12)
        Me.FwVersion6.Name = "FwVersion6"
        Me.FwVersion6.Size = New System.Drawing.Size(36, 21)
        Me.FwVersion6.TabIndex = 984
        Me.FwVersion6.Text = "-"
        Me.FwVersion6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion6.valrevexDisableBackColor = False
        Me.FwVersion6.valrevexDisableText = False
        Me.FwVersion6.valrevexDpName = "Firmware Version"
        Me.FwVersion6.valrevexGrpIndex = 1
        Me.FwVersion6.Visible = False
        '
        'ValrevexGbeQvFilter1
        '
        Me.ValrevexGbeQvFilter1.dpArrayIndex = 0
        Me.ValrevexGbeQvFilter1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexGbeQvFilter1.Location = New System.Drawing.Point(2, 8)
        Me.ValrevexGbeQvFilter1.Name = "ValrevexGbeQvFilter1"
        Me.ValrevexGbeQvFilter1.Size = New System.Drawing.Size(360, 96)
        Me.ValrevexGbeQvFilter1.TabIndex = 977
        Me.ValrevexGbeQvFilter1.valrevexDpName = "QvFilterMode"
        Me.ValrevexGbeQvFilter1.valrevexGrpIndex = 3
        Me.ValrevexGbeQvFilter1.FirmwareVersion = 0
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
        Me.QvPanel.Controls.Add(Me.lblEgressMode3)
        Me.QvPanel.Controls.Add(Me.lblEgressMode2)
        Me.QvPanel.Controls.Add(Me.lblEgressMode1)
        Me.QvPanel.Controls.Add(Me.lblQvid3)
        Me.QvPanel.Controls.Add(Me.lblQvid2)
        Me.QvPanel.Controls.Add(Me.lblQvid1)
        Me.QvPanel.Controls.Add(Me.QvLanMembers1)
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
        'QvLanMembers1
        '
        Me.QvLanMembers1.AllowTagged = CType(False, Object)
        Me.QvLanMembers1.AllowUntagged = CType(False, Object)
        Me.QvLanMembers1.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers1.Name = "QvLanMembers1"
        Me.QvLanMembers1.PortMode = Nothing
        Me.QvLanMembers1.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers1.TabIndex = 886
        Me.QvLanMembers1.TieMode = False
        Me.QvLanMembers1.valrevexDisableText = False
        Me.QvLanMembers1.valrevexGrpIndex = 16
        Me.QvLanMembers1.FirmwareVersion = 0.0!
        '
        'QvLanMembers8
        '
        Me.QvLanMembers8.AllowTagged = CType(False, Object)
        Me.QvLanMembers8.AllowUntagged = CType(False, Object)
        Me.QvLanMembers8.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers8.Name = "QvLanMembers8"
        Me.QvLanMembers8.PortMode = Nothing
        Me.QvLanMembers8.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers8.TabIndex = 975
        Me.QvLanMembers8.TieMode = False
        Me.QvLanMembers8.valrevexDisableText = False
        Me.QvLanMembers8.valrevexGrpIndex = 23
        Me.QvLanMembers8.FirmwareVersion = 0.0!
        '
        'QvLanMembers7
        '
        Me.QvLanMembers7.AllowTagged = CType(False, Object)
        Me.QvLanMembers7.AllowUntagged = CType(False, Object)
        Me.QvLanMembers7.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers7.Name = "QvLanMembers7"
        Me.QvLanMembers7.PortMode = Nothing
        Me.QvLanMembers7.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers7.TabIndex = 974
        Me.QvLanMembers7.TieMode = False
        Me.QvLanMembers7.valrevexDisableText = False
        Me.QvLanMembers7.valrevexGrpIndex = 22
        Me.QvLanMembers7.FirmwareVersion = 0.0!
        '
        'QvLanMembers6
        '
        Me.QvLanMembers6.AllowTagged = CType(False, Object)
        Me.QvLanMembers6.AllowUntagged = CType(False, Object)
        Me.QvLanMembers6.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers6.Name = "QvLanMembers6"
        Me.QvLanMembers6.PortMode = Nothing
        Me.QvLanMembers6.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers6.TabIndex = 973
        Me.QvLanMembers6.TieMode = False
        Me.QvLanMembers6.valrevexDisableText = False
        Me.QvLanMembers6.valrevexGrpIndex = 21
        Me.QvLanMembers6.FirmwareVersion = 0.0!
        '
        'QvLanMembers5
        '
        Me.QvLanMembers5.AllowTagged = CType(False, Object)
        Me.QvLanMembers5.AllowUntagged = CType(False, Object)
        Me.QvLanMembers5.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers5.Name = "QvLanMembers5"
        Me.QvLanMembers5.PortMode = Nothing
        Me.QvLanMembers5.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers5.TabIndex = 972
        Me.QvLanMembers5.TieMode = False
        Me.QvLanMembers5.valrevexDisableText = False
        Me.QvLanMembers5.valrevexGrpIndex = 20
        Me.QvLanMembers5.FirmwareVersion = 0.0!
        '
        'QvLanMembers4
        '
        Me.QvLanMembers4.AllowTagged = CType(False, Object)
        Me.QvLanMembers4.AllowUntagged = CType(False, Object)
        Me.QvLanMembers4.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers4.Name = "QvLanMembers4"
        Me.QvLanMembers4.PortMode = Nothing
        Me.QvLanMembers4.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers4.TabIndex = 971
        Me.QvLanMembers4.TieMode = False
        Me.QvLanMembers4.valrevexDisableText = False
        Me.QvLanMembers4.valrevexGrpIndex = 19
        Me.QvLanMembers4.FirmwareVersion = 0.0!
        '
        'QvLanMembers3
        '
        Me.QvLanMembers3.AllowTagged = CType(False, Object)
        Me.QvLanMembers3.AllowUntagged = CType(False, Object)
        Me.QvLanMembers3.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers3.Name = "QvLanMembers3"
        Me.QvLanMembers3.PortMode = Nothing
        Me.QvLanMembers3.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers3.TabIndex = 970
        Me.QvLanMembers3.TieMode = False
        Me.QvLanMembers3.valrevexDisableText = False
        Me.QvLanMembers3.valrevexGrpIndex = 18
        Me.QvLanMembers3.FirmwareVersion = 0.0!
        '
        'QvLanMembers2
        '
        Me.QvLanMembers2.AllowTagged = CType(False, Object)
        Me.QvLanMembers2.AllowUntagged = CType(False, Object)
        Me.QvLanMembers2.Location = New System.Drawing.Point(6, 20)
        Me.QvLanMembers2.Name = "QvLanMembers2"
        Me.QvLanMembers2.PortMode = Nothing
        Me.QvLanMembers2.Size = New System.Drawing.Size(540, 388)
        Me.QvLanMembers2.TabIndex = 969
        Me.QvLanMembers2.TieMode = False
        Me.QvLanMembers2.valrevexDisableText = False
        Me.QvLanMembers2.valrevexGrpIndex = 17
        Me.QvLanMembers2.FirmwareVersion = 0.0!
        '
        'TabControlQinQ
        '
        Me.TabControlQinQ.Controls.Add(Me.tabPvlans)
        Me.TabControlQinQ.Controls.Add(Me.tabQvlansQ)
        Me.TabControlQinQ.Location = New System.Drawing.Point(72, 115)
        Me.TabControlQinQ.Name = "TabControlQinQ"
        Me.TabControlQinQ.SelectedIndex = 0
        Me.TabControlQinQ.Size = New System.Drawing.Size(560, 398)
        Me.TabControlQinQ.TabIndex = 96
        '
        'tabPvlans
        '
        Me.tabPvlans.Location = New System.Drawing.Point(4, 23)
        Me.tabPvlans.Name = "tabPvlans"
        Me.tabPvlans.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPvlans.Size = New System.Drawing.Size(552, 371)
        Me.tabPvlans.TabIndex = 0
        Me.tabPvlans.Text = "D-PVLAN Static Memberships (Outer Tag)"
        Me.tabPvlans.UseVisualStyleBackColor = True
        '
        'tabQvlansQ
        '
        Me.tabQvlansQ.Controls.Add(Me.QvRange2)
        Me.tabQvlansQ.Controls.Add(Me.QvRange1)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude1)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude8)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude7)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude6)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude5)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude4)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude3)
        Me.tabQvlansQ.Controls.Add(Me.QvInclude2)
        Me.tabQvlansQ.Location = New System.Drawing.Point(4, 22)
        Me.tabQvlansQ.Name = "tabQvlansQ"
        Me.tabQvlansQ.Padding = New System.Windows.Forms.Padding(3)
        Me.tabQvlansQ.Size = New System.Drawing.Size(552, 372)
        Me.tabQvlansQ.TabIndex = 1
        Me.tabQvlansQ.Text = "QVLAN Static Memberships (Inner Tag)"
        Me.tabQvlansQ.UseVisualStyleBackColor = True
        '
        'QvRange2
        '
        Me.QvRange2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvRange2.Location = New System.Drawing.Point(322, 4)
        Me.QvRange2.mBase = 13
        Me.QvRange2.Name = "QvRange2"
        Me.QvRange2.Size = New System.Drawing.Size(164, 290)
        Me.QvRange2.TabIndex = 9
        Me.QvRange2.valrevexDpName = "QVLan"
        Me.QvRange2.valrevexGrpIndex = 16
        '
        'QvRange1
        '
        Me.QvRange1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvRange1.Location = New System.Drawing.Point(72, 4)
        Me.QvRange1.mBase = 0
        Me.QvRange1.Name = "QvRange1"
        Me.QvRange1.Size = New System.Drawing.Size(164, 290)
        Me.QvRange1.TabIndex = 8
        Me.QvRange1.valrevexDpName = "QVLan"
        Me.QvRange1.valrevexGrpIndex = 16
        '
        'QvInclude1
        '
        Me.QvInclude1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude1.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude1.Name = "QvInclude1"
        Me.QvInclude1.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude1.TabIndex = 0
        Me.QvInclude1.valrevexDpName = "QvInclude"
        Me.QvInclude1.valrevexGrpIndex = 16
        '
        'QvInclude8
        '
        Me.QvInclude8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude8.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude8.Name = "QvInclude8"
        Me.QvInclude8.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude8.TabIndex = 7
        Me.QvInclude8.valrevexDpName = "QvInclude"
        Me.QvInclude8.valrevexGrpIndex = 23
        '
        'QvInclude7
        '
        Me.QvInclude7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude7.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude7.Name = "QvInclude7"
        Me.QvInclude7.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude7.TabIndex = 6
        Me.QvInclude7.valrevexDpName = "QvInclude"
        Me.QvInclude7.valrevexGrpIndex = 22
        '
        'QvInclude6
        '
        Me.QvInclude6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude6.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude6.Name = "QvInclude6"
        Me.QvInclude6.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude6.TabIndex = 5
        Me.QvInclude6.valrevexDpName = "QvInclude"
        Me.QvInclude6.valrevexGrpIndex = 21
        '
        'QvInclude5
        '
        Me.QvInclude5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude5.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude5.Name = "QvInclude5"
        Me.QvInclude5.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude5.TabIndex = 4
        Me.QvInclude5.valrevexDpName = "QvInclude"
        Me.QvInclude5.valrevexGrpIndex = 20
        '
        'QvInclude4
        '
        Me.QvInclude4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude4.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude4.Name = "QvInclude4"
        Me.QvInclude4.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude4.TabIndex = 3
        Me.QvInclude4.valrevexDpName = "QvInclude"
        Me.QvInclude4.valrevexGrpIndex = 19
        '
        'QvInclude3
        '
        Me.QvInclude3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude3.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude3.Name = "QvInclude3"
        Me.QvInclude3.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude3.TabIndex = 2
        Me.QvInclude3.valrevexDpName = "QvInclude"
        Me.QvInclude3.valrevexGrpIndex = 18
        '
        'QvInclude2
        '
        Me.QvInclude2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QvInclude2.Location = New System.Drawing.Point(2, 8)
        Me.QvInclude2.Name = "QvInclude2"
        Me.QvInclude2.Size = New System.Drawing.Size(520, 300)
        Me.QvInclude2.TabIndex = 1
        Me.QvInclude2.valrevexDpName = "QvInclude"
        Me.QvInclude2.valrevexGrpIndex = 17
        '
        'TabPortStats
        '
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
        Me.TabPortStats.Size = New System.Drawing.Size(680, 583)
        Me.TabPortStats.TabIndex = 8
        Me.TabPortStats.Text = "Port Statistics"
        Me.TabPortStats.UseVisualStyleBackColor = True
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
        Me.grbStatsMode.Controls.Add(Me.FwVersion7)
        Me.grbStatsMode.Controls.Add(Me.lblStatsMode)
        Me.grbStatsMode.Controls.Add(Me.StatsMode)
        Me.grbStatsMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbStatsMode.Location = New System.Drawing.Point(102, 395)
        Me.grbStatsMode.Name = "grbStatsMode"
        Me.grbStatsMode.Size = New System.Drawing.Size(458, 48)
        Me.grbStatsMode.TabIndex = 109
        Me.grbStatsMode.TabStop = False
        '
        'FwVersion7
        '
        Me.FwVersion7.BackColor = System.Drawing.SystemColors.Control
        Me.FwVersion7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion7.ForeColor = System.Drawing.Color.Black
        Me.FwVersion7.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FwVersion7.Location = New System.Drawing.Point(12, 17)
        Me.FwVersion7.Name = "FwVersion7"
        Me.FwVersion7.Size = New System.Drawing.Size(48, 21)
        Me.FwVersion7.TabIndex = 869
        Me.FwVersion7.Text = "-"
        Me.FwVersion7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion7.valrevexDisableBackColor = False
        Me.FwVersion7.valrevexDisableText = False
        Me.FwVersion7.valrevexDpName = "Firmware Version"
        Me.FwVersion7.valrevexGrpIndex = 1
        Me.FwVersion7.Visible = False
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
        Me.StatsMode.FormatToType = valrevexComboBox.FormatType.None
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
        Me.PortSelect1.SelectType = "Stats"
        Me.PortSelect1.Size = New System.Drawing.Size(66, 212)
        Me.PortSelect1.TabIndex = 1
        Me.PortSelect1.valrevexGrpIndex = 4
        '
        'grbPortConfig01
        '
        Me.grbPortConfig01.Controls.Add(Me.clrCounters)
        Me.grbPortConfig01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPortConfig01.Location = New System.Drawing.Point(4, 306)
        Me.grbPortConfig01.Name = "grbPortConfig01"
        Me.grbPortConfig01.Size = New System.Drawing.Size(92, 50)
        Me.grbPortConfig01.TabIndex = 84
        Me.grbPortConfig01.TabStop = False
        '
        'clrCounters
        '
        Me.clrCounters.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCounters.BackColor = System.Drawing.SystemColors.Control
        Me.clrCounters.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCounters.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCounters.ForeColor = System.Drawing.Color.Black
        Me.clrCounters.Location = New System.Drawing.Point(8, 12)
        Me.clrCounters.Name = "clrCounters"
        Me.clrCounters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCounters.Size = New System.Drawing.Size(76, 32)
        Me.clrCounters.TabIndex = 628
        Me.clrCounters.Text = "Clear Statistics"
        Me.clrCounters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCounters.UseVisualStyleBackColor = False
        Me.clrCounters.valrevexDisableBackColor = False
        Me.clrCounters.valrevexDisableText = False
        Me.clrCounters.valrevexDpName = "clrStats"
        Me.clrCounters.valrevexGrpIndex = 25
        '
        'grbFrameCounts
        '
        Me.grbFrameCounts.Controls.Add(Me.Multi)
        Me.grbFrameCounts.Controls.Add(Me.ValrevexGbeStats1)
        Me.grbFrameCounts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFrameCounts.Location = New System.Drawing.Point(102, 1)
        Me.grbFrameCounts.Name = "grbFrameCounts"
        Me.grbFrameCounts.Size = New System.Drawing.Size(458, 388)
        Me.grbFrameCounts.TabIndex = 108
        Me.grbFrameCounts.TabStop = False
        '
        'Multi
        '
        Me.Multi.Image = CType(resources.GetObject("Multi.Image"), System.Drawing.Image)
        Me.Multi.Location = New System.Drawing.Point(12, 180)
        Me.Multi.Name = "Multi"
        Me.Multi.Size = New System.Drawing.Size(138, 184)
        Me.Multi.TabIndex = 109
        Me.Multi.TabStop = False
        '
        'ValrevexGbeStats1
        '
        Me.ValrevexGbeStats1.Location = New System.Drawing.Point(6, 8)
        Me.ValrevexGbeStats1.Name = "ValrevexGbeStats1"
        Me.ValrevexGbeStats1.Size = New System.Drawing.Size(446, 372)
        Me.ValrevexGbeStats1.StatsMode = 3
        Me.ValrevexGbeStats1.TabIndex = 108
        Me.ValrevexGbeStats1.valrevexGrpIndex = 25
        '
        'TabMacTable
        '
        Me.TabMacTable.Controls.Add(Me.grbMacSetup1)
        Me.TabMacTable.Controls.Add(Me.MacTabControl)
        Me.TabMacTable.Location = New System.Drawing.Point(4, 23)
        Me.TabMacTable.Name = "TabMacTable"
        Me.TabMacTable.Size = New System.Drawing.Size(680, 583)
        Me.TabMacTable.TabIndex = 12
        Me.TabMacTable.Text = "MAC"
        Me.TabMacTable.UseVisualStyleBackColor = True
        '
        'grbMacSetup1
        '
        Me.grbMacSetup1.Controls.Add(Me.AtuEntries)
        Me.grbMacSetup1.Controls.Add(Me.lblAtuEntries)
        Me.grbMacSetup1.Controls.Add(Me.lblMacEntries)
        Me.grbMacSetup1.Controls.Add(Me.MacEntries)
        Me.grbMacSetup1.Controls.Add(Me.AgingTime)
        Me.grbMacSetup1.Controls.Add(Me.lblAgingTime)
        Me.grbMacSetup1.Controls.Add(Me.clrAllMac)
        Me.grbMacSetup1.Controls.Add(Me.FwVersion8)
        Me.grbMacSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMacSetup1.Location = New System.Drawing.Point(10, 4)
        Me.grbMacSetup1.Name = "grbMacSetup1"
        Me.grbMacSetup1.Size = New System.Drawing.Size(610, 54)
        Me.grbMacSetup1.TabIndex = 352
        Me.grbMacSetup1.TabStop = False
        Me.grbMacSetup1.Text = "MAC Address Table"
        '
        'AtuEntries
        '
        Me.AtuEntries.BackColor = System.Drawing.SystemColors.Control
        Me.AtuEntries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AtuEntries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtuEntries.ForeColor = System.Drawing.Color.Black
        Me.AtuEntries.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.AtuEntries.Location = New System.Drawing.Point(428, 19)
        Me.AtuEntries.Name = "AtuEntries"
        Me.AtuEntries.Size = New System.Drawing.Size(64, 21)
        Me.AtuEntries.TabIndex = 617
        Me.AtuEntries.Text = "-"
        Me.AtuEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AtuEntries.valrevexDisableBackColor = False
        Me.AtuEntries.valrevexDisableText = False
        Me.AtuEntries.valrevexDpName = "AtuCount"
        Me.AtuEntries.valrevexGrpIndex = 4
        '
        'lblAtuEntries
        '
        Me.lblAtuEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtuEntries.Location = New System.Drawing.Point(346, 19)
        Me.lblAtuEntries.Name = "lblAtuEntries"
        Me.lblAtuEntries.Size = New System.Drawing.Size(82, 21)
        Me.lblAtuEntries.TabIndex = 618
        Me.lblAtuEntries.Text = """LAN"" Entries"
        Me.lblAtuEntries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAtuEntries.valrevexDpName = "AtuCount"
        Me.lblAtuEntries.valrevexGrpIndex = 4
        '
        'lblMacEntries
        '
        Me.lblMacEntries.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacEntries.Location = New System.Drawing.Point(184, 19)
        Me.lblMacEntries.Name = "lblMacEntries"
        Me.lblMacEntries.Size = New System.Drawing.Size(88, 21)
        Me.lblMacEntries.TabIndex = 613
        Me.lblMacEntries.Text = """WAN"" Entries"
        Me.lblMacEntries.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMacEntries.valrevexDpName = "MacCount"
        Me.lblMacEntries.valrevexGrpIndex = 4
        '
        'MacEntries
        '
        Me.MacEntries.BackColor = System.Drawing.SystemColors.Control
        Me.MacEntries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MacEntries.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacEntries.ForeColor = System.Drawing.Color.Black
        Me.MacEntries.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.MacEntries.Location = New System.Drawing.Point(272, 19)
        Me.MacEntries.Name = "MacEntries"
        Me.MacEntries.Size = New System.Drawing.Size(64, 21)
        Me.MacEntries.TabIndex = 612
        Me.MacEntries.Text = "-"
        Me.MacEntries.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MacEntries.valrevexDisableBackColor = False
        Me.MacEntries.valrevexDisableText = False
        Me.MacEntries.valrevexDpName = "MacCount"
        Me.MacEntries.valrevexGrpIndex = 4
        '
        'AgingTime
        '
        Me.AgingTime.BackColor = System.Drawing.SystemColors.Window
        Me.AgingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AgingTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgingTime.ForeColor = System.Drawing.Color.Black
        Me.AgingTime.FormatToType = valrevexComboBox.FormatType.None
        Me.AgingTime.ItemHeight = 13
        Me.AgingTime.Location = New System.Drawing.Point(108, 19)
        Me.AgingTime.MaxDropDownItems = 17
        Me.AgingTime.Name = "AgingTime"
        Me.AgingTime.Size = New System.Drawing.Size(66, 21)
        Me.AgingTime.TabIndex = 637
        Me.AgingTime.valrevexDisableText = False
        Me.AgingTime.valrevexDpAdditionalValue = "0"
        Me.AgingTime.valrevexDpMax = 0
        Me.AgingTime.valrevexDpMin = 0
        Me.AgingTime.valrevexDpName = "WanAgingTime"
        Me.AgingTime.valrevexGrpIndex = 1
        '
        'lblAgingTime
        '
        Me.lblAgingTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgingTime.Location = New System.Drawing.Point(8, 19)
        Me.lblAgingTime.Name = "lblAgingTime"
        Me.lblAgingTime.Size = New System.Drawing.Size(100, 21)
        Me.lblAgingTime.TabIndex = 636
        Me.lblAgingTime.Text = "MAC Aging Time"
        Me.lblAgingTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgingTime.valrevexDpName = "WanAgingTime"
        Me.lblAgingTime.valrevexGrpIndex = 1
        '
        'clrAllMac
        '
        Me.clrAllMac.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrAllMac.BackColor = System.Drawing.SystemColors.Control
        Me.clrAllMac.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrAllMac.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrAllMac.ForeColor = System.Drawing.Color.Black
        Me.clrAllMac.Location = New System.Drawing.Point(504, 12)
        Me.clrAllMac.Name = "clrAllMac"
        Me.clrAllMac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrAllMac.Size = New System.Drawing.Size(96, 36)
        Me.clrAllMac.TabIndex = 850
        Me.clrAllMac.Text = "Clear All       Dynamic Entries"
        Me.clrAllMac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrAllMac.UseVisualStyleBackColor = False
        Me.clrAllMac.valrevexDisableBackColor = False
        Me.clrAllMac.valrevexDisableText = False
        Me.clrAllMac.valrevexDpName = "clrMacTable"
        Me.clrAllMac.valrevexGrpIndex = 55
        '
        'FwVersion8
        '
        Me.FwVersion8.BackColor = System.Drawing.SystemColors.Control
        Me.FwVersion8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion8.ForeColor = System.Drawing.Color.Black
        Me.FwVersion8.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.FwVersion8.Location = New System.Drawing.Point(504, 17)
        Me.FwVersion8.Name = "FwVersion8"
        Me.FwVersion8.Size = New System.Drawing.Size(48, 21)
        Me.FwVersion8.TabIndex = 870
        Me.FwVersion8.Text = "-"
        Me.FwVersion8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion8.valrevexDisableBackColor = False
        Me.FwVersion8.valrevexDisableText = False
        Me.FwVersion8.valrevexDpName = "Firmware Version"
        Me.FwVersion8.valrevexGrpIndex = 1
        Me.FwVersion8.Visible = False
        '
        'MacTabControl
        '
        Me.MacTabControl.Controls.Add(Me.tpAllowed)
        Me.MacTabControl.Controls.Add(Me.tpMacTable)
        Me.MacTabControl.Location = New System.Drawing.Point(6, 60)
        Me.MacTabControl.Multiline = True
        Me.MacTabControl.Name = "MacTabControl"
        Me.MacTabControl.SelectedIndex = 0
        Me.MacTabControl.Size = New System.Drawing.Size(640, 487)
        Me.MacTabControl.TabIndex = 347
        '
        'tpAllowed
        '
        Me.tpAllowed.Controls.Add(Me.grbAllowedSel)
        Me.tpAllowed.Controls.Add(Me.grbAllowed)
        Me.tpAllowed.Controls.Add(Me.grbEdit)
        Me.tpAllowed.Location = New System.Drawing.Point(4, 23)
        Me.tpAllowed.Name = "tpAllowed"
        Me.tpAllowed.Size = New System.Drawing.Size(632, 460)
        Me.tpAllowed.TabIndex = 3
        Me.tpAllowed.Text = "Static MAC Table Setup"
        Me.tpAllowed.UseVisualStyleBackColor = True
        '
        'grbAllowedSel
        '
        Me.grbAllowedSel.Controls.Add(Me.PortSelect4)
        Me.grbAllowedSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAllowedSel.Location = New System.Drawing.Point(8, 12)
        Me.grbAllowedSel.Name = "grbAllowedSel"
        Me.grbAllowedSel.Size = New System.Drawing.Size(56, 192)
        Me.grbAllowedSel.TabIndex = 624
        Me.grbAllowedSel.TabStop = False
        Me.grbAllowedSel.Text = "Port"
        '
        'PortSelect4
        '
        Me.PortSelect4.Location = New System.Drawing.Point(4, 14)
        Me.PortSelect4.Name = "PortSelect4"
        Me.PortSelect4.SelectedPort = -1
        Me.PortSelect4.SelectLoading = True
        Me.PortSelect4.SelectType = "Mac"
        Me.PortSelect4.Size = New System.Drawing.Size(40, 170)
        Me.PortSelect4.TabIndex = 3
        Me.PortSelect4.valrevexGrpIndex = 4
        '
        'grbAllowed
        '
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed8)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed7)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed6)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed5)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed4)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed3)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed2)
        Me.grbAllowed.Controls.Add(Me.lblQvid)
        Me.grbAllowed.Controls.Add(Me.lblMacAllowed)
        Me.grbAllowed.Controls.Add(Me.ValrevexGbeMacAllowed1)
        Me.grbAllowed.Controls.Add(Me.cmdAdd)
        Me.grbAllowed.Controls.Add(Me.cmdEdit)
        Me.grbAllowed.Controls.Add(Me.cmdDelete)
        Me.grbAllowed.Controls.Add(Me.PortTypeM)
        Me.grbAllowed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAllowed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbAllowed.Location = New System.Drawing.Point(72, 12)
        Me.grbAllowed.Name = "grbAllowed"
        Me.grbAllowed.Size = New System.Drawing.Size(198, 380)
        Me.grbAllowed.TabIndex = 349
        Me.grbAllowed.TabStop = False
        Me.grbAllowed.Text = "Static MAC Addresses"
        '
        'ValrevexGbeMacAllowed8
        '
        Me.ValrevexGbeMacAllowed8.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed8.Name = "ValrevexGbeMacAllowed8"
        Me.ValrevexGbeMacAllowed8.PortMode = ""
        Me.ValrevexGbeMacAllowed8.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed8.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed8.TabIndex = 971
        Me.ValrevexGbeMacAllowed8.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed8.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed8.valrevexGrpIndex = 14
        Me.ValrevexGbeMacAllowed8.FirmwareVersion = 0.0!
        Me.ValrevexGbeMacAllowed8.Visible = False
        '
        'ValrevexGbeMacAllowed7
        '
        Me.ValrevexGbeMacAllowed7.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed7.Name = "ValrevexGbeMacAllowed7"
        Me.ValrevexGbeMacAllowed7.PortMode = ""
        Me.ValrevexGbeMacAllowed7.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed7.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed7.TabIndex = 970
        Me.ValrevexGbeMacAllowed7.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed7.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed7.valrevexGrpIndex = 13
        Me.ValrevexGbeMacAllowed7.FirmwareVersion = 0.0!
        Me.ValrevexGbeMacAllowed7.Visible = False
        '
        'ValrevexGbeMacAllowed6
        '
        Me.ValrevexGbeMacAllowed6.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed6.Name = "ValrevexGbeMacAllowed6"
        Me.ValrevexGbeMacAllowed6.PortMode = ""
        Me.ValrevexGbeMacAllowed6.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed6.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed6.TabIndex = 969
        Me.ValrevexGbeMacAllowed6.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed6.valrevexDpName = "MacAddr"
        Me.ValrevexGbeMacAllowed6.valrevexGrpIndex = 12
        Me.ValrevexGbeMacAllowed6.FirmwareVersion = 0.0!
        Me.ValrevexGbeMacAllowed6.Visible = False
        '
        'ValrevexGbeMacAllowed5
        '
        Me.ValrevexGbeMacAllowed5.Location = New System.Drawing.Point(16, 34)
        Me.ValrevexGbeMacAllowed5.Name = "ValrevexGbeMacAllowed5"
        Me.ValrevexGbeMacAllowed5.PortMode = ""
        Me.ValrevexGbeMacAllowed5.SelectedIndex = -1
        Me.ValrevexGbeMacAllowed5.Size = New System.Drawing.Size(160, 312)
        Me.ValrevexGbeMacAllowed5.TabIndex = 968
        Me.ValrevexGbeMacAllowed5.valrevexDisableText = False
        Me.ValrevexGbeMacAllowed5.valrevexDpName = "MacAddr"
    End Sub

#End Region

End Class
