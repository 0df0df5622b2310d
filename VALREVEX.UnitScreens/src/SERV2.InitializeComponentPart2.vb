Imports VALREVEX.Defs
Imports VALREVEX.Defs.Commands
Imports VALREVEX.Defs.Responses
Imports VALREVEX.Defs.DataPoint
Imports VALREVEX.Defs.CraftDispatch


Partial Public Class SERV2
    Inherits UnitBaseControl

#Region " Component Initializer "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'PBOC
        '
        Me.PBOC.FormatToType = valrevexLabel.FormatType.None
        Me.PBOC.Location = New System.Drawing.Point(128, 119)
        Me.PBOC.Name = "PBOC"
        Me.PBOC.Size = New System.Drawing.Size(88, 21)
        Me.PBOC.TabIndex = 25
        Me.PBOC.Text = "-"
        Me.PBOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PBOC.valrevexDisableBackColor = False
        Me.PBOC.valrevexDisableText = False
        Me.PBOC.valrevexDpName = "PBOC"
        Me.PBOC.valrevexGrpIndex = 1
        '
        'RcvErrors
        '
        Me.RcvErrors.BackColor = System.Drawing.SystemColors.Control
        Me.RcvErrors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvErrors.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvErrors.ForeColor = System.Drawing.Color.Black
        Me.RcvErrors.FormatToType = valrevexLabel.FormatType.None
        Me.RcvErrors.Location = New System.Drawing.Point(128, 71)
        Me.RcvErrors.Name = "RcvErrors"
        Me.RcvErrors.Size = New System.Drawing.Size(88, 21)
        Me.RcvErrors.TabIndex = 21
        Me.RcvErrors.Text = "-"
        Me.RcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvErrors.valrevexDisableBackColor = False
        Me.RcvErrors.valrevexDisableText = False
        Me.RcvErrors.valrevexDpName = "RcvErrors"
        Me.RcvErrors.valrevexGrpIndex = 1
        '
        'RcvPackets
        '
        Me.RcvPackets.BackColor = System.Drawing.SystemColors.Control
        Me.RcvPackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvPackets.ForeColor = System.Drawing.Color.Black
        Me.RcvPackets.FormatToType = valrevexLabel.FormatType.None
        Me.RcvPackets.Location = New System.Drawing.Point(128, 47)
        Me.RcvPackets.Name = "RcvPackets"
        Me.RcvPackets.Size = New System.Drawing.Size(88, 21)
        Me.RcvPackets.TabIndex = 19
        Me.RcvPackets.Text = "-"
        Me.RcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvPackets.valrevexDisableBackColor = False
        Me.RcvPackets.valrevexDisableText = False
        Me.RcvPackets.valrevexDpName = "RcvPackets"
        Me.RcvPackets.valrevexGrpIndex = 1
        '
        'XmtPackets
        '
        Me.XmtPackets.BackColor = System.Drawing.SystemColors.Control
        Me.XmtPackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtPackets.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtPackets.ForeColor = System.Drawing.Color.Black
        Me.XmtPackets.FormatToType = valrevexLabel.FormatType.None
        Me.XmtPackets.Location = New System.Drawing.Point(128, 23)
        Me.XmtPackets.Name = "XmtPackets"
        Me.XmtPackets.Size = New System.Drawing.Size(88, 21)
        Me.XmtPackets.TabIndex = 17
        Me.XmtPackets.Text = "-"
        Me.XmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtPackets.valrevexDisableBackColor = False
        Me.XmtPackets.valrevexDisableText = False
        Me.XmtPackets.valrevexDpName = "XmtPackets"
        Me.XmtPackets.valrevexGrpIndex = 1
        '
        'lblPacketRate
        '
        Me.lblPacketRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPacketRate.Location = New System.Drawing.Point(7, 95)
        Me.lblPacketRate.Name = "lblPacketRate"
        Me.lblPacketRate.Size = New System.Drawing.Size(121, 21)
        Me.lblPacketRate.TabIndex = 22
        Me.lblPacketRate.Text = "Packet Rate"
        Me.lblPacketRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPacketRate.valrevexDpName = "PacketRate"
        Me.lblPacketRate.valrevexGrpIndex = 1
        '
        'lblPBOC
        '
        Me.lblPBOC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPBOC.Location = New System.Drawing.Point(7, 119)
        Me.lblPBOC.Name = "lblPBOC"
        Me.lblPBOC.Size = New System.Drawing.Size(121, 21)
        Me.lblPBOC.TabIndex = 24
        Me.lblPBOC.Text = "PBOC"
        Me.lblPBOC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPBOC.valrevexDpName = "PBOC"
        Me.lblPBOC.valrevexGrpIndex = 1
        '
        'lblRcvErrors
        '
        Me.lblRcvErrors.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvErrors.Location = New System.Drawing.Point(7, 71)
        Me.lblRcvErrors.Name = "lblRcvErrors"
        Me.lblRcvErrors.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvErrors.TabIndex = 20
        Me.lblRcvErrors.Text = "Receive Errors"
        Me.lblRcvErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvErrors.valrevexDpName = "RcvErrors"
        Me.lblRcvErrors.valrevexGrpIndex = 1
        '
        'lblRcvPackets
        '
        Me.lblRcvPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvPackets.Location = New System.Drawing.Point(7, 47)
        Me.lblRcvPackets.Name = "lblRcvPackets"
        Me.lblRcvPackets.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvPackets.TabIndex = 18
        Me.lblRcvPackets.Text = "Packets RCV"
        Me.lblRcvPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvPackets.valrevexDpName = "RcvPackets"
        Me.lblRcvPackets.valrevexGrpIndex = 1
        '
        'lblXmtPackets
        '
        Me.lblXmtPackets.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtPackets.Location = New System.Drawing.Point(7, 23)
        Me.lblXmtPackets.Name = "lblXmtPackets"
        Me.lblXmtPackets.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtPackets.TabIndex = 16
        Me.lblXmtPackets.Text = "Packets XMT"
        Me.lblXmtPackets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtPackets.valrevexDpName = "XmtPackets"
        Me.lblXmtPackets.valrevexGrpIndex = 1
        '
        'TabSetup
        '
        Me.TabSetup.Controls.Add(Me.grbCraftInterfaceMode)
        Me.TabSetup.Controls.Add(Me.grbLocation)
        Me.TabSetup.Controls.Add(Me.grbInputContacts)
        Me.TabSetup.Controls.Add(Me.grbSetupOverhead)
        Me.TabSetup.Controls.Add(Me.grbSetupNode)
        Me.TabSetup.Controls.Add(Me.grbSetupServiceUnit)
        Me.TabSetup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabSetup.Location = New System.Drawing.Point(4, 23)
        Me.TabSetup.Name = "TabSetup"
        Me.TabSetup.Size = New System.Drawing.Size(565, 485)
        Me.TabSetup.TabIndex = 1
        Me.TabSetup.Text = "Basic Setup"
        '
        'grbCraftInterfaceMode
        '
        Me.grbCraftInterfaceMode.Controls.Add(Me.ChangePassword)
        Me.grbCraftInterfaceMode.Controls.Add(Me.CraftInterfaceMode)
        Me.grbCraftInterfaceMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCraftInterfaceMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbCraftInterfaceMode.Location = New System.Drawing.Point(388, 279)
        Me.grbCraftInterfaceMode.Name = "grbCraftInterfaceMode"
        Me.grbCraftInterfaceMode.Size = New System.Drawing.Size(170, 144)
        Me.grbCraftInterfaceMode.TabIndex = 133
        Me.grbCraftInterfaceMode.TabStop = False
        Me.grbCraftInterfaceMode.Text = "Craft Interface Mode"
        '
        'ChangePassword
        '
        Me.ChangePassword.BackColor = System.Drawing.SystemColors.Control
        Me.ChangePassword.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePassword.ForeColor = System.Drawing.Color.Black
        Me.ChangePassword.Location = New System.Drawing.Point(11, 90)
        Me.ChangePassword.Name = "ChangePassword"
        Me.ChangePassword.Size = New System.Drawing.Size(150, 43)
        Me.ChangePassword.TabIndex = 88
        Me.ChangePassword.Text = "Change Password for Restricted Mode Access"
        Me.ChangePassword.UseVisualStyleBackColor = True
        '
        'CraftInterfaceMode
        '
        Me.CraftInterfaceMode.Controls.Add(Me.CraftInterfaceModeStd)
        Me.CraftInterfaceMode.Controls.Add(Me.CraftInterfaceModeRest)
        Me.CraftInterfaceMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CraftInterfaceMode.Location = New System.Drawing.Point(12, 20)
        Me.CraftInterfaceMode.Name = "CraftInterfaceMode"
        Me.CraftInterfaceMode.Size = New System.Drawing.Size(150, 64)
        Me.CraftInterfaceMode.TabIndex = 51
        Me.CraftInterfaceMode.valrevexDisableBackColor = True
        Me.CraftInterfaceMode.valrevexDisableText = False
        Me.CraftInterfaceMode.valrevexDpName = "Craft Interface Mode"
        Me.CraftInterfaceMode.valrevexGrpIndex = 1
        Me.CraftInterfaceMode.valrevexShowValueAsLabel = False
        Me.CraftInterfaceMode.valrevexUseOwnStatusColor = False
        '
        'CraftInterfaceModeStd
        '
        Me.CraftInterfaceModeStd.CausesValidation = False
        Me.CraftInterfaceModeStd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CraftInterfaceModeStd.HiddenValue = Nothing
        Me.CraftInterfaceModeStd.Location = New System.Drawing.Point(7, 10)
        Me.CraftInterfaceModeStd.Name = "CraftInterfaceModeStd"
        Me.CraftInterfaceModeStd.SetColor = System.Drawing.Color.Empty
        Me.CraftInterfaceModeStd.SetNoCheck = False
        Me.CraftInterfaceModeStd.SetReadOnly = False
        Me.CraftInterfaceModeStd.Size = New System.Drawing.Size(140, 20)
        Me.CraftInterfaceModeStd.StatusColor = System.Drawing.SystemColors.Window
        Me.CraftInterfaceModeStd.TabIndex = 86
        Me.CraftInterfaceModeStd.Text = "Standard (with NMS)"
        '
        'CraftInterfaceModeRest
        '
        Me.CraftInterfaceModeRest.CausesValidation = False
        Me.CraftInterfaceModeRest.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CraftInterfaceModeRest.HiddenValue = Nothing
        Me.CraftInterfaceModeRest.Location = New System.Drawing.Point(7, 34)
        Me.CraftInterfaceModeRest.Name = "CraftInterfaceModeRest"
        Me.CraftInterfaceModeRest.SetColor = System.Drawing.Color.Empty
        Me.CraftInterfaceModeRest.SetNoCheck = False
        Me.CraftInterfaceModeRest.SetReadOnly = False
        Me.CraftInterfaceModeRest.Size = New System.Drawing.Size(140, 20)
        Me.CraftInterfaceModeRest.StatusColor = System.Drawing.SystemColors.Window
        Me.CraftInterfaceModeRest.TabIndex = 87
        Me.CraftInterfaceModeRest.Text = "Restricted"
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Building)
        Me.grbLocation.Controls.Add(Me.Latitude)
        Me.grbLocation.Controls.Add(Me.lblLatitude)
        Me.grbLocation.Controls.Add(Me.Longitude)
        Me.grbLocation.Controls.Add(Me.lblLongitude)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.lblBuilding)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLocation.Location = New System.Drawing.Point(5, 429)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(554, 40)
        Me.grbLocation.TabIndex = 132
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Building
        '
        Me.Building.BackColor = System.Drawing.SystemColors.Window
        Me.Building.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Building.ForeColor = System.Drawing.Color.Black
        Me.Building.Location = New System.Drawing.Point(334, 13)
        Me.Building.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Building.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Building.Name = "Building"
        Me.Building.Size = New System.Drawing.Size(43, 21)
        Me.Building.TabIndex = 94
        Me.Building.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Building.valrevexDpMax = 64
        Me.Building.valrevexDpMin = 1
        Me.Building.valrevexDpName = "Building"
        Me.Building.valrevexGrpIndex = 1
        '
        'Latitude
        '
        Me.Latitude.BackColor = System.Drawing.SystemColors.Window
        Me.Latitude.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Latitude.ForeColor = System.Drawing.Color.Black
        Me.Latitude.FormatToType = valrevexTextBox.FormatType.None
        Me.Latitude.Location = New System.Drawing.Point(59, 14)
        Me.Latitude.MaxLength = 11
        Me.Latitude.Name = "Latitude"
        Me.Latitude.Size = New System.Drawing.Size(78, 20)
        Me.Latitude.TabIndex = 92
        Me.Latitude.valrevexDisableText = False
        Me.Latitude.valrevexDpName = "Latitude"
        Me.Latitude.valrevexGrpIndex = 1
        '
        'lblLatitude
        '
        Me.lblLatitude.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitude.Location = New System.Drawing.Point(6, 13)
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.Size = New System.Drawing.Size(75, 21)
        Me.lblLatitude.TabIndex = 91
        Me.lblLatitude.Text = "Latitude"
        Me.lblLatitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLatitude.valrevexDpName = "Latitude"
        Me.lblLatitude.valrevexGrpIndex = 1
        '
        'Longitude
        '
        Me.Longitude.BackColor = System.Drawing.SystemColors.Window
        Me.Longitude.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Longitude.ForeColor = System.Drawing.Color.Black
        Me.Longitude.FormatToType = valrevexTextBox.FormatType.None
        Me.Longitude.Location = New System.Drawing.Point(205, 14)
        Me.Longitude.MaxLength = 11
        Me.Longitude.Name = "Longitude"
        Me.Longitude.Size = New System.Drawing.Size(78, 20)
        Me.Longitude.TabIndex = 90
        Me.Longitude.valrevexDisableText = False
        Me.Longitude.valrevexDpName = "Longitude"
        Me.Longitude.valrevexGrpIndex = 1
        '
        'lblLongitude
        '
        Me.lblLongitude.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitude.Location = New System.Drawing.Point(143, 13)
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.Size = New System.Drawing.Size(75, 21)
        Me.lblLongitude.TabIndex = 89
        Me.lblLongitude.Text = "Longitude"
        Me.lblLongitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLongitude.valrevexDpName = "Longitude"
        Me.lblLongitude.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(502, 13)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(43, 21)
        Me.Shelf.TabIndex = 98
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(418, 13)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(43, 21)
        Me.Rack.TabIndex = 96
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblBuilding
        '
        Me.lblBuilding.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuilding.Location = New System.Drawing.Point(288, 13)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.Size = New System.Drawing.Size(67, 21)
        Me.lblBuilding.TabIndex = 93
        Me.lblBuilding.Text = "Building"
        Me.lblBuilding.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBuilding.valrevexDpName = "Building"
        Me.lblBuilding.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(386, 13)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(36, 21)
        Me.lblRack.TabIndex = 95
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(468, 13)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(36, 21)
        Me.lblShelf.TabIndex = 97
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'grbInputContacts
        '
        Me.grbInputContacts.Controls.Add(Me.ACOButton1)
        Me.grbInputContacts.Controls.Add(Me.ACOButton4)
        Me.grbInputContacts.Controls.Add(Me.ACOButton2)
        Me.grbInputContacts.Controls.Add(Me.ACOButton3)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert4)
        Me.grbInputContacts.Controls.Add(Me.Invert4)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState4)
        Me.grbInputContacts.Controls.Add(Me.ExtInput4)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact4)
        Me.grbInputContacts.Controls.Add(Me.Alias4)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert3)
        Me.grbInputContacts.Controls.Add(Me.Invert3)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState3)
        Me.grbInputContacts.Controls.Add(Me.ExtInput3)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact3)
        Me.grbInputContacts.Controls.Add(Me.Alias3)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert2)
        Me.grbInputContacts.Controls.Add(Me.Invert2)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState2)
        Me.grbInputContacts.Controls.Add(Me.ExtInput2)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact2)
        Me.grbInputContacts.Controls.Add(Me.Alias2)
        Me.grbInputContacts.Controls.Add(Me.lblInvert)
        Me.grbInputContacts.Controls.Add(Me.lblNMSAlert)
        Me.grbInputContacts.Controls.Add(Me.lblExtInput)
        Me.grbInputContacts.Controls.Add(Me.lblAlias)
        Me.grbInputContacts.Controls.Add(Me.NMSAlert1)
        Me.grbInputContacts.Controls.Add(Me.Invert1)
        Me.grbInputContacts.Controls.Add(Me.DeclaredState1)
        Me.grbInputContacts.Controls.Add(Me.ExtInput1)
        Me.grbInputContacts.Controls.Add(Me.lblInputContact1)
        Me.grbInputContacts.Controls.Add(Me.Alias1)
        Me.grbInputContacts.Controls.Add(Me.lblDeclaredState)
        Me.grbInputContacts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbInputContacts.Location = New System.Drawing.Point(5, 279)
        Me.grbInputContacts.Name = "grbInputContacts"
        Me.grbInputContacts.Size = New System.Drawing.Size(377, 144)
        Me.grbInputContacts.TabIndex = 45
        Me.grbInputContacts.TabStop = False
        Me.grbInputContacts.Text = "Input Contacts"
        '
        'ACOButton1
        '
        Me.ACOButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton1.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton1.ForeColor = System.Drawing.Color.Black
        Me.ACOButton1.Location = New System.Drawing.Point(333, 45)
        Me.ACOButton1.Name = "ACOButton1"
        Me.ACOButton1.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton1.TabIndex = 135
        Me.ACOButton1.Text = "ACO"
        Me.ACOButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton1.UseVisualStyleBackColor = False
        Me.ACOButton1.valrevexDisableBackColor = True
        Me.ACOButton1.valrevexDisableText = True
        Me.ACOButton1.valrevexDpName = "ACO"
        Me.ACOButton1.valrevexGrpIndex = 1
        Me.ACOButton1.Visible = False
        '
        'ACOButton4
        '
        Me.ACOButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton4.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton4.ForeColor = System.Drawing.Color.Black
        Me.ACOButton4.Location = New System.Drawing.Point(333, 116)
        Me.ACOButton4.Name = "ACOButton4"
        Me.ACOButton4.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton4.TabIndex = 135
        Me.ACOButton4.Text = "ACO"
        Me.ACOButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton4.UseVisualStyleBackColor = False
        Me.ACOButton4.valrevexDisableBackColor = True
        Me.ACOButton4.valrevexDisableText = True
        Me.ACOButton4.valrevexDpArrayIndex = 3
        Me.ACOButton4.valrevexDpName = "ACO"
        Me.ACOButton4.valrevexGrpIndex = 1
        Me.ACOButton4.Visible = False
        '
        'ACOButton2
        '
        Me.ACOButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton2.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton2.ForeColor = System.Drawing.Color.Black
        Me.ACOButton2.Location = New System.Drawing.Point(333, 68)
        Me.ACOButton2.Name = "ACOButton2"
        Me.ACOButton2.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton2.TabIndex = 135
        Me.ACOButton2.Text = "ACO"
        Me.ACOButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton2.UseVisualStyleBackColor = False
        Me.ACOButton2.valrevexDisableBackColor = True
        Me.ACOButton2.valrevexDisableText = True
        Me.ACOButton2.valrevexDpArrayIndex = 1
        Me.ACOButton2.valrevexDpName = "ACO"
        Me.ACOButton2.valrevexGrpIndex = 1
        Me.ACOButton2.Visible = False
        '
        'ACOButton3
        '
        Me.ACOButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ACOButton3.BackColor = System.Drawing.SystemColors.Control
        Me.ACOButton3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACOButton3.ForeColor = System.Drawing.Color.Black
        Me.ACOButton3.Location = New System.Drawing.Point(333, 92)
        Me.ACOButton3.Name = "ACOButton3"
        Me.ACOButton3.Size = New System.Drawing.Size(38, 20)
        Me.ACOButton3.TabIndex = 135
        Me.ACOButton3.Text = "ACO"
        Me.ACOButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ACOButton3.UseVisualStyleBackColor = False
        Me.ACOButton3.valrevexDisableBackColor = True
        Me.ACOButton3.valrevexDisableText = True
        Me.ACOButton3.valrevexDpArrayIndex = 2
        Me.ACOButton3.valrevexDpName = "ACO"
        Me.ACOButton3.valrevexGrpIndex = 1
        Me.ACOButton3.Visible = False
        '
        'NMSAlert4
        '
        Me.NMSAlert4.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert4.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert4.Location = New System.Drawing.Point(309, 116)
        Me.NMSAlert4.Name = "NMSAlert4"
        Me.NMSAlert4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert4.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert4.TabIndex = 85
        Me.NMSAlert4.UseVisualStyleBackColor = False
        Me.NMSAlert4.valrevexDisableBackColor = False
        Me.NMSAlert4.valrevexDisableText = False
        Me.NMSAlert4.valrevexDpArrayIndex = 3
        Me.NMSAlert4.valrevexDpName = "NMS Alert"
        Me.NMSAlert4.valrevexGrpIndex = 1
        '
        'Invert4
        '
        Me.Invert4.BackColor = System.Drawing.SystemColors.Window
        Me.Invert4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert4.ForeColor = System.Drawing.Color.Black
        Me.Invert4.Location = New System.Drawing.Point(205, 116)
        Me.Invert4.Name = "Invert4"
        Me.Invert4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert4.Size = New System.Drawing.Size(21, 20)
        Me.Invert4.TabIndex = 83
        Me.Invert4.UseVisualStyleBackColor = False
        Me.Invert4.valrevexDisableBackColor = False
        Me.Invert4.valrevexDisableText = False
        Me.Invert4.valrevexDpArrayIndex = 3
        Me.Invert4.valrevexDpName = "Invert"
        Me.Invert4.valrevexGrpIndex = 1
        '
        'DeclaredState4
        '
        Me.DeclaredState4.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState4.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState4.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState4.Location = New System.Drawing.Point(234, 116)
        Me.DeclaredState4.Name = "DeclaredState4"
        Me.DeclaredState4.Size = New System.Drawing.Size(60, 20)
        Me.DeclaredState4.TabIndex = 84
        Me.DeclaredState4.Text = "-"
        Me.DeclaredState4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState4.valrevexDisableBackColor = False
        Me.DeclaredState4.valrevexDisableText = False
        Me.DeclaredState4.valrevexDpArrayIndex = 3
        Me.DeclaredState4.valrevexDpName = "Declared State"
        Me.DeclaredState4.valrevexGrpIndex = 1
        '
        'ExtInput4
        '
        Me.ExtInput4.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput4.ForeColor = System.Drawing.Color.Black
        Me.ExtInput4.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput4.Location = New System.Drawing.Point(130, 116)
        Me.ExtInput4.Name = "ExtInput4"
        Me.ExtInput4.Size = New System.Drawing.Size(58, 20)
        Me.ExtInput4.TabIndex = 82
        Me.ExtInput4.Text = "-"
        Me.ExtInput4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput4.valrevexDisableBackColor = False
        Me.ExtInput4.valrevexDisableText = False
        Me.ExtInput4.valrevexDpArrayIndex = 3
        Me.ExtInput4.valrevexDpName = "External Input"
        Me.ExtInput4.valrevexGrpIndex = 1
        '
        'lblInputContact4
        '
        Me.lblInputContact4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact4.Location = New System.Drawing.Point(5, 116)
        Me.lblInputContact4.Name = "lblInputContact4"
        Me.lblInputContact4.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact4.TabIndex = 80
        Me.lblInputContact4.Text = "#4"
        Me.lblInputContact4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias4
        '
        Me.Alias4.BackColor = System.Drawing.SystemColors.Window
        Me.Alias4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias4.ForeColor = System.Drawing.Color.Black
        Me.Alias4.FormatToType = valrevexTextBox.FormatType.None
        Me.Alias4.Location = New System.Drawing.Point(31, 116)
        Me.Alias4.MaxLength = 20
        Me.Alias4.Name = "Alias4"
        Me.Alias4.Size = New System.Drawing.Size(92, 20)
        Me.Alias4.TabIndex = 81
        Me.Alias4.valrevexDisableText = False
        Me.Alias4.valrevexDpArrayIndex = 3
        Me.Alias4.valrevexDpName = "Input Contact Alias"
        Me.Alias4.valrevexGrpIndex = 1
        '
        'NMSAlert3
        '
        Me.NMSAlert3.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert3.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert3.Location = New System.Drawing.Point(309, 92)
        Me.NMSAlert3.Name = "NMSAlert3"
        Me.NMSAlert3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert3.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert3.TabIndex = 79
        Me.NMSAlert3.UseVisualStyleBackColor = False
        Me.NMSAlert3.valrevexDisableBackColor = False
        Me.NMSAlert3.valrevexDisableText = False
        Me.NMSAlert3.valrevexDpArrayIndex = 2
        Me.NMSAlert3.valrevexDpName = "NMS Alert"
        Me.NMSAlert3.valrevexGrpIndex = 1
        '
        'Invert3
        '
        Me.Invert3.BackColor = System.Drawing.SystemColors.Window
        Me.Invert3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert3.ForeColor = System.Drawing.Color.Black
        Me.Invert3.Location = New System.Drawing.Point(205, 92)
        Me.Invert3.Name = "Invert3"
        Me.Invert3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert3.Size = New System.Drawing.Size(21, 20)
        Me.Invert3.TabIndex = 77
        Me.Invert3.UseVisualStyleBackColor = False
        Me.Invert3.valrevexDisableBackColor = False
        Me.Invert3.valrevexDisableText = False
        Me.Invert3.valrevexDpArrayIndex = 2
        Me.Invert3.valrevexDpName = "Invert"
        Me.Invert3.valrevexGrpIndex = 1
        '
        'DeclaredState3
        '
        Me.DeclaredState3.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState3.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState3.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState3.Location = New System.Drawing.Point(234, 92)
        Me.DeclaredState3.Name = "DeclaredState3"
        Me.DeclaredState3.Size = New System.Drawing.Size(60, 20)
        Me.DeclaredState3.TabIndex = 78
        Me.DeclaredState3.Text = "-"
        Me.DeclaredState3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState3.valrevexDisableBackColor = False
        Me.DeclaredState3.valrevexDisableText = False
        Me.DeclaredState3.valrevexDpArrayIndex = 2
        Me.DeclaredState3.valrevexDpName = "Declared State"
        Me.DeclaredState3.valrevexGrpIndex = 1
        '
        'ExtInput3
        '
        Me.ExtInput3.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput3.ForeColor = System.Drawing.Color.Black
        Me.ExtInput3.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput3.Location = New System.Drawing.Point(130, 92)
        Me.ExtInput3.Name = "ExtInput3"
        Me.ExtInput3.Size = New System.Drawing.Size(58, 20)
        Me.ExtInput3.TabIndex = 76
        Me.ExtInput3.Text = "-"
        Me.ExtInput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput3.valrevexDisableBackColor = False
        Me.ExtInput3.valrevexDisableText = False
        Me.ExtInput3.valrevexDpArrayIndex = 2
        Me.ExtInput3.valrevexDpName = "External Input"
        Me.ExtInput3.valrevexGrpIndex = 1
        '
        'lblInputContact3
        '
        Me.lblInputContact3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact3.Location = New System.Drawing.Point(5, 92)
        Me.lblInputContact3.Name = "lblInputContact3"
        Me.lblInputContact3.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact3.TabIndex = 74
        Me.lblInputContact3.Text = "#3"
        Me.lblInputContact3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias3
        '
        Me.Alias3.BackColor = System.Drawing.SystemColors.Window
        Me.Alias3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias3.ForeColor = System.Drawing.Color.Black
        Me.Alias3.FormatToType = valrevexTextBox.FormatType.None
        Me.Alias3.Location = New System.Drawing.Point(31, 92)
        Me.Alias3.MaxLength = 20
        Me.Alias3.Name = "Alias3"
        Me.Alias3.Size = New System.Drawing.Size(92, 20)
        Me.Alias3.TabIndex = 75
        Me.Alias3.valrevexDisableText = False
        Me.Alias3.valrevexDpArrayIndex = 2
        Me.Alias3.valrevexDpName = "Input Contact Alias"
        Me.Alias3.valrevexGrpIndex = 1
        '
        'NMSAlert2
        '
        Me.NMSAlert2.BackColor = System.Drawing.SystemColors.Window
        Me.NMSAlert2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NMSAlert2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NMSAlert2.ForeColor = System.Drawing.Color.Black
        Me.NMSAlert2.Location = New System.Drawing.Point(309, 68)
        Me.NMSAlert2.Name = "NMSAlert2"
        Me.NMSAlert2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NMSAlert2.Size = New System.Drawing.Size(21, 20)
        Me.NMSAlert2.TabIndex = 73
        Me.NMSAlert2.UseVisualStyleBackColor = False
        Me.NMSAlert2.valrevexDisableBackColor = False
        Me.NMSAlert2.valrevexDisableText = False
        Me.NMSAlert2.valrevexDpArrayIndex = 1
        Me.NMSAlert2.valrevexDpName = "NMS Alert"
        Me.NMSAlert2.valrevexGrpIndex = 1
        '
        'Invert2
        '
        Me.Invert2.BackColor = System.Drawing.SystemColors.Window
        Me.Invert2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Invert2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invert2.ForeColor = System.Drawing.Color.Black
        Me.Invert2.Location = New System.Drawing.Point(205, 68)
        Me.Invert2.Name = "Invert2"
        Me.Invert2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invert2.Size = New System.Drawing.Size(21, 20)
        Me.Invert2.TabIndex = 71
        Me.Invert2.UseVisualStyleBackColor = False
        Me.Invert2.valrevexDisableBackColor = False
        Me.Invert2.valrevexDisableText = False
        Me.Invert2.valrevexDpArrayIndex = 1
        Me.Invert2.valrevexDpName = "Invert"
        Me.Invert2.valrevexGrpIndex = 1
        '
        'DeclaredState2
        '
        Me.DeclaredState2.BackColor = System.Drawing.SystemColors.Control
        Me.DeclaredState2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DeclaredState2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclaredState2.ForeColor = System.Drawing.Color.Black
        Me.DeclaredState2.FormatToType = valrevexLabel.FormatType.None
        Me.DeclaredState2.Location = New System.Drawing.Point(234, 68)
        Me.DeclaredState2.Name = "DeclaredState2"
        Me.DeclaredState2.Size = New System.Drawing.Size(60, 20)
        Me.DeclaredState2.TabIndex = 72
        Me.DeclaredState2.Text = "-"
        Me.DeclaredState2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeclaredState2.valrevexDisableBackColor = False
        Me.DeclaredState2.valrevexDisableText = False
        Me.DeclaredState2.valrevexDpArrayIndex = 1
        Me.DeclaredState2.valrevexDpName = "Declared State"
        Me.DeclaredState2.valrevexGrpIndex = 1
        '
        'ExtInput2
        '
        Me.ExtInput2.BackColor = System.Drawing.SystemColors.Control
        Me.ExtInput2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtInput2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtInput2.ForeColor = System.Drawing.Color.Black
        Me.ExtInput2.FormatToType = valrevexLabel.FormatType.None
        Me.ExtInput2.Location = New System.Drawing.Point(130, 68)
        Me.ExtInput2.Name = "ExtInput2"
        Me.ExtInput2.Size = New System.Drawing.Size(58, 20)
        Me.ExtInput2.TabIndex = 70
        Me.ExtInput2.Text = "-"
        Me.ExtInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtInput2.valrevexDisableBackColor = False
        Me.ExtInput2.valrevexDisableText = False
        Me.ExtInput2.valrevexDpArrayIndex = 1
        Me.ExtInput2.valrevexDpName = "External Input"
        Me.ExtInput2.valrevexGrpIndex = 1
        '
        'lblInputContact2
        '
        Me.lblInputContact2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputContact2.Location = New System.Drawing.Point(5, 68)
        Me.lblInputContact2.Name = "lblInputContact2"
        Me.lblInputContact2.Size = New System.Drawing.Size(26, 20)
        Me.lblInputContact2.TabIndex = 68
        Me.lblInputContact2.Text = "#2"
        Me.lblInputContact2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alias2
        '
        Me.Alias2.BackColor = System.Drawing.SystemColors.Window
        Me.Alias2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alias2.ForeColor = System.Drawing.Color.Black
        Me.Alias2.FormatToType = valrevexTextBox.FormatType.None
        Me.Alias2.Location = New System.Drawing.Point(31, 68)
        Me.Alias2.MaxLength = 20
        Me.Alias2.Name = "Alias2"
        Me.Alias2.Size = New System.Drawing.Size(92, 20)
        Me.Alias2.TabIndex = 69
        Me.Alias2.valrevexDisableText = False
        Me.Alias2.valrevexDpArrayIndex = 1
        Me.Alias2.valrevexDpName = "Input Contact Alias"
        Me.Alias2.valrevexGrpIndex = 1
        '
        'lblInvert
        '
        Me.lblInvert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvert.Location = New System.Drawing.Point(185, 25)
        Me.lblInvert.Name = "lblInvert"
        Me.lblInvert.Size = New System.Drawing.Size(51, 16)
        Me.lblInvert.TabIndex = 134
        Me.lblInvert.Text = "Invert"
        Me.lblInvert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInvert.valrevexDpName = "Invert"
        Me.lblInvert.valrevexGrpIndex = 1
        '
    End Sub
#End Region

End Class
