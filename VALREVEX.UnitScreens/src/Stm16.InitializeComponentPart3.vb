Partial Class Stm16
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.LaserCurrent.Location = New System.Drawing.Point(140, 82)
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
        Me.OpticRcvLevel.FormatToType = valrevexLabel.FormatType.Int
        Me.OpticRcvLevel.Location = New System.Drawing.Point(140, 16)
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
        Me.lblOpticRcvLevel.Location = New System.Drawing.Point(7, 16)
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
        Me.lblLaserCurrent.Location = New System.Drawing.Point(7, 82)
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
        Me.lblOpticLevelFail.Location = New System.Drawing.Point(7, 60)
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
        Me.lblOpticLevelAlm.Location = New System.Drawing.Point(7, 38)
        Me.lblOpticLevelAlm.Name = "lblOpticLevelAlm"
        Me.lblOpticLevelAlm.Size = New System.Drawing.Size(137, 21)
        Me.lblOpticLevelAlm.TabIndex = 5
        Me.lblOpticLevelAlm.Text = "Optic Level Alert @"
        Me.lblOpticLevelAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelAlm.valrevexDpName = "OpticLevelAlarmAt"
        Me.lblOpticLevelAlm.valrevexGrpIndex = 1
        '
        'tabVC4
        '
        Me.tabVC4.BackColor = System.Drawing.SystemColors.Control
        Me.tabVC4.Controls.Add(Me.VC4TabControl)
        Me.tabVC4.Location = New System.Drawing.Point(4, 22)
        Me.tabVC4.Name = "tabVC4"
        Me.tabVC4.Size = New System.Drawing.Size(634, 534)
        Me.tabVC4.TabIndex = 3
        Me.tabVC4.Text = "VC-4"
        Me.tabVC4.ToolTipText = "VC-4 Information"
        '
        'VC4TabControl
        '
        Me.VC4TabControl.Controls.Add(Me.tabVC4_1)
        Me.VC4TabControl.Controls.Add(Me.tabVC4_2)
        Me.VC4TabControl.Controls.Add(Me.tabVC4_3)
        Me.VC4TabControl.Controls.Add(Me.tabVC4_4)
        Me.VC4TabControl.Location = New System.Drawing.Point(0, 8)
        Me.VC4TabControl.Name = "VC4TabControl"
        Me.VC4TabControl.SelectedIndex = 0
        Me.VC4TabControl.Size = New System.Drawing.Size(631, 500)
        Me.VC4TabControl.TabIndex = 0
        '
        'tabVC4_1
        '
        Me.tabVC4_1.BackColor = System.Drawing.SystemColors.Control
        Me.tabVC4_1.Controls.Add(Me.Vc4Container1)
        Me.tabVC4_1.Location = New System.Drawing.Point(4, 23)
        Me.tabVC4_1.Name = "tabVC4_1"
        Me.tabVC4_1.Size = New System.Drawing.Size(623, 473)
        Me.tabVC4_1.TabIndex = 0
        Me.tabVC4_1.Text = "AUG-4 # 1"
        '
        'Vc4Container1
        '
        Me.Vc4Container1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Vc4Container1.Location = New System.Drawing.Point(1, 3)
        Me.Vc4Container1.Name = "Vc4Container1"
        Me.Vc4Container1.Size = New System.Drawing.Size(617, 457)
        Me.Vc4Container1.TabIndex = 0
        Me.Vc4Container1.valrevexForceAISDpName = "Vc4ForceAis"
        Me.Vc4Container1.valrevexLoopbackDpName = "Vc4Loopback"
        Me.Vc4Container1.valrevexStatusDpName = "Vc4Status1"
        Me.Vc4Container1.valrevexTug3IsBulk = False
        Me.Vc4Container1.valrevexTug3TypeDpName = "Tug3Type1"
        Me.Vc4Container1.valrevexVc4Type2To4DpName = "Vc4Type2to4"
        '
        'tabVC4_2
        '
        Me.tabVC4_2.BackColor = System.Drawing.SystemColors.Control
        Me.tabVC4_2.Controls.Add(Me.Vc4Container2)
        Me.tabVC4_2.Location = New System.Drawing.Point(4, 23)
        Me.tabVC4_2.Name = "tabVC4_2"
        Me.tabVC4_2.Size = New System.Drawing.Size(623, 473)
        Me.tabVC4_2.TabIndex = 1
        Me.tabVC4_2.Text = "AUG-4 # 2"
        '
        'Vc4Container2
        '
        Me.Vc4Container2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Vc4Container2.Location = New System.Drawing.Point(1, 3)
        Me.Vc4Container2.Name = "Vc4Container2"
        Me.Vc4Container2.Size = New System.Drawing.Size(617, 457)
        Me.Vc4Container2.TabIndex = 1
        Me.Vc4Container2.valrevexAugTabIndex = 1
        Me.Vc4Container2.valrevexForceAISDpName = "Vc4ForceAis"
        Me.Vc4Container2.valrevexLoopbackDpName = "Vc4Loopback"
        Me.Vc4Container2.valrevexStatusDpName = "Vc4Status2"
        Me.Vc4Container2.valrevexTug3IsBulk = True
        Me.Vc4Container2.valrevexTug3TypeDpName = "Tug3Type13to48"
        Me.Vc4Container2.valrevexVc4Type2To4DpName = "Vc4Type6to8"
        '
        'tabVC4_3
        '
        Me.tabVC4_3.BackColor = System.Drawing.SystemColors.Control
        Me.tabVC4_3.Controls.Add(Me.Vc4Container3)
        Me.tabVC4_3.Location = New System.Drawing.Point(4, 23)
        Me.tabVC4_3.Name = "tabVC4_3"
        Me.tabVC4_3.Size = New System.Drawing.Size(623, 473)
        Me.tabVC4_3.TabIndex = 2
        Me.tabVC4_3.Text = "AUG-4 # 3"
        '
        'Vc4Container3
        '
        Me.Vc4Container3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Vc4Container3.Location = New System.Drawing.Point(1, 3)
        Me.Vc4Container3.Name = "Vc4Container3"
        Me.Vc4Container3.Size = New System.Drawing.Size(617, 457)
        Me.Vc4Container3.TabIndex = 1
        Me.Vc4Container3.valrevexAugTabIndex = 2
        Me.Vc4Container3.valrevexForceAISDpName = "Vc4ForceAis"
        Me.Vc4Container3.valrevexLoopbackDpName = "Vc4Loopback"
        Me.Vc4Container3.valrevexStatusDpName = "Vc4Status3"
        Me.Vc4Container3.valrevexTug3IsBulk = True
        Me.Vc4Container3.valrevexTug3TypeDpName = "Tug3Type13to48"
        Me.Vc4Container3.valrevexVc4Type2To4DpName = "Vc4Type10to12"
        '
        'tabVC4_4
        '
        Me.tabVC4_4.BackColor = System.Drawing.SystemColors.Control
        Me.tabVC4_4.Controls.Add(Me.Vc4Container4)
        Me.tabVC4_4.Location = New System.Drawing.Point(4, 23)
        Me.tabVC4_4.Name = "tabVC4_4"
        Me.tabVC4_4.Size = New System.Drawing.Size(623, 473)
        Me.tabVC4_4.TabIndex = 3
        Me.tabVC4_4.Text = "AUG-4 # 4"
        '
        'Vc4Container4
        '
        Me.Vc4Container4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Vc4Container4.Location = New System.Drawing.Point(1, 3)
        Me.Vc4Container4.Name = "Vc4Container4"
        Me.Vc4Container4.Size = New System.Drawing.Size(617, 457)
        Me.Vc4Container4.TabIndex = 1
        Me.Vc4Container4.valrevexAugTabIndex = 3
        Me.Vc4Container4.valrevexForceAISDpName = "Vc4ForceAis"
        Me.Vc4Container4.valrevexLoopbackDpName = "Vc4Loopback"
        Me.Vc4Container4.valrevexStatusDpName = "Vc4Status4"
        Me.Vc4Container4.valrevexTug3IsBulk = True
        Me.Vc4Container4.valrevexTug3TypeDpName = "Tug3Type13to48"
        Me.Vc4Container4.valrevexVc4Type2To4DpName = "Vc4Type14to16"
        '
        'TabTsi
        '
        Me.TabTsi.BackColor = System.Drawing.SystemColors.Control
        Me.TabTsi.Controls.Add(Me.NMSMain)
        Me.TabTsi.Controls.Add(Me.TsiMain)
        Me.TabTsi.Controls.Add(Me.lblPortX)
        Me.TabTsi.Controls.Add(Me.lblCbwE)
        Me.TabTsi.Controls.Add(Me.lblCbwD)
        Me.TabTsi.Controls.Add(Me.lblCbwC)
        Me.TabTsi.Controls.Add(Me.lblCbwB)
        Me.TabTsi.Controls.Add(Me.lblCbwA)
        Me.TabTsi.Controls.Add(Me.CbwStatusE)
        Me.TabTsi.Controls.Add(Me.CbwStatusD)
        Me.TabTsi.Controls.Add(Me.CbwStatusC)
        Me.TabTsi.Controls.Add(Me.CbwStatusB)
        Me.TabTsi.Controls.Add(Me.CbwStatusA)
        Me.TabTsi.Location = New System.Drawing.Point(4, 22)
        Me.TabTsi.Name = "TabTsi"
        Me.TabTsi.Size = New System.Drawing.Size(634, 534)
        Me.TabTsi.TabIndex = 6
        Me.TabTsi.Text = "Cross-Connect"
        Me.TabTsi.ToolTipText = "OC-12 Port Assignments"
        '
        'NMSMain
        '
        Me.NMSMain.Location = New System.Drawing.Point(174, 437)
        Me.NMSMain.Name = "NMSMain"
        Me.NMSMain.Size = New System.Drawing.Size(266, 55)
        Me.NMSMain.TabIndex = 174
        Me.NMSMain.valrevexCheckboxBackColor = System.Drawing.SystemColors.Control
        Me.NMSMain.valrevexDpName = "NmsMode"
        Me.NMSMain.valrevexGrpIndex = 2
        Me.NMSMain.valrevexUnitType = valrevexStm4Nms.NmsUnitType.STM16
        '
        'TsiMain
        '
        Me.TsiMain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TsiMain.Location = New System.Drawing.Point(19, 43)
        Me.TsiMain.Name = "TsiMain"
        Me.TsiMain.Size = New System.Drawing.Size(538, 368)
        Me.TsiMain.TabIndex = 173
        Me.TsiMain.valrevexCbwModeGrpIndex = 7
        Me.TsiMain.valrevexConfigTab = Global.VALREVEX.valrevexTuPortStm16.ConfigTabs.VC12
        Me.TsiMain.valrevexSlotGrpIndex = 2
        Me.TsiMain.valrevexTuPortGrpIndex = 7
        '
        'lblPortX
        '
        Me.lblPortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortX.Location = New System.Drawing.Point(18, 6)
        Me.lblPortX.Name = "lblPortX"
        Me.lblPortX.Size = New System.Drawing.Size(59, 11)
        Me.lblPortX.TabIndex = 161
        Me.lblPortX.Text = "Port-X"
        Me.lblPortX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwE
        '
        Me.lblCbwE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwE.Location = New System.Drawing.Point(458, 6)
        Me.lblCbwE.Name = "lblCbwE"
        Me.lblCbwE.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwE.TabIndex = 166
        Me.lblCbwE.Text = "CBW-E"
        Me.lblCbwE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwD
        '
        Me.lblCbwD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwD.Location = New System.Drawing.Point(362, 6)
        Me.lblCbwD.Name = "lblCbwD"
        Me.lblCbwD.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwD.TabIndex = 165
        Me.lblCbwD.Text = "CBW-D"
        Me.lblCbwD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwC
        '
        Me.lblCbwC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwC.Location = New System.Drawing.Point(268, 6)
        Me.lblCbwC.Name = "lblCbwC"
        Me.lblCbwC.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwC.TabIndex = 164
        Me.lblCbwC.Text = "CBW-C"
        Me.lblCbwC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwB
        '
        Me.lblCbwB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwB.Location = New System.Drawing.Point(173, 6)
        Me.lblCbwB.Name = "lblCbwB"
        Me.lblCbwB.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwB.TabIndex = 163
        Me.lblCbwB.Text = "CBW-B"
        Me.lblCbwB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCbwA
        '
        Me.lblCbwA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCbwA.Location = New System.Drawing.Point(78, 6)
        Me.lblCbwA.Name = "lblCbwA"
        Me.lblCbwA.Size = New System.Drawing.Size(94, 11)
        Me.lblCbwA.TabIndex = 162
        Me.lblCbwA.Text = "CBW-A"
        Me.lblCbwA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbwStatusE
        '
        Me.CbwStatusE.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusE.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusE.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusE.Location = New System.Drawing.Point(459, 21)
        Me.CbwStatusE.Name = "CbwStatusE"
        Me.CbwStatusE.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusE.TabIndex = 172
        Me.CbwStatusE.Text = "-"
        Me.CbwStatusE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusE.valrevexDisableBackColor = False
        Me.CbwStatusE.valrevexDisableText = False
        Me.CbwStatusE.valrevexDpName = "CbwStatusE"
        Me.CbwStatusE.valrevexGrpIndex = 6
        '
        'CbwStatusD
        '
        Me.CbwStatusD.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusD.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusD.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusD.Location = New System.Drawing.Point(364, 21)
        Me.CbwStatusD.Name = "CbwStatusD"
        Me.CbwStatusD.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusD.TabIndex = 171
        Me.CbwStatusD.Text = "-"
        Me.CbwStatusD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusD.valrevexDisableBackColor = False
        Me.CbwStatusD.valrevexDisableText = False
        Me.CbwStatusD.valrevexDpName = "CbwStatusD"
        Me.CbwStatusD.valrevexGrpIndex = 6
        '
        'CbwStatusC
        '
        Me.CbwStatusC.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusC.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusC.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusC.Location = New System.Drawing.Point(269, 21)
        Me.CbwStatusC.Name = "CbwStatusC"
        Me.CbwStatusC.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusC.TabIndex = 170
        Me.CbwStatusC.Text = "-"
        Me.CbwStatusC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusC.valrevexDisableBackColor = False
        Me.CbwStatusC.valrevexDisableText = False
        Me.CbwStatusC.valrevexDpName = "CbwStatusC"
        Me.CbwStatusC.valrevexGrpIndex = 6
        '
        'CbwStatusB
        '
        Me.CbwStatusB.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusB.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusB.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusB.Location = New System.Drawing.Point(174, 21)
        Me.CbwStatusB.Name = "CbwStatusB"
        Me.CbwStatusB.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusB.TabIndex = 169
        Me.CbwStatusB.Text = "-"
        Me.CbwStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusB.valrevexDisableBackColor = False
        Me.CbwStatusB.valrevexDisableText = False
        Me.CbwStatusB.valrevexDpName = "CbwStatusB"
        Me.CbwStatusB.valrevexGrpIndex = 6
        '
        'CbwStatusA
        '
        Me.CbwStatusA.BackColor = System.Drawing.SystemColors.Control
        Me.CbwStatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CbwStatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbwStatusA.ForeColor = System.Drawing.Color.Black
        Me.CbwStatusA.FormatToType = valrevexLabel.FormatType.Int
        Me.CbwStatusA.Location = New System.Drawing.Point(79, 21)
        Me.CbwStatusA.Name = "CbwStatusA"
        Me.CbwStatusA.Size = New System.Drawing.Size(94, 21)
        Me.CbwStatusA.TabIndex = 168
        Me.CbwStatusA.Text = "-"
        Me.CbwStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CbwStatusA.valrevexDisableBackColor = False
        Me.CbwStatusA.valrevexDisableText = False
        Me.CbwStatusA.valrevexDpName = "CbwStatusA"
        Me.CbwStatusA.valrevexGrpIndex = 6
        '
        'TabTifport
        '
        Me.TabTifport.BackColor = System.Drawing.Color.Transparent
        Me.TabTifport.Controls.Add(Me.grpTIFport)
        Me.TabTifport.Location = New System.Drawing.Point(4, 22)
        Me.TabTifport.Name = "TabTifport"
        Me.TabTifport.Size = New System.Drawing.Size(634, 534)
        Me.TabTifport.TabIndex = 7
        Me.TabTifport.Text = "TIFports"
        Me.TabTifport.ToolTipText = "TIFport Assignments for Port-X VTs"
        Me.TabTifport.UseVisualStyleBackColor = True
        '
        'grpTIFport
        '
        Me.grpTIFport.Controls.Add(Me.TifportRate2)
        Me.grpTIFport.Controls.Add(Me.TifportRate3)
        Me.grpTIFport.Controls.Add(Me.TifportRate1)
        Me.grpTIFport.Controls.Add(Me.TIFportMain)
        Me.grpTIFport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTIFport.Location = New System.Drawing.Point(74, 44)
        Me.grpTIFport.Name = "grpTIFport"
        Me.grpTIFport.Size = New System.Drawing.Size(472, 339)
        Me.grpTIFport.TabIndex = 175
        Me.grpTIFport.TabStop = False
        Me.grpTIFport.Text = "TIFport Assignments"
        '
        'TifportRate2
        '
        Me.TifportRate2.BackColor = System.Drawing.SystemColors.Window
        Me.TifportRate2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TifportRate2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TifportRate2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TifportRate2.ForeColor = System.Drawing.Color.Black
        Me.TifportRate2.FormatToType = valrevexComboBox.FormatType.None
        Me.TifportRate2.ItemHeight = 13
        Me.TifportRate2.Location = New System.Drawing.Point(133, 177)
        Me.TifportRate2.Name = "TifportRate2"
        Me.TifportRate2.Size = New System.Drawing.Size(59, 21)
        Me.TifportRate2.TabIndex = 48
        Me.TifportRate2.valrevexDisableText = False
        Me.TifportRate2.valrevexDpAdditionalValue = Nothing
        Me.TifportRate2.valrevexDpArrayIndex = 1
        Me.TifportRate2.valrevexDpMax = 0
        Me.TifportRate2.valrevexDpMin = 0
        Me.TifportRate2.valrevexDpName = "TuTifportRate"
        Me.TifportRate2.valrevexGrpIndex = 2
        '
        'TifportRate3
        '
        Me.TifportRate3.BackColor = System.Drawing.SystemColors.Window
        Me.TifportRate3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TifportRate3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TifportRate3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TifportRate3.ForeColor = System.Drawing.Color.Black
        Me.TifportRate3.FormatToType = valrevexComboBox.FormatType.None
        Me.TifportRate3.ItemHeight = 13
        Me.TifportRate3.Location = New System.Drawing.Point(133, 203)
        Me.TifportRate3.Name = "TifportRate3"
        Me.TifportRate3.Size = New System.Drawing.Size(59, 21)
        Me.TifportRate3.TabIndex = 49
        Me.TifportRate3.valrevexDisableText = False
        Me.TifportRate3.valrevexDpAdditionalValue = Nothing
        Me.TifportRate3.valrevexDpArrayIndex = 2
        Me.TifportRate3.valrevexDpMax = 0
        Me.TifportRate3.valrevexDpMin = 0
        Me.TifportRate3.valrevexDpName = "TuTifportRate"
        Me.TifportRate3.valrevexGrpIndex = 2
        '
        'TifportRate1
        '
        Me.TifportRate1.BackColor = System.Drawing.SystemColors.Window
        Me.TifportRate1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TifportRate1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TifportRate1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TifportRate1.ForeColor = System.Drawing.Color.Black
        Me.TifportRate1.FormatToType = valrevexComboBox.FormatType.None
        Me.TifportRate1.ItemHeight = 13
        Me.TifportRate1.Location = New System.Drawing.Point(133, 151)
        Me.TifportRate1.Name = "TifportRate1"
        Me.TifportRate1.Size = New System.Drawing.Size(59, 21)
        Me.TifportRate1.TabIndex = 47
        Me.TifportRate1.valrevexDisableText = False
        Me.TifportRate1.valrevexDpAdditionalValue = Nothing
        Me.TifportRate1.valrevexDpMax = 0
        Me.TifportRate1.valrevexDpMin = 0
        Me.TifportRate1.valrevexDpName = "TuTifportRate"
        Me.TifportRate1.valrevexGrpIndex = 2
        '
        'TIFportMain
        '
        Me.TIFportMain.Location = New System.Drawing.Point(56, 42)
        Me.TIFportMain.Name = "TIFportMain"
        Me.TIFportMain.Size = New System.Drawing.Size(360, 255)
        Me.TIFportMain.TabIndex = 2
        Me.TIFportMain.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.VC12
        Me.TIFportMain.valrevexDpName = "TuAssign"
        Me.TIFportMain.valrevexGrpIndex = 2
        Me.TIFportMain.valrevexShowNmsTu = False
        Me.TIFportMain.valrevexTifHeader = " Unassigned Port-X TU-1s"
        Me.TIFportMain.valrevexTifPortMode = 7
        Me.TIFportMain.valrevexUnitType = valrevexTIFport.UnitType.STM16
        Me.TIFportMain.vciuseInitDp = True
        '
        'TabTU
        '
        Me.TabTU.BackColor = System.Drawing.Color.Transparent
        Me.TabTU.Controls.Add(Me.grpVTinfo)
        Me.TabTU.Location = New System.Drawing.Point(4, 22)
        Me.TabTU.Name = "TabTU"
        Me.TabTU.Size = New System.Drawing.Size(634, 534)
        Me.TabTU.TabIndex = 4
        Me.TabTU.Text = "TU Status"
        Me.TabTU.ToolTipText = "Port-X TU Information"
        Me.TabTU.UseVisualStyleBackColor = True
        '
        'grpVTinfo
        '
        Me.grpVTinfo.Controls.Add(Me.TuTifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.TuTifPort)
        Me.grpVTinfo.Controls.Add(Me.TuType)
        Me.grpVTinfo.Controls.Add(Me.TuTest)
        Me.grpVTinfo.Controls.Add(Me.TuRdi)
        Me.grpVTinfo.Controls.Add(Me.TuOnline)
        Me.grpVTinfo.Controls.Add(Me.TuStatus)
        Me.grpVTinfo.Controls.Add(Me.lblTuTifPort)
        Me.grpVTinfo.Controls.Add(Me.lblTu)
        Me.grpVTinfo.Controls.Add(Me.ColumnTus)
        Me.grpVTinfo.Controls.Add(Me.lblTuType)
        Me.grpVTinfo.Controls.Add(Me.lblTuTest)
        Me.grpVTinfo.Controls.Add(Me.lblTuRdi)
        Me.grpVTinfo.Controls.Add(Me.lblTuOnline)
        Me.grpVTinfo.Controls.Add(Me.lblTuStatus)
        Me.grpVTinfo.Controls.Add(Me.lblTuTifPortSlot)
        Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVTinfo.Location = New System.Drawing.Point(70, 27)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(501, 388)
        Me.grpVTinfo.TabIndex = 3
        Me.grpVTinfo.TabStop = False
        Me.grpVTinfo.Text = "TU Information for Port-X "
        '
        'TuTifPortSlot
        '
        Me.TuTifPortSlot.BlockMode = False
        Me.TuTifPortSlot.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuTifPortSlot.ColumnHeight = 0
        Me.TuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifPortSlot.ItemHeight = 15
        Me.TuTifPortSlot.Location = New System.Drawing.Point(434, 44)
        Me.TuTifPortSlot.Name = "TuTifPortSlot"
        Me.TuTifPortSlot.NumberOfRows = 21
        Me.TuTifPortSlot.ParentInfo = Nothing
        Me.TuTifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTifPortSlot.Size = New System.Drawing.Size(49, 316)
        Me.TuTifPortSlot.TabIndex = 634
        Me.TuTifPortSlot.valrevexAppendRowNum = True
        Me.TuTifPortSlot.valrevexDpName = "TuTifPortSlot"
        Me.TuTifPortSlot.valrevexGrpIndex = 3
        Me.TuTifPortSlot.valrevexPortIndex = 0
        Me.TuTifPortSlot.valrevexRowNumPrefix = "TU#"
        '
        'TuTifPort
        '
        Me.TuTifPort.BlockMode = False
        Me.TuTifPort.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuTifPort.ColumnHeight = 0
        Me.TuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifPort.ItemHeight = 15
        Me.TuTifPort.Location = New System.Drawing.Point(386, 44)
        Me.TuTifPort.Name = "TuTifPort"
        Me.TuTifPort.NumberOfRows = 21
        Me.TuTifPort.ParentInfo = Nothing
        Me.TuTifPort.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTifPort.Size = New System.Drawing.Size(49, 316)
        Me.TuTifPort.TabIndex = 635
        Me.TuTifPort.valrevexAppendRowNum = True
        Me.TuTifPort.valrevexDpName = "TuTifPort"
        Me.TuTifPort.valrevexGrpIndex = 3
        Me.TuTifPort.valrevexPortIndex = 0
        Me.TuTifPort.valrevexRowNumPrefix = "TU#"
        '
        'TuType
        '
        Me.TuType.BlockMode = False
        Me.TuType.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuType.ColumnHeight = 0
        Me.TuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuType.ItemHeight = 15
        Me.TuType.Location = New System.Drawing.Point(295, 44)
        Me.TuType.Name = "TuType"
        Me.TuType.NumberOfRows = 21
        Me.TuType.ParentInfo = Nothing
        Me.TuType.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuType.Size = New System.Drawing.Size(92, 316)
        Me.TuType.TabIndex = 633
        Me.TuType.valrevexAppendRowNum = True
        Me.TuType.valrevexDpName = "TuType"
        Me.TuType.valrevexGrpIndex = 3
        Me.TuType.valrevexPortIndex = 0
        Me.TuType.valrevexRowNumPrefix = "TU#"
        '
        'TuTest
        '
        Me.TuTest.BlockMode = False
        Me.TuTest.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuTest.ColumnHeight = 0
        Me.TuTest.EnableCustomColors = True
        Me.TuTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTest.ItemHeight = 15
        Me.TuTest.Location = New System.Drawing.Point(246, 44)
        Me.TuTest.Name = "TuTest"
        Me.TuTest.NumberOfRows = 21
        Me.TuTest.ParentInfo = Nothing
        Me.TuTest.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTest.Size = New System.Drawing.Size(50, 316)
        Me.TuTest.TabIndex = 632
        Me.TuTest.valrevexAppendRowNum = True
        Me.TuTest.valrevexDpName = "TuTest"
        Me.TuTest.valrevexGrpIndex = 3
        Me.TuTest.valrevexPortIndex = 0
        Me.TuTest.valrevexRowNumPrefix = "TU#"
        '
        'TuRdi
        '
        Me.TuRdi.BlockMode = False
        Me.TuRdi.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuRdi.ColumnHeight = 0
        Me.TuRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuRdi.ItemHeight = 15
        Me.TuRdi.Location = New System.Drawing.Point(209, 44)
        Me.TuRdi.Name = "TuRdi"
        Me.TuRdi.NumberOfRows = 21
        Me.TuRdi.ParentInfo = Nothing
        Me.TuRdi.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuRdi.Size = New System.Drawing.Size(38, 316)
        Me.TuRdi.TabIndex = 631
        Me.TuRdi.valrevexAppendRowNum = True
        Me.TuRdi.valrevexDpName = "TuRdi"
        Me.TuRdi.valrevexGrpIndex = 3
        Me.TuRdi.valrevexPortIndex = 0
        Me.TuRdi.valrevexRowNumPrefix = "TU#"
        '
        'TuOnline
        '
        Me.TuOnline.BlockMode = False
        Me.TuOnline.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuOnline.ColumnHeight = 0
        Me.TuOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuOnline.ItemHeight = 15
        Me.TuOnline.Location = New System.Drawing.Point(138, 44)
        Me.TuOnline.Name = "TuOnline"
        Me.TuOnline.NumberOfRows = 21
        Me.TuOnline.ParentInfo = Nothing
        Me.TuOnline.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuOnline.Size = New System.Drawing.Size(72, 316)
        Me.TuOnline.TabIndex = 630
        Me.TuOnline.valrevexAppendRowNum = True
        Me.TuOnline.valrevexDpName = "TuOnline"
        Me.TuOnline.valrevexGrpIndex = 3
        Me.TuOnline.valrevexPortIndex = 0
        Me.TuOnline.valrevexRowNumPrefix = "TU#"
        '
        'TuStatus
        '
        Me.TuStatus.BlockMode = False
        Me.TuStatus.CbwMode = Global.VALREVEX.CbwModes.PortModule
        Me.TuStatus.ColumnHeight = 0
        Me.TuStatus.EnableCustomColors = True
        Me.TuStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuStatus.ItemHeight = 15
        Me.TuStatus.Location = New System.Drawing.Point(39, 44)
        Me.TuStatus.Name = "TuStatus"
        Me.TuStatus.NumberOfRows = 21
        Me.TuStatus.ParentInfo = Nothing
        Me.TuStatus.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuStatus.Size = New System.Drawing.Size(100, 316)
        Me.TuStatus.TabIndex = 629
        Me.TuStatus.valrevexAppendRowNum = True
        Me.TuStatus.valrevexDpName = "TuStatus"
        Me.TuStatus.valrevexGrpIndex = 3
        Me.TuStatus.valrevexPortIndex = 0
        Me.TuStatus.valrevexRowNumPrefix = "TU#"
        '
        'lblTuTifPort
        '
        Me.lblTuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTifPort.Location = New System.Drawing.Point(385, 28)
        Me.lblTuTifPort.Name = "lblTuTifPort"
        Me.lblTuTifPort.Size = New System.Drawing.Size(51, 17)
        Me.lblTuTifPort.TabIndex = 641
        Me.lblTuTifPort.Text = "TIFport"
        Me.lblTuTifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTifPort.valrevexDpName = "TuTifPort"
        Me.lblTuTifPort.valrevexGrpIndex = 3
        '
        'lblTu
        '
        Me.lblTu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTu.Location = New System.Drawing.Point(12, 28)
        Me.lblTu.Name = "lblTu"
        Me.lblTu.Size = New System.Drawing.Size(38, 16)
        Me.lblTu.TabIndex = 643
        Me.lblTu.Text = "TU-1"
        Me.lblTu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColumnTus
        '
        Me.ColumnTus.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnTus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnTus.ItemHeight = 15
        Me.ColumnTus.Location = New System.Drawing.Point(14, 44)
        Me.ColumnTus.Name = "ColumnTus"
        Me.ColumnTus.NumberOfRows = 21
        Me.ColumnTus.Prefix = ""
        Me.ColumnTus.Size = New System.Drawing.Size(24, 316)
        Me.ColumnTus.TabIndex = 644
        '
        'lblTuType
        '
        Me.lblTuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuType.Location = New System.Drawing.Point(295, 28)
        Me.lblTuType.Name = "lblTuType"
        Me.lblTuType.Size = New System.Drawing.Size(92, 17)
        Me.lblTuType.TabIndex = 640
        Me.lblTuType.Text = "Unit"
        Me.lblTuType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuType.valrevexDpName = "TuType"
        Me.lblTuType.valrevexGrpIndex = 3
        '
        'lblTuTest
        '
        Me.lblTuTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTest.Location = New System.Drawing.Point(246, 28)
        Me.lblTuTest.Name = "lblTuTest"
        Me.lblTuTest.Size = New System.Drawing.Size(50, 17)
        Me.lblTuTest.TabIndex = 639
        Me.lblTuTest.Text = "Test"
        Me.lblTuTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTest.valrevexDpName = "TuTest"
        Me.lblTuTest.valrevexGrpIndex = 3
        '
        'lblTuRdi
        '
        Me.lblTuRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuRdi.Location = New System.Drawing.Point(209, 28)
        Me.lblTuRdi.Name = "lblTuRdi"
        Me.lblTuRdi.Size = New System.Drawing.Size(38, 17)
        Me.lblTuRdi.TabIndex = 638
        Me.lblTuRdi.Text = "RDI"
        Me.lblTuRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuRdi.valrevexDpName = "TuRdi"
        Me.lblTuRdi.valrevexGrpIndex = 3
        '
        'lblTuOnline
        '
        Me.lblTuOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuOnline.Location = New System.Drawing.Point(138, 28)
        Me.lblTuOnline.Name = "lblTuOnline"
        Me.lblTuOnline.Size = New System.Drawing.Size(72, 17)
        Me.lblTuOnline.TabIndex = 637
        Me.lblTuOnline.Text = "On-Line"
        Me.lblTuOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuOnline.valrevexDpName = "TuOnline"
        Me.lblTuOnline.valrevexGrpIndex = 3
        '
        'lblTuStatus
        '
        Me.lblTuStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuStatus.Location = New System.Drawing.Point(37, 28)
        Me.lblTuStatus.Name = "lblTuStatus"
        Me.lblTuStatus.Size = New System.Drawing.Size(100, 17)
        Me.lblTuStatus.TabIndex = 636
        Me.lblTuStatus.Text = "Status"
        Me.lblTuStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuStatus.valrevexDpName = "TuStatus"
        Me.lblTuStatus.valrevexGrpIndex = 3
        '
        'lblTuTifPortSlot
        '
        Me.lblTuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTifPortSlot.Location = New System.Drawing.Point(434, 28)
        Me.lblTuTifPortSlot.Name = "lblTuTifPortSlot"
        Me.lblTuTifPortSlot.Size = New System.Drawing.Size(49, 17)
        Me.lblTuTifPortSlot.TabIndex = 642
        Me.lblTuTifPortSlot.Text = "Slot"
        Me.lblTuTifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTifPortSlot.valrevexDpName = "TuTifPortSlot"
        Me.lblTuTifPortSlot.valrevexGrpIndex = 3
        '
        'tabError
        '
        Me.tabError.BackColor = System.Drawing.Color.Transparent
        Me.tabError.Controls.Add(Me.grpPathErrors)
        Me.tabError.Location = New System.Drawing.Point(4, 22)
        Me.tabError.Name = "tabError"
        Me.tabError.Size = New System.Drawing.Size(634, 534)
        Me.tabError.TabIndex = 1
        Me.tabError.Text = "Errors"
        Me.tabError.ToolTipText = "Performance Monitoring Information"
        Me.tabError.UseVisualStyleBackColor = True
        '
        'grpPathErrors
        '
        Me.grpPathErrors.Controls.Add(Me.BerPt)
        Me.grpPathErrors.Controls.Add(Me.BypassThreshold)
        Me.grpPathErrors.Controls.Add(Me.lblBypassThreshold)
        Me.grpPathErrors.Controls.Add(Me.StsBypass)
        Me.grpPathErrors.Controls.Add(Me.Sts12)
        Me.grpPathErrors.Controls.Add(Me.Sts11)
        Me.grpPathErrors.Controls.Add(Me.Sts10)
        Me.grpPathErrors.Controls.Add(Me.Sts9)
        Me.grpPathErrors.Controls.Add(Me.Sts8)
        Me.grpPathErrors.Controls.Add(Me.Sts7)
        Me.grpPathErrors.Controls.Add(Me.Sts6)
        Me.grpPathErrors.Controls.Add(Me.Sts5)
        Me.grpPathErrors.Controls.Add(Me.Sts4)
        Me.grpPathErrors.Controls.Add(Me.Sts3)
        Me.grpPathErrors.Controls.Add(Me.Sts2)
        Me.grpPathErrors.Controls.Add(Me.Sts1)
        Me.grpPathErrors.Controls.Add(Me.StsLine)
        Me.grpPathErrors.Controls.Add(Me.StsSection)
        Me.grpPathErrors.Controls.Add(Me.Label22)
        Me.grpPathErrors.Controls.Add(Me.Label25)
        Me.grpPathErrors.Controls.Add(Me.CvLfe)
        Me.grpPathErrors.Controls.Add(Me.BerLfe)
        Me.grpPathErrors.Controls.Add(Me.Label105)
        Me.grpPathErrors.Controls.Add(Me.Label106)
        Me.grpPathErrors.Controls.Add(Me.B3BerThreshold)
        Me.grpPathErrors.Controls.Add(Me.SesP12)
        Me.grpPathErrors.Controls.Add(Me.EsP12)
        Me.grpPathErrors.Controls.Add(Me.CvPfe12)
        Me.grpPathErrors.Controls.Add(Me.BerPfe12)
        Me.grpPathErrors.Controls.Add(Me.CvP12)
        Me.grpPathErrors.Controls.Add(Me.BerP12)
        Me.grpPathErrors.Controls.Add(Me.SesP11)
        Me.grpPathErrors.Controls.Add(Me.EsP11)
        Me.grpPathErrors.Controls.Add(Me.CvPfe11)
        Me.grpPathErrors.Controls.Add(Me.BerPfe11)
        Me.grpPathErrors.Controls.Add(Me.CvP11)
        Me.grpPathErrors.Controls.Add(Me.BerP11)
        Me.grpPathErrors.Controls.Add(Me.SesP10)
        Me.grpPathErrors.Controls.Add(Me.EsP10)
        Me.grpPathErrors.Controls.Add(Me.CvPfe10)
        Me.grpPathErrors.Controls.Add(Me.BerPfe10)
        Me.grpPathErrors.Controls.Add(Me.CvP10)
        Me.grpPathErrors.Controls.Add(Me.BerP10)
        Me.grpPathErrors.Controls.Add(Me.SesP9)
        Me.grpPathErrors.Controls.Add(Me.EsP9)
        Me.grpPathErrors.Controls.Add(Me.CvPfe9)
        Me.grpPathErrors.Controls.Add(Me.BerPfe9)
        Me.grpPathErrors.Controls.Add(Me.CvP9)
        Me.grpPathErrors.Controls.Add(Me.BerP9)
        Me.grpPathErrors.Controls.Add(Me.SesP8)
        Me.grpPathErrors.Controls.Add(Me.EsP8)
        Me.grpPathErrors.Controls.Add(Me.CvPfe8)
        Me.grpPathErrors.Controls.Add(Me.BerPfe8)
        Me.grpPathErrors.Controls.Add(Me.CvP8)
        Me.grpPathErrors.Controls.Add(Me.BerP8)
        Me.grpPathErrors.Controls.Add(Me.SesP7)
        Me.grpPathErrors.Controls.Add(Me.EsP7)
        Me.grpPathErrors.Controls.Add(Me.CvPfe7)
        Me.grpPathErrors.Controls.Add(Me.BerPfe7)
        Me.grpPathErrors.Controls.Add(Me.CvP7)
        Me.grpPathErrors.Controls.Add(Me.BerP7)
        Me.grpPathErrors.Controls.Add(Me.SesP6)
        Me.grpPathErrors.Controls.Add(Me.EsP6)
        Me.grpPathErrors.Controls.Add(Me.CvPfe6)
        Me.grpPathErrors.Controls.Add(Me.BerPfe6)
        Me.grpPathErrors.Controls.Add(Me.CvP6)
        Me.grpPathErrors.Controls.Add(Me.BerP6)
        Me.grpPathErrors.Controls.Add(Me.SesP5)
        Me.grpPathErrors.Controls.Add(Me.EsP5)
        Me.grpPathErrors.Controls.Add(Me.CvPfe5)
        Me.grpPathErrors.Controls.Add(Me.BerPfe5)
    End Sub

End Class
