Imports valrevexButtons


Partial Public Class CDAXold
	Inherits UnitBaseControl

	<DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
		'
		'FramingR
		'
		Me.FramingR.BackColor = System.Drawing.SystemColors.Control
		Me.FramingR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.FramingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FramingR.ForeColor = System.Drawing.Color.Black
		Me.FramingR.FormatToType = valrevexComboBox.FormatType.None
		Me.FramingR.ItemHeight = AlertsGroupIndex
		Me.FramingR.Items.AddRange(New Object() {"ESF", "SF"})
		Me.FramingR.Location = New System.Drawing.Point(213, NumOfRowsT1)
		Me.FramingR.MaxDropDownItems = 15
		Me.FramingR.Name = "FramingR"
		Me.FramingR.Size = New System.Drawing.Size(116, 21)
		Me.FramingR.TabIndex = 565
		Me.FramingR.Text = "-"
		Me.FramingR.ValuesToDiscard = Nothing
		Me.FramingR.ValuesToKeep = Nothing
		Me.FramingR.valrevexDisableText = True
		Me.FramingR.valrevexDpAdditionalValue = Nothing
		Me.FramingR.valrevexDpArrayIndex = 1
		Me.FramingR.valrevexDpMax = 0
		Me.FramingR.valrevexDpMin = 0
		Me.FramingR.valrevexDpName = "Framing"
		Me.FramingR.valrevexGrpIndex = 2
		'
		'FramingP
		'
		Me.FramingP.BackColor = System.Drawing.SystemColors.Control
		Me.FramingP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.FramingP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FramingP.ForeColor = System.Drawing.Color.Black
		Me.FramingP.FormatToType = valrevexComboBox.FormatType.None
		Me.FramingP.ItemHeight = AlertsGroupIndex
		Me.FramingP.Items.AddRange(New Object() {"ESF", "SF"})
		Me.FramingP.Location = New System.Drawing.Point(447, NumOfRowsT1)
		Me.FramingP.MaxDropDownItems = 15
		Me.FramingP.Name = "FramingP"
		Me.FramingP.Size = New System.Drawing.Size(116, 21)
		Me.FramingP.TabIndex = 567
		Me.FramingP.Text = "-"
		Me.FramingP.ValuesToDiscard = Nothing
		Me.FramingP.ValuesToKeep = Nothing
		Me.FramingP.valrevexDisableText = True
		Me.FramingP.valrevexDpAdditionalValue = Nothing
		Me.FramingP.valrevexDpArrayIndex = 3
		Me.FramingP.valrevexDpMax = 0
		Me.FramingP.valrevexDpMin = 0
		Me.FramingP.valrevexDpName = "Framing"
		Me.FramingP.valrevexGrpIndex = 2
		'
		'lblT1P
		'
		Me.lblT1P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblT1P.Location = New System.Drawing.Point(447, 12)
		Me.lblT1P.Name = "lblT1P"
		Me.lblT1P.Size = New System.Drawing.Size(116, AlertsGroupIndex)
		Me.lblT1P.TabIndex = 290
		Me.lblT1P.Text = "Port P"
		Me.lblT1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblT1Q
		'
		Me.lblT1Q.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblT1Q.Location = New System.Drawing.Point(330, 12)
		Me.lblT1Q.Name = "lblT1Q"
		Me.lblT1Q.Size = New System.Drawing.Size(116, AlertsGroupIndex)
		Me.lblT1Q.TabIndex = 279
		Me.lblT1Q.Text = "Port Q"
		Me.lblT1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblT1R
		'
		Me.lblT1R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblT1R.Location = New System.Drawing.Point(213, 12)
		Me.lblT1R.Name = "lblT1R"
		Me.lblT1R.Size = New System.Drawing.Size(116, AlertsGroupIndex)
		Me.lblT1R.TabIndex = 268
		Me.lblT1R.Text = "Port R"
		Me.lblT1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblFraming
		'
		Me.lblFraming.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFraming.Location = New System.Drawing.Point(8, NumOfRowsT1)
		Me.lblFraming.Name = "lblFraming"
		Me.lblFraming.Size = New System.Drawing.Size(104, 21)
		Me.lblFraming.TabIndex = 563
		Me.lblFraming.Text = "Framing"
		Me.lblFraming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFraming.valrevexDpName = "Framing"
		Me.lblFraming.valrevexGrpIndex = 2
		'
		'lblT1S
		'
		Me.lblT1S.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblT1S.Location = New System.Drawing.Point(96, 12)
		Me.lblT1S.Name = "lblT1S"
		Me.lblT1S.Size = New System.Drawing.Size(116, AlertsGroupIndex)
		Me.lblT1S.TabIndex = 241
		Me.lblT1S.Text = "Port S"
		Me.lblT1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'grbT1Test
		'
		Me.grbT1Test.Controls.Add(Me.InsertErrorP)
		Me.grbT1Test.Controls.Add(Me.InsertErrorQ)
		Me.grbT1Test.Controls.Add(Me.InsertErrorR)
		Me.grbT1Test.Controls.Add(Me.InsertErrorS)
		Me.grbT1Test.Controls.Add(Me.PRBSTestS)
		Me.grbT1Test.Controls.Add(Me.ForceAisS)
		Me.grbT1Test.Controls.Add(Me.LoopbackS)
		Me.grbT1Test.Controls.Add(Me.PRBSCountP)
		Me.grbT1Test.Controls.Add(Me.PRBSCountQ)
		Me.grbT1Test.Controls.Add(Me.PRBSCountR)
		Me.grbT1Test.Controls.Add(Me.PRBSCountS)
		Me.grbT1Test.Controls.Add(Me.lblPRBSCount)
		Me.grbT1Test.Controls.Add(Me.PRBSTestP)
		Me.grbT1Test.Controls.Add(Me.PRBSTestQ)
		Me.grbT1Test.Controls.Add(Me.PRBSTestR)
		Me.grbT1Test.Controls.Add(Me.lblPRBSTest)
		Me.grbT1Test.Controls.Add(Me.PRBSPatternS)
		Me.grbT1Test.Controls.Add(Me.PRBSPatternP)
		Me.grbT1Test.Controls.Add(Me.PRBSPatternQ)
		Me.grbT1Test.Controls.Add(Me.PRBSPatternR)
		Me.grbT1Test.Controls.Add(Me.lblPRBSPattern)
		Me.grbT1Test.Controls.Add(Me.ForceAisP)
		Me.grbT1Test.Controls.Add(Me.ForceAisQ)
		Me.grbT1Test.Controls.Add(Me.ForceAisR)
		Me.grbT1Test.Controls.Add(Me.LoopbackP)
		Me.grbT1Test.Controls.Add(Me.LoopbackQ)
		Me.grbT1Test.Controls.Add(Me.LoopbackR)
		Me.grbT1Test.Controls.Add(Me.lblLoopback)
		Me.grbT1Test.Controls.Add(Me.lblForceAis)
		Me.grbT1Test.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.grbT1Test.Location = New System.Drawing.Point(12, 128)
		Me.grbT1Test.Name = "grbT1Test"
		Me.grbT1Test.Size = New System.Drawing.Size(570, 146)
		Me.grbT1Test.TabIndex = 76
		Me.grbT1Test.TabStop = False
		Me.grbT1Test.Text = "Tests"
		'
		'InsertErrorP
		'
		Me.InsertErrorP.Appearance = System.Windows.Forms.Appearance.Button
		Me.InsertErrorP.BackColor = System.Drawing.SystemColors.Control
		Me.InsertErrorP.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.InsertErrorP.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.InsertErrorP.ForeColor = System.Drawing.Color.Black
		Me.InsertErrorP.Location = New System.Drawing.Point(447, 122)
		Me.InsertErrorP.Name = "InsertErrorP"
		Me.InsertErrorP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InsertErrorP.Size = New System.Drawing.Size(116, 18)
		Me.InsertErrorP.TabIndex = 593
		Me.InsertErrorP.Text = "Insert Error"
		Me.InsertErrorP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.InsertErrorP.UseVisualStyleBackColor = False
		Me.InsertErrorP.valrevexAllowCheckedWhenDisabled = False
		Me.InsertErrorP.valrevexDisableBackColor = False
		Me.InsertErrorP.valrevexDisableText = False
		Me.InsertErrorP.valrevexDpArrayIndex = 3
		Me.InsertErrorP.valrevexDpName = "InsertError"
		Me.InsertErrorP.valrevexGrpIndex = 2
		'
		'InsertErrorQ
		'
		Me.InsertErrorQ.Appearance = System.Windows.Forms.Appearance.Button
		Me.InsertErrorQ.BackColor = System.Drawing.SystemColors.Control
		Me.InsertErrorQ.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.InsertErrorQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.InsertErrorQ.ForeColor = System.Drawing.Color.Black
		Me.InsertErrorQ.Location = New System.Drawing.Point(330, 122)
		Me.InsertErrorQ.Name = "InsertErrorQ"
		Me.InsertErrorQ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InsertErrorQ.Size = New System.Drawing.Size(116, 18)
		Me.InsertErrorQ.TabIndex = 592
		Me.InsertErrorQ.Text = "Insert Error"
		Me.InsertErrorQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.InsertErrorQ.UseVisualStyleBackColor = False
		Me.InsertErrorQ.valrevexAllowCheckedWhenDisabled = False
		Me.InsertErrorQ.valrevexDisableBackColor = False
		Me.InsertErrorQ.valrevexDisableText = False
		Me.InsertErrorQ.valrevexDpArrayIndex = 2
		Me.InsertErrorQ.valrevexDpName = "InsertError"
		Me.InsertErrorQ.valrevexGrpIndex = 2
		'
		'InsertErrorR
		'
		Me.InsertErrorR.Appearance = System.Windows.Forms.Appearance.Button
		Me.InsertErrorR.BackColor = System.Drawing.SystemColors.Control
		Me.InsertErrorR.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.InsertErrorR.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.InsertErrorR.ForeColor = System.Drawing.Color.Black
		Me.InsertErrorR.Location = New System.Drawing.Point(213, 122)
		Me.InsertErrorR.Name = "InsertErrorR"
		Me.InsertErrorR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InsertErrorR.Size = New System.Drawing.Size(116, 18)
		Me.InsertErrorR.TabIndex = 591
		Me.InsertErrorR.Text = "Insert Error"
		Me.InsertErrorR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.InsertErrorR.UseVisualStyleBackColor = False
		Me.InsertErrorR.valrevexAllowCheckedWhenDisabled = False
		Me.InsertErrorR.valrevexDisableBackColor = False
		Me.InsertErrorR.valrevexDisableText = False
		Me.InsertErrorR.valrevexDpArrayIndex = 1
		Me.InsertErrorR.valrevexDpName = "InsertError"
		Me.InsertErrorR.valrevexGrpIndex = 2
		'
		'InsertErrorS
		'
		Me.InsertErrorS.Appearance = System.Windows.Forms.Appearance.Button
		Me.InsertErrorS.BackColor = System.Drawing.SystemColors.Control
		Me.InsertErrorS.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.InsertErrorS.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.InsertErrorS.ForeColor = System.Drawing.Color.Black
		Me.InsertErrorS.Location = New System.Drawing.Point(96, 122)
		Me.InsertErrorS.Name = "InsertErrorS"
		Me.InsertErrorS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InsertErrorS.Size = New System.Drawing.Size(116, 18)
		Me.InsertErrorS.TabIndex = 590
		Me.InsertErrorS.Text = "Insert Error"
		Me.InsertErrorS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.InsertErrorS.UseVisualStyleBackColor = False
		Me.InsertErrorS.valrevexAllowCheckedWhenDisabled = False
		Me.InsertErrorS.valrevexDisableBackColor = False
		Me.InsertErrorS.valrevexDisableText = False
		Me.InsertErrorS.valrevexDpName = "InsertError"
		Me.InsertErrorS.valrevexGrpIndex = 2
		'
		'PRBSTestS
		'
		Me.PRBSTestS.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSTestS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSTestS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSTestS.ForeColor = System.Drawing.Color.Black
		Me.PRBSTestS.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSTestS.ItemHeight = AlertsGroupIndex
		Me.PRBSTestS.Location = New System.Drawing.Point(96, 57)
		Me.PRBSTestS.MaxDropDownItems = 15
		Me.PRBSTestS.Name = "PRBSTestS"
		Me.PRBSTestS.Size = New System.Drawing.Size(116, 21)
		Me.PRBSTestS.TabIndex = 563
		Me.PRBSTestS.Text = "-"
		Me.PRBSTestS.ValuesToDiscard = Nothing
		Me.PRBSTestS.ValuesToKeep = Nothing
		Me.PRBSTestS.valrevexDisableText = True
		Me.PRBSTestS.valrevexDpAdditionalValue = Nothing
		Me.PRBSTestS.valrevexDpMax = 0
		Me.PRBSTestS.valrevexDpMin = 0
		Me.PRBSTestS.valrevexDpName = "PRBSTest"
		Me.PRBSTestS.valrevexGrpIndex = 2
		'
		'ForceAisS
		'
		Me.ForceAisS.BackColor = System.Drawing.SystemColors.Control
		Me.ForceAisS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.ForceAisS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForceAisS.ForeColor = System.Drawing.Color.Black
		Me.ForceAisS.FormatToType = valrevexComboBox.FormatType.None
		Me.ForceAisS.ItemHeight = AlertsGroupIndex
		Me.ForceAisS.Location = New System.Drawing.Point(96, 36)
		Me.ForceAisS.MaxDropDownItems = 15
		Me.ForceAisS.Name = "ForceAisS"
		Me.ForceAisS.Size = New System.Drawing.Size(116, 21)
		Me.ForceAisS.TabIndex = 559
		Me.ForceAisS.Text = "-"
		Me.ForceAisS.ValuesToDiscard = Nothing
		Me.ForceAisS.ValuesToKeep = Nothing
		Me.ForceAisS.valrevexDisableText = True
		Me.ForceAisS.valrevexDpAdditionalValue = Nothing
		Me.ForceAisS.valrevexDpMax = 0
		Me.ForceAisS.valrevexDpMin = 0
		Me.ForceAisS.valrevexDpName = "ForceAis"
		Me.ForceAisS.valrevexGrpIndex = 2
		'
		'LoopbackS
		'
		Me.LoopbackS.BackColor = System.Drawing.SystemColors.Control
		Me.LoopbackS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.LoopbackS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoopbackS.ForeColor = System.Drawing.Color.Black
		Me.LoopbackS.FormatToType = valrevexComboBox.FormatType.None
		Me.LoopbackS.ItemHeight = AlertsGroupIndex
		Me.LoopbackS.Location = New System.Drawing.Point(96, 15)
		Me.LoopbackS.MaxDropDownItems = 15
		Me.LoopbackS.Name = "LoopbackS"
		Me.LoopbackS.Size = New System.Drawing.Size(116, 21)
		Me.LoopbackS.TabIndex = 555
		Me.LoopbackS.Text = "-"
		Me.LoopbackS.ValuesToDiscard = Nothing
		Me.LoopbackS.ValuesToKeep = Nothing
		Me.LoopbackS.valrevexDisableText = True
		Me.LoopbackS.valrevexDpAdditionalValue = Nothing
		Me.LoopbackS.valrevexDpMax = 0
		Me.LoopbackS.valrevexDpMin = 0
		Me.LoopbackS.valrevexDpName = "Loopback"
		Me.LoopbackS.valrevexGrpIndex = 2
		'
		'PRBSCountP
		'
		Me.PRBSCountP.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSCountP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PRBSCountP.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.PRBSCountP.ForeColor = System.Drawing.Color.Black
		Me.PRBSCountP.FormatToType = valrevexLabel.FormatType.None
		Me.PRBSCountP.Location = New System.Drawing.Point(447, 99)
		Me.PRBSCountP.Name = "PRBSCountP"
		Me.PRBSCountP.Size = New System.Drawing.Size(116, 21)
		Me.PRBSCountP.TabIndex = 577
		Me.PRBSCountP.Text = "-"
		Me.PRBSCountP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PRBSCountP.valrevexDisableBackColor = False
		Me.PRBSCountP.valrevexDisableText = True
		Me.PRBSCountP.valrevexDpArrayIndex = 3
		Me.PRBSCountP.valrevexDpName = "PRBSCount"
		Me.PRBSCountP.valrevexGrpIndex = 2
		'
		'PRBSCountQ
		'
		Me.PRBSCountQ.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSCountQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PRBSCountQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.PRBSCountQ.ForeColor = System.Drawing.Color.Black
		Me.PRBSCountQ.FormatToType = valrevexLabel.FormatType.None
		Me.PRBSCountQ.Location = New System.Drawing.Point(330, 99)
		Me.PRBSCountQ.Name = "PRBSCountQ"
		Me.PRBSCountQ.Size = New System.Drawing.Size(116, 21)
		Me.PRBSCountQ.TabIndex = 576
		Me.PRBSCountQ.Text = "-"
		Me.PRBSCountQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PRBSCountQ.valrevexDisableBackColor = False
		Me.PRBSCountQ.valrevexDisableText = True
		Me.PRBSCountQ.valrevexDpArrayIndex = 2
		Me.PRBSCountQ.valrevexDpName = "PRBSCount"
		Me.PRBSCountQ.valrevexGrpIndex = 2
		'
		'PRBSCountR
		'
		Me.PRBSCountR.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSCountR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PRBSCountR.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.PRBSCountR.ForeColor = System.Drawing.Color.Black
		Me.PRBSCountR.FormatToType = valrevexLabel.FormatType.None
		Me.PRBSCountR.Location = New System.Drawing.Point(213, 99)
		Me.PRBSCountR.Name = "PRBSCountR"
		Me.PRBSCountR.Size = New System.Drawing.Size(116, 21)
		Me.PRBSCountR.TabIndex = 575
		Me.PRBSCountR.Text = "-"
		Me.PRBSCountR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PRBSCountR.valrevexDisableBackColor = False
		Me.PRBSCountR.valrevexDisableText = True
		Me.PRBSCountR.valrevexDpArrayIndex = 1
		Me.PRBSCountR.valrevexDpName = "PRBSCount"
		Me.PRBSCountR.valrevexGrpIndex = 2
		'
		'PRBSCountS
		'
		Me.PRBSCountS.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSCountS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PRBSCountS.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.PRBSCountS.ForeColor = System.Drawing.Color.Black
		Me.PRBSCountS.FormatToType = valrevexLabel.FormatType.None
		Me.PRBSCountS.Location = New System.Drawing.Point(96, 99)
		Me.PRBSCountS.Name = "PRBSCountS"
		Me.PRBSCountS.Size = New System.Drawing.Size(116, 21)
		Me.PRBSCountS.TabIndex = 574
		Me.PRBSCountS.Text = "-"
		Me.PRBSCountS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PRBSCountS.valrevexDisableBackColor = False
		Me.PRBSCountS.valrevexDisableText = True
		Me.PRBSCountS.valrevexDpName = "PRBSCount"
		Me.PRBSCountS.valrevexGrpIndex = 2
		'
		'lblPRBSCount
		'
		Me.lblPRBSCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPRBSCount.Location = New System.Drawing.Point(8, 99)
		Me.lblPRBSCount.Name = "lblPRBSCount"
		Me.lblPRBSCount.Size = New System.Drawing.Size(104, 21)
		Me.lblPRBSCount.TabIndex = 573
		Me.lblPRBSCount.Text = "PRBS Count"
		Me.lblPRBSCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblPRBSCount.valrevexDpName = "PRBSCount"
		Me.lblPRBSCount.valrevexGrpIndex = 2
		'
		'PRBSTestP
		'
		Me.PRBSTestP.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSTestP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSTestP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSTestP.ForeColor = System.Drawing.Color.Black
		Me.PRBSTestP.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSTestP.ItemHeight = AlertsGroupIndex
		Me.PRBSTestP.Location = New System.Drawing.Point(447, 57)
		Me.PRBSTestP.MaxDropDownItems = 15
		Me.PRBSTestP.Name = "PRBSTestP"
		Me.PRBSTestP.Size = New System.Drawing.Size(116, 21)
		Me.PRBSTestP.TabIndex = 572
		Me.PRBSTestP.Text = "-"
		Me.PRBSTestP.ValuesToDiscard = Nothing
		Me.PRBSTestP.ValuesToKeep = Nothing
		Me.PRBSTestP.valrevexDisableText = True
		Me.PRBSTestP.valrevexDpAdditionalValue = Nothing
		Me.PRBSTestP.valrevexDpArrayIndex = 3
		Me.PRBSTestP.valrevexDpMax = 0
		Me.PRBSTestP.valrevexDpMin = 0
		Me.PRBSTestP.valrevexDpName = "PRBSTest"
		Me.PRBSTestP.valrevexGrpIndex = 2
		'
		'PRBSTestQ
		'
		Me.PRBSTestQ.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSTestQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSTestQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSTestQ.ForeColor = System.Drawing.Color.Black
		Me.PRBSTestQ.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSTestQ.ItemHeight = AlertsGroupIndex
		Me.PRBSTestQ.Location = New System.Drawing.Point(330, 57)
		Me.PRBSTestQ.MaxDropDownItems = 15
		Me.PRBSTestQ.Name = "PRBSTestQ"
		Me.PRBSTestQ.Size = New System.Drawing.Size(116, 21)
		Me.PRBSTestQ.TabIndex = 571
		Me.PRBSTestQ.Text = "-"
		Me.PRBSTestQ.ValuesToDiscard = Nothing
		Me.PRBSTestQ.ValuesToKeep = Nothing
		Me.PRBSTestQ.valrevexDisableText = True
		Me.PRBSTestQ.valrevexDpAdditionalValue = Nothing
		Me.PRBSTestQ.valrevexDpArrayIndex = 2
		Me.PRBSTestQ.valrevexDpMax = 0
		Me.PRBSTestQ.valrevexDpMin = 0
		Me.PRBSTestQ.valrevexDpName = "PRBSTest"
		Me.PRBSTestQ.valrevexGrpIndex = 2
		'
		'PRBSTestR
		'
		Me.PRBSTestR.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSTestR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSTestR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSTestR.ForeColor = System.Drawing.Color.Black
		Me.PRBSTestR.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSTestR.ItemHeight = AlertsGroupIndex
		Me.PRBSTestR.Location = New System.Drawing.Point(213, 57)
		Me.PRBSTestR.MaxDropDownItems = 15
		Me.PRBSTestR.Name = "PRBSTestR"
		Me.PRBSTestR.Size = New System.Drawing.Size(116, 21)
		Me.PRBSTestR.TabIndex = 570
		Me.PRBSTestR.Text = "-"
		Me.PRBSTestR.ValuesToDiscard = Nothing
		Me.PRBSTestR.ValuesToKeep = Nothing
		Me.PRBSTestR.valrevexDisableText = True
		Me.PRBSTestR.valrevexDpAdditionalValue = Nothing
		Me.PRBSTestR.valrevexDpArrayIndex = 1
		Me.PRBSTestR.valrevexDpMax = 0
		Me.PRBSTestR.valrevexDpMin = 0
		Me.PRBSTestR.valrevexDpName = "PRBSTest"
		Me.PRBSTestR.valrevexGrpIndex = 2
		'
		'lblPRBSTest
		'
		Me.lblPRBSTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPRBSTest.Location = New System.Drawing.Point(8, 57)
		Me.lblPRBSTest.Name = "lblPRBSTest"
		Me.lblPRBSTest.Size = New System.Drawing.Size(104, 21)
		Me.lblPRBSTest.TabIndex = 568
		Me.lblPRBSTest.Text = "PRBS Test"
		Me.lblPRBSTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblPRBSTest.valrevexDpName = "PRBSTest"
		Me.lblPRBSTest.valrevexGrpIndex = 2
		'
		'PRBSPatternS
		'
		Me.PRBSPatternS.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSPatternS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSPatternS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSPatternS.ForeColor = System.Drawing.Color.Black
		Me.PRBSPatternS.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSPatternS.ItemHeight = AlertsGroupIndex
		Me.PRBSPatternS.Location = New System.Drawing.Point(96, 78)
		Me.PRBSPatternS.MaxDropDownItems = 15
		Me.PRBSPatternS.Name = "PRBSPatternS"
		Me.PRBSPatternS.Size = New System.Drawing.Size(116, 21)
		Me.PRBSPatternS.TabIndex = 564
		Me.PRBSPatternS.Text = "-"
		Me.PRBSPatternS.ValuesToDiscard = Nothing
		Me.PRBSPatternS.ValuesToKeep = Nothing
		Me.PRBSPatternS.valrevexDisableText = True
		Me.PRBSPatternS.valrevexDpAdditionalValue = Nothing
		Me.PRBSPatternS.valrevexDpMax = 0
		Me.PRBSPatternS.valrevexDpMin = 0
		Me.PRBSPatternS.valrevexDpName = "PRBSPattern"
		Me.PRBSPatternS.valrevexGrpIndex = 2
		'
		'PRBSPatternP
		'
		Me.PRBSPatternP.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSPatternP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSPatternP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSPatternP.ForeColor = System.Drawing.Color.Black
		Me.PRBSPatternP.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSPatternP.ItemHeight = AlertsGroupIndex
		Me.PRBSPatternP.Location = New System.Drawing.Point(447, 78)
		Me.PRBSPatternP.MaxDropDownItems = 15
		Me.PRBSPatternP.Name = "PRBSPatternP"
		Me.PRBSPatternP.Size = New System.Drawing.Size(116, 21)
		Me.PRBSPatternP.TabIndex = 567
		Me.PRBSPatternP.Text = "-"
		Me.PRBSPatternP.ValuesToDiscard = Nothing
		Me.PRBSPatternP.ValuesToKeep = Nothing
		Me.PRBSPatternP.valrevexDisableText = True
		Me.PRBSPatternP.valrevexDpAdditionalValue = Nothing
		Me.PRBSPatternP.valrevexDpArrayIndex = 3
		Me.PRBSPatternP.valrevexDpMax = 0
		Me.PRBSPatternP.valrevexDpMin = 0
		Me.PRBSPatternP.valrevexDpName = "PRBSPattern"
		Me.PRBSPatternP.valrevexGrpIndex = 2
		'
		'PRBSPatternQ
		'
		Me.PRBSPatternQ.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSPatternQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSPatternQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSPatternQ.ForeColor = System.Drawing.Color.Black
		Me.PRBSPatternQ.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSPatternQ.ItemHeight = AlertsGroupIndex
		Me.PRBSPatternQ.Location = New System.Drawing.Point(330, 78)
		Me.PRBSPatternQ.MaxDropDownItems = 15
		Me.PRBSPatternQ.Name = "PRBSPatternQ"
		Me.PRBSPatternQ.Size = New System.Drawing.Size(116, 21)
		Me.PRBSPatternQ.TabIndex = 566
		Me.PRBSPatternQ.Text = "-"
		Me.PRBSPatternQ.ValuesToDiscard = Nothing
		Me.PRBSPatternQ.ValuesToKeep = Nothing
		Me.PRBSPatternQ.valrevexDisableText = True
		Me.PRBSPatternQ.valrevexDpAdditionalValue = Nothing
		Me.PRBSPatternQ.valrevexDpArrayIndex = 2
		Me.PRBSPatternQ.valrevexDpMax = 0
		Me.PRBSPatternQ.valrevexDpMin = 0
		Me.PRBSPatternQ.valrevexDpName = "PRBSPattern"
		Me.PRBSPatternQ.valrevexGrpIndex = 2
		'
		'PRBSPatternR
		'
		Me.PRBSPatternR.BackColor = System.Drawing.SystemColors.Control
		Me.PRBSPatternR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.PRBSPatternR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PRBSPatternR.ForeColor = System.Drawing.Color.Black
		Me.PRBSPatternR.FormatToType = valrevexComboBox.FormatType.None
		Me.PRBSPatternR.ItemHeight = AlertsGroupIndex
		Me.PRBSPatternR.Location = New System.Drawing.Point(213, 78)
		Me.PRBSPatternR.MaxDropDownItems = 15
		Me.PRBSPatternR.Name = "PRBSPatternR"
		Me.PRBSPatternR.Size = New System.Drawing.Size(116, 21)
		Me.PRBSPatternR.TabIndex = 565
		Me.PRBSPatternR.Text = "-"
		Me.PRBSPatternR.ValuesToDiscard = Nothing
		Me.PRBSPatternR.ValuesToKeep = Nothing
		Me.PRBSPatternR.valrevexDisableText = True
		Me.PRBSPatternR.valrevexDpAdditionalValue = Nothing
		Me.PRBSPatternR.valrevexDpArrayIndex = 1
		Me.PRBSPatternR.valrevexDpMax = 0
		Me.PRBSPatternR.valrevexDpMin = 0
		Me.PRBSPatternR.valrevexDpName = "PRBSPattern"
		Me.PRBSPatternR.valrevexGrpIndex = 2
		'
		'lblPRBSPattern
		'
		Me.lblPRBSPattern.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPRBSPattern.Location = New System.Drawing.Point(8, 78)
		Me.lblPRBSPattern.Name = "lblPRBSPattern"
		Me.lblPRBSPattern.Size = New System.Drawing.Size(104, 21)
		Me.lblPRBSPattern.TabIndex = 563
		Me.lblPRBSPattern.Text = "PRBS Pattern"
		Me.lblPRBSPattern.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblPRBSPattern.valrevexDpName = "PRBSPattern"
		Me.lblPRBSPattern.valrevexGrpIndex = 2
		'
		'ForceAisP
		'
		Me.ForceAisP.BackColor = System.Drawing.SystemColors.Control
		Me.ForceAisP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.ForceAisP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForceAisP.ForeColor = System.Drawing.Color.Black
		Me.ForceAisP.FormatToType = valrevexComboBox.FormatType.None
		Me.ForceAisP.ItemHeight = AlertsGroupIndex
		Me.ForceAisP.Location = New System.Drawing.Point(447, 36)
		Me.ForceAisP.MaxDropDownItems = 15
		Me.ForceAisP.Name = "ForceAisP"
		Me.ForceAisP.Size = New System.Drawing.Size(116, 21)
		Me.ForceAisP.TabIndex = 562
		Me.ForceAisP.Text = "-"
		Me.ForceAisP.ValuesToDiscard = Nothing
		Me.ForceAisP.ValuesToKeep = Nothing
		Me.ForceAisP.valrevexDisableText = True
		Me.ForceAisP.valrevexDpAdditionalValue = Nothing
		Me.ForceAisP.valrevexDpArrayIndex = 3
		Me.ForceAisP.valrevexDpMax = 0
		Me.ForceAisP.valrevexDpMin = 0
		Me.ForceAisP.valrevexDpName = "ForceAis"
		Me.ForceAisP.valrevexGrpIndex = 2
		'
		'ForceAisQ
		'
		Me.ForceAisQ.BackColor = System.Drawing.SystemColors.Control
		Me.ForceAisQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.ForceAisQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForceAisQ.ForeColor = System.Drawing.Color.Black
		Me.ForceAisQ.FormatToType = valrevexComboBox.FormatType.None
		Me.ForceAisQ.ItemHeight = AlertsGroupIndex
		Me.ForceAisQ.Location = New System.Drawing.Point(330, 36)
		Me.ForceAisQ.MaxDropDownItems = 15
		Me.ForceAisQ.Name = "ForceAisQ"
		Me.ForceAisQ.Size = New System.Drawing.Size(116, 21)
		Me.ForceAisQ.TabIndex = 561
		Me.ForceAisQ.Text = "-"
		Me.ForceAisQ.ValuesToDiscard = Nothing
		Me.ForceAisQ.ValuesToKeep = Nothing
		Me.ForceAisQ.valrevexDisableText = True
		Me.ForceAisQ.valrevexDpAdditionalValue = Nothing
		Me.ForceAisQ.valrevexDpArrayIndex = 2
		Me.ForceAisQ.valrevexDpMax = 0
		Me.ForceAisQ.valrevexDpMin = 0
		Me.ForceAisQ.valrevexDpName = "ForceAis"
		Me.ForceAisQ.valrevexGrpIndex = 2
		'
		'ForceAisR
		'
		Me.ForceAisR.BackColor = System.Drawing.SystemColors.Control
		Me.ForceAisR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.ForceAisR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForceAisR.ForeColor = System.Drawing.Color.Black
		Me.ForceAisR.FormatToType = valrevexComboBox.FormatType.None
		Me.ForceAisR.ItemHeight = AlertsGroupIndex
		Me.ForceAisR.Location = New System.Drawing.Point(213, 36)
		Me.ForceAisR.MaxDropDownItems = 15
		Me.ForceAisR.Name = "ForceAisR"
		Me.ForceAisR.Size = New System.Drawing.Size(116, 21)
		Me.ForceAisR.TabIndex = 560
		Me.ForceAisR.Text = "-"
		Me.ForceAisR.ValuesToDiscard = Nothing
		Me.ForceAisR.ValuesToKeep = Nothing
		Me.ForceAisR.valrevexDisableText = True
		Me.ForceAisR.valrevexDpAdditionalValue = Nothing
		Me.ForceAisR.valrevexDpArrayIndex = 1
		Me.ForceAisR.valrevexDpMax = 0
		Me.ForceAisR.valrevexDpMin = 0
		Me.ForceAisR.valrevexDpName = "ForceAis"
		Me.ForceAisR.valrevexGrpIndex = 2
		'
		'LoopbackP
		'
		Me.LoopbackP.BackColor = System.Drawing.SystemColors.Control
		Me.LoopbackP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.LoopbackP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoopbackP.ForeColor = System.Drawing.Color.Black
		Me.LoopbackP.FormatToType = valrevexComboBox.FormatType.None
		Me.LoopbackP.ItemHeight = AlertsGroupIndex
		Me.LoopbackP.Location = New System.Drawing.Point(447, 15)
		Me.LoopbackP.MaxDropDownItems = 15
		Me.LoopbackP.Name = "LoopbackP"
		Me.LoopbackP.Size = New System.Drawing.Size(116, 21)
		Me.LoopbackP.TabIndex = 558
		Me.LoopbackP.Text = "-"
		Me.LoopbackP.ValuesToDiscard = Nothing
		Me.LoopbackP.ValuesToKeep = Nothing
		Me.LoopbackP.valrevexDisableText = True
		Me.LoopbackP.valrevexDpAdditionalValue = Nothing
		Me.LoopbackP.valrevexDpArrayIndex = 3
		Me.LoopbackP.valrevexDpMax = 0
		Me.LoopbackP.valrevexDpMin = 0
		Me.LoopbackP.valrevexDpName = "Loopback"
		Me.LoopbackP.valrevexGrpIndex = 2
		'
		'LoopbackQ
		'
		Me.LoopbackQ.BackColor = System.Drawing.SystemColors.Control
		Me.LoopbackQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.LoopbackQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoopbackQ.ForeColor = System.Drawing.Color.Black
		Me.LoopbackQ.FormatToType = valrevexComboBox.FormatType.None
		Me.LoopbackQ.ItemHeight = AlertsGroupIndex
		Me.LoopbackQ.Location = New System.Drawing.Point(330, 15)
		Me.LoopbackQ.MaxDropDownItems = 15
		Me.LoopbackQ.Name = "LoopbackQ"
		Me.LoopbackQ.Size = New System.Drawing.Size(116, 21)
		Me.LoopbackQ.TabIndex = 557
		Me.LoopbackQ.Text = "-"
		Me.LoopbackQ.ValuesToDiscard = Nothing
		Me.LoopbackQ.ValuesToKeep = Nothing
		Me.LoopbackQ.valrevexDisableText = True
		Me.LoopbackQ.valrevexDpAdditionalValue = Nothing
		Me.LoopbackQ.valrevexDpArrayIndex = 2
		Me.LoopbackQ.valrevexDpMax = 0
		Me.LoopbackQ.valrevexDpMin = 0
		Me.LoopbackQ.valrevexDpName = "Loopback"
		Me.LoopbackQ.valrevexGrpIndex = 2
		'
		'LoopbackR
		'
		Me.LoopbackR.BackColor = System.Drawing.SystemColors.Control
		Me.LoopbackR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.LoopbackR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoopbackR.ForeColor = System.Drawing.Color.Black
		Me.LoopbackR.FormatToType = valrevexComboBox.FormatType.None
		Me.LoopbackR.ItemHeight = AlertsGroupIndex
		Me.LoopbackR.Location = New System.Drawing.Point(213, 15)
		Me.LoopbackR.MaxDropDownItems = 15
		Me.LoopbackR.Name = "LoopbackR"
		Me.LoopbackR.Size = New System.Drawing.Size(116, 21)
		Me.LoopbackR.TabIndex = 556
		Me.LoopbackR.Text = "-"
		Me.LoopbackR.ValuesToDiscard = Nothing
		Me.LoopbackR.ValuesToKeep = Nothing
		Me.LoopbackR.valrevexDisableText = True
		Me.LoopbackR.valrevexDpAdditionalValue = Nothing
		Me.LoopbackR.valrevexDpArrayIndex = 1
		Me.LoopbackR.valrevexDpMax = 0
		Me.LoopbackR.valrevexDpMin = 0
		Me.LoopbackR.valrevexDpName = "Loopback"
		Me.LoopbackR.valrevexGrpIndex = 2
		'
		'lblLoopback
		'
		Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLoopback.Location = New System.Drawing.Point(8, 15)
		Me.lblLoopback.Name = "lblLoopback"
		Me.lblLoopback.Size = New System.Drawing.Size(104, 21)
		Me.lblLoopback.TabIndex = 487
		Me.lblLoopback.Text = "Loopback"
		Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblLoopback.valrevexDpName = "Loopback"
		Me.lblLoopback.valrevexGrpIndex = 2
		'
		'lblForceAis
		'
		Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblForceAis.Location = New System.Drawing.Point(8, 36)
		Me.lblForceAis.Name = "lblForceAis"
		Me.lblForceAis.Size = New System.Drawing.Size(104, 21)
		Me.lblForceAis.TabIndex = 486
		Me.lblForceAis.Text = "Force AIS"
		Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblForceAis.valrevexDpName = "ForceAis"
		Me.lblForceAis.valrevexGrpIndex = 2
		'
		'grbT1Monitor
		'
		Me.grbT1Monitor.Controls.Add(Me.CrcP)
		Me.grbT1Monitor.Controls.Add(Me.CrcQ)
		Me.grbT1Monitor.Controls.Add(Me.CrcR)
		Me.grbT1Monitor.Controls.Add(Me.CrcS)
		Me.grbT1Monitor.Controls.Add(Me.FasP)
		Me.grbT1Monitor.Controls.Add(Me.FasQ)
		Me.grbT1Monitor.Controls.Add(Me.FasR)
		Me.grbT1Monitor.Controls.Add(Me.FasS)
		Me.grbT1Monitor.Controls.Add(Me.ExzP)
		Me.grbT1Monitor.Controls.Add(Me.ExzQ)
		Me.grbT1Monitor.Controls.Add(Me.ExzR)
		Me.grbT1Monitor.Controls.Add(Me.ExzS)
		Me.grbT1Monitor.Controls.Add(Me.ClearCounts)
		Me.grbT1Monitor.Controls.Add(Me.BpvP)
		Me.grbT1Monitor.Controls.Add(Me.BpvQ)
		Me.grbT1Monitor.Controls.Add(Me.BpvR)
		Me.grbT1Monitor.Controls.Add(Me.BpvS)
		Me.grbT1Monitor.Controls.Add(Me.T1StatusP)
		Me.grbT1Monitor.Controls.Add(Me.T1StatusQ)
		Me.grbT1Monitor.Controls.Add(Me.T1StatusR)
		Me.grbT1Monitor.Controls.Add(Me.T1StatusS)
		Me.grbT1Monitor.Controls.Add(Me.AlertEnableS)
		Me.grbT1Monitor.Controls.Add(Me.AlertEnableP)
		Me.grbT1Monitor.Controls.Add(Me.AlertEnableQ)
		Me.grbT1Monitor.Controls.Add(Me.AlertEnableR)
		Me.grbT1Monitor.Controls.Add(Me.lblCrc)
		Me.grbT1Monitor.Controls.Add(Me.lblFas)
		Me.grbT1Monitor.Controls.Add(Me.lblExz)
		Me.grbT1Monitor.Controls.Add(Me.lblAlertEnable)
		Me.grbT1Monitor.Controls.Add(Me.lblT1Status)
		Me.grbT1Monitor.Controls.Add(Me.lblBpv)
		Me.grbT1Monitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.grbT1Monitor.Location = New System.Drawing.Point(12, 280)
		Me.grbT1Monitor.Name = "grbT1Monitor"
		Me.grbT1Monitor.Size = New System.Drawing.Size(570, 168)
		Me.grbT1Monitor.TabIndex = 75
		Me.grbT1Monitor.TabStop = False
		Me.grbT1Monitor.Text = "Input Monitor"
		'
		'CrcP
		'
		Me.CrcP.BackColor = System.Drawing.SystemColors.Control
		Me.CrcP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CrcP.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.CrcP.ForeColor = System.Drawing.Color.Black
		Me.CrcP.FormatToType = valrevexLabel.FormatType.None
		Me.CrcP.Location = New System.Drawing.Point(447, 116)
		Me.CrcP.Name = "CrcP"
		Me.CrcP.Size = New System.Drawing.Size(116, 20)
		Me.CrcP.TabIndex = 608
		Me.CrcP.Text = "-"
		Me.CrcP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CrcP.valrevexDisableBackColor = False
		Me.CrcP.valrevexDisableText = True
		Me.CrcP.valrevexDpArrayIndex = 3
		Me.CrcP.valrevexDpName = "Crc"
		Me.CrcP.valrevexGrpIndex = 2
		'
		'CrcQ
		'
		Me.CrcQ.BackColor = System.Drawing.SystemColors.Control
		Me.CrcQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CrcQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.CrcQ.ForeColor = System.Drawing.Color.Black
		Me.CrcQ.FormatToType = valrevexLabel.FormatType.None
		Me.CrcQ.Location = New System.Drawing.Point(330, 116)
		Me.CrcQ.Name = "CrcQ"
		Me.CrcQ.Size = New System.Drawing.Size(116, 20)
		Me.CrcQ.TabIndex = 607
		Me.CrcQ.Text = "-"
		Me.CrcQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CrcQ.valrevexDisableBackColor = False
		Me.CrcQ.valrevexDisableText = True
		Me.CrcQ.valrevexDpArrayIndex = 2
		Me.CrcQ.valrevexDpName = "Crc"
		Me.CrcQ.valrevexGrpIndex = 2
		'
		'CrcR
		'
		Me.CrcR.BackColor = System.Drawing.SystemColors.Control
		Me.CrcR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CrcR.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.CrcR.ForeColor = System.Drawing.Color.Black
		Me.CrcR.FormatToType = valrevexLabel.FormatType.None
		Me.CrcR.Location = New System.Drawing.Point(213, 116)
		Me.CrcR.Name = "CrcR"
		Me.CrcR.Size = New System.Drawing.Size(116, 20)
		Me.CrcR.TabIndex = 606
		Me.CrcR.Text = "-"
		Me.CrcR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CrcR.valrevexDisableBackColor = False
		Me.CrcR.valrevexDisableText = True
		Me.CrcR.valrevexDpArrayIndex = 1

	End Sub

End Class
