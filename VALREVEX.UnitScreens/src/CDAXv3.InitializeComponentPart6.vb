Imports valrevexObjects
Imports ValrevexControls

Partial Public Class CDAXv3
    Inherits UnitBaseControl

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.PdhTimingP.ForeColor = System.Drawing.Color.Black
        Me.PdhTimingP.FormatToType = valrevexComboBox.FormatType.None
        Me.PdhTimingP.ItemHeight = 14
        Me.PdhTimingP.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.PdhTimingP.Location = New System.Drawing.Point(447, 88)
        Me.PdhTimingP.MaxDropDownItems = 15
        Me.PdhTimingP.Name = "PdhTimingP"
        Me.PdhTimingP.Size = New System.Drawing.Size(116, 17)
        Me.PdhTimingP.TabIndex = 572
        Me.PdhTimingP.Text = "-"
        Me.PdhTimingP.ValuesToDiscard = Nothing
        Me.PdhTimingP.ValuesToKeep = Nothing
        Me.PdhTimingP.valrevexDisableText = True
        Me.PdhTimingP.valrevexDpAdditionalValue = Nothing
        Me.PdhTimingP.valrevexDpArrayIndex = 3
        Me.PdhTimingP.valrevexDpMax = 0
        Me.PdhTimingP.valrevexDpMin = 0
        Me.PdhTimingP.valrevexDpName = "PdhTiming"
        Me.PdhTimingP.valrevexGrpIndex = 2
        '
        'lblPdhTiming
        '
        Me.lblPdhTiming.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPdhTiming.Location = New System.Drawing.Point(8, 88)
        Me.lblPdhTiming.Name = "lblPdhTiming"
        Me.lblPdhTiming.Size = New System.Drawing.Size(104, 17)
        Me.lblPdhTiming.TabIndex = 568
        Me.lblPdhTiming.Text = "Timing"
        Me.lblPdhTiming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPdhTiming.valrevexDpName = "PdhTiming"
        Me.lblPdhTiming.valrevexGrpIndex = 2
        '
        'LBOS
        '
        Me.LBOS.BackColor = System.Drawing.SystemColors.Control
        Me.LBOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LBOS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBOS.ForeColor = System.Drawing.Color.Black
        Me.LBOS.FormatToType = valrevexComboBox.FormatType.None
        Me.LBOS.ItemHeight = 14
        Me.LBOS.Items.AddRange(New Object() {"0-40", "40-80", "80-122", "122-162", "162-200"})
        Me.LBOS.Location = New System.Drawing.Point(96, 66)
        Me.LBOS.MaxDropDownItems = 15
        Me.LBOS.Name = "LBOS"
        Me.LBOS.Size = New System.Drawing.Size(116, 17)
        Me.LBOS.TabIndex = 559
        Me.LBOS.Text = "-"
        Me.LBOS.ValuesToDiscard = Nothing
        Me.LBOS.ValuesToKeep = Nothing
        Me.LBOS.valrevexDisableText = True
        Me.LBOS.valrevexDpAdditionalValue = Nothing
        Me.LBOS.valrevexDpMax = 0
        Me.LBOS.valrevexDpMin = 0
        Me.LBOS.valrevexDpName = "LBO"
        Me.LBOS.valrevexGrpIndex = 2
        '
        'LBOQ
        '
        Me.LBOQ.BackColor = System.Drawing.SystemColors.Control
        Me.LBOQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LBOQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBOQ.ForeColor = System.Drawing.Color.Black
        Me.LBOQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LBOQ.ItemHeight = 14
        Me.LBOQ.Items.AddRange(New Object() {"0-40", "40-80", "80-122", "122-162", "162-200"})
        Me.LBOQ.Location = New System.Drawing.Point(330, 66)
        Me.LBOQ.MaxDropDownItems = 15
        Me.LBOQ.Name = "LBOQ"
        Me.LBOQ.Size = New System.Drawing.Size(116, 17)
        Me.LBOQ.TabIndex = 561
        Me.LBOQ.Text = "-"
        Me.LBOQ.ValuesToDiscard = Nothing
        Me.LBOQ.ValuesToKeep = Nothing
        Me.LBOQ.valrevexDisableText = True
        Me.LBOQ.valrevexDpAdditionalValue = Nothing
        Me.LBOQ.valrevexDpArrayIndex = 2
        Me.LBOQ.valrevexDpMax = 0
        Me.LBOQ.valrevexDpMin = 0
        Me.LBOQ.valrevexDpName = "LBO"
        Me.LBOQ.valrevexGrpIndex = 2
        '
        'LBOR
        '
        Me.LBOR.BackColor = System.Drawing.SystemColors.Control
        Me.LBOR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LBOR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBOR.ForeColor = System.Drawing.Color.Black
        Me.LBOR.FormatToType = valrevexComboBox.FormatType.None
        Me.LBOR.ItemHeight = 14
        Me.LBOR.Items.AddRange(New Object() {"0-40", "40-80", "80-122", "122-162", "162-200"})
        Me.LBOR.Location = New System.Drawing.Point(213, 66)
        Me.LBOR.MaxDropDownItems = 15
        Me.LBOR.Name = "LBOR"
        Me.LBOR.Size = New System.Drawing.Size(116, 17)
        Me.LBOR.TabIndex = 560
        Me.LBOR.Text = "-"
        Me.LBOR.ValuesToDiscard = Nothing
        Me.LBOR.ValuesToKeep = Nothing
        Me.LBOR.valrevexDisableText = True
        Me.LBOR.valrevexDpAdditionalValue = Nothing
        Me.LBOR.valrevexDpArrayIndex = 1
        Me.LBOR.valrevexDpMax = 0
        Me.LBOR.valrevexDpMin = 0
        Me.LBOR.valrevexDpName = "LBO"
        Me.LBOR.valrevexGrpIndex = 2
        '
        'LBOP
        '
        Me.LBOP.BackColor = System.Drawing.SystemColors.Control
        Me.LBOP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LBOP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBOP.ForeColor = System.Drawing.Color.Black
        Me.LBOP.FormatToType = valrevexComboBox.FormatType.None
        Me.LBOP.ItemHeight = 14
        Me.LBOP.Items.AddRange(New Object() {"0-40", "40-80", "80-122", "122-162", "162-200"})
        Me.LBOP.Location = New System.Drawing.Point(447, 66)
        Me.LBOP.MaxDropDownItems = 15
        Me.LBOP.Name = "LBOP"
        Me.LBOP.Size = New System.Drawing.Size(116, 17)
        Me.LBOP.TabIndex = 562
        Me.LBOP.Text = "-"
        Me.LBOP.ValuesToDiscard = Nothing
        Me.LBOP.ValuesToKeep = Nothing
        Me.LBOP.valrevexDisableText = True
        Me.LBOP.valrevexDpAdditionalValue = Nothing
        Me.LBOP.valrevexDpArrayIndex = 3
        Me.LBOP.valrevexDpMax = 0
        Me.LBOP.valrevexDpMin = 0
        Me.LBOP.valrevexDpName = "LBO"
        Me.LBOP.valrevexGrpIndex = 2
        '
        'LineCodeS
        '
        Me.LineCodeS.BackColor = System.Drawing.SystemColors.Control
        Me.LineCodeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeS.ForeColor = System.Drawing.Color.Black
        Me.LineCodeS.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeS.ItemHeight = 14
        Me.LineCodeS.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.LineCodeS.Location = New System.Drawing.Point(96, 45)
        Me.LineCodeS.MaxDropDownItems = 15
        Me.LineCodeS.Name = "LineCodeS"
        Me.LineCodeS.Size = New System.Drawing.Size(116, 17)
        Me.LineCodeS.TabIndex = 555
        Me.LineCodeS.Text = "-"
        Me.LineCodeS.ValuesToDiscard = Nothing
        Me.LineCodeS.ValuesToKeep = Nothing
        Me.LineCodeS.valrevexDisableText = True
        Me.LineCodeS.valrevexDpAdditionalValue = Nothing
        Me.LineCodeS.valrevexDpMax = 0
        Me.LineCodeS.valrevexDpMin = 0
        Me.LineCodeS.valrevexDpName = "LineCode"
        Me.LineCodeS.valrevexGrpIndex = 2
        '
        'LineCodeQ
        '
        Me.LineCodeQ.BackColor = System.Drawing.SystemColors.Control
        Me.LineCodeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeQ.ForeColor = System.Drawing.Color.Black
        Me.LineCodeQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeQ.ItemHeight = 14
        Me.LineCodeQ.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.LineCodeQ.Location = New System.Drawing.Point(330, 45)
        Me.LineCodeQ.MaxDropDownItems = 15
        Me.LineCodeQ.Name = "LineCodeQ"
        Me.LineCodeQ.Size = New System.Drawing.Size(116, 17)
        Me.LineCodeQ.TabIndex = 557
        Me.LineCodeQ.Text = "-"
        Me.LineCodeQ.ValuesToDiscard = Nothing
        Me.LineCodeQ.ValuesToKeep = Nothing
        Me.LineCodeQ.valrevexDisableText = True
        Me.LineCodeQ.valrevexDpAdditionalValue = Nothing
        Me.LineCodeQ.valrevexDpArrayIndex = 2
        Me.LineCodeQ.valrevexDpMax = 0
        Me.LineCodeQ.valrevexDpMin = 0
        Me.LineCodeQ.valrevexDpName = "LineCode"
        Me.LineCodeQ.valrevexGrpIndex = 2
        '
        'LineCodeR
        '
        Me.LineCodeR.BackColor = System.Drawing.SystemColors.Control
        Me.LineCodeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeR.ForeColor = System.Drawing.Color.Black
        Me.LineCodeR.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeR.ItemHeight = 14
        Me.LineCodeR.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.LineCodeR.Location = New System.Drawing.Point(213, 45)
        Me.LineCodeR.MaxDropDownItems = 15
        Me.LineCodeR.Name = "LineCodeR"
        Me.LineCodeR.Size = New System.Drawing.Size(116, 17)
        Me.LineCodeR.TabIndex = 556
        Me.LineCodeR.Text = "-"
        Me.LineCodeR.ValuesToDiscard = Nothing
        Me.LineCodeR.ValuesToKeep = Nothing
        Me.LineCodeR.valrevexDisableText = True
        Me.LineCodeR.valrevexDpAdditionalValue = Nothing
        Me.LineCodeR.valrevexDpArrayIndex = 1
        Me.LineCodeR.valrevexDpMax = 0
        Me.LineCodeR.valrevexDpMin = 0
        Me.LineCodeR.valrevexDpName = "LineCode"
        Me.LineCodeR.valrevexGrpIndex = 2
        '
        'LineCodeP
        '
        Me.LineCodeP.BackColor = System.Drawing.SystemColors.Control
        Me.LineCodeP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeP.ForeColor = System.Drawing.Color.Black
        Me.LineCodeP.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeP.ItemHeight = 14
        Me.LineCodeP.Items.AddRange(New Object() {"AMI", "B8ZS"})
        Me.LineCodeP.Location = New System.Drawing.Point(447, 45)
        Me.LineCodeP.MaxDropDownItems = 15
        Me.LineCodeP.Name = "LineCodeP"
        Me.LineCodeP.Size = New System.Drawing.Size(116, 17)
        Me.LineCodeP.TabIndex = 558
        Me.LineCodeP.Text = "-"
        Me.LineCodeP.ValuesToDiscard = Nothing
        Me.LineCodeP.ValuesToKeep = Nothing
        Me.LineCodeP.valrevexDisableText = True
        Me.LineCodeP.valrevexDpAdditionalValue = Nothing
        Me.LineCodeP.valrevexDpArrayIndex = 3
        Me.LineCodeP.valrevexDpMax = 0
        Me.LineCodeP.valrevexDpMin = 0
        Me.LineCodeP.valrevexDpName = "LineCode"
        Me.LineCodeP.valrevexGrpIndex = 2
        '
        'lblLineCode
        '
        Me.lblLineCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCode.Location = New System.Drawing.Point(8, 45)
        Me.lblLineCode.Name = "lblLineCode"
        Me.lblLineCode.Size = New System.Drawing.Size(104, 17)
        Me.lblLineCode.TabIndex = 488
        Me.lblLineCode.Text = "Line Code"
        Me.lblLineCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCode.valrevexDpName = "LineCode"
        Me.lblLineCode.valrevexGrpIndex = 2
        '
        'lblLBO
        '
        Me.lblLBO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLBO.Location = New System.Drawing.Point(8, 66)
        Me.lblLBO.Name = "lblLBO"
        Me.lblLBO.Size = New System.Drawing.Size(104, 17)
        Me.lblLBO.TabIndex = 487
        Me.lblLBO.Text = "LBO (ft)"
        Me.lblLBO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLBO.valrevexDpName = "LBO"
        Me.lblLBO.valrevexGrpIndex = 2
        '
        'FramingQ
        '
        Me.FramingQ.BackColor = System.Drawing.SystemColors.Control
        Me.FramingQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FramingQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramingQ.ForeColor = System.Drawing.Color.Black
        Me.FramingQ.FormatToType = valrevexComboBox.FormatType.None
        Me.FramingQ.ItemHeight = 14
        Me.FramingQ.Items.AddRange(New Object() {"ESF", "SF"})
        Me.FramingQ.Location = New System.Drawing.Point(330, 24)
        Me.FramingQ.MaxDropDownItems = 15
        Me.FramingQ.Name = "FramingQ"
        Me.FramingQ.Size = New System.Drawing.Size(116, 17)
        Me.FramingQ.TabIndex = 566
        Me.FramingQ.Text = "-"
        Me.FramingQ.ValuesToDiscard = Nothing
        Me.FramingQ.ValuesToKeep = Nothing
        Me.FramingQ.valrevexDisableText = True
        Me.FramingQ.valrevexDpAdditionalValue = Nothing
        Me.FramingQ.valrevexDpArrayIndex = 2
        Me.FramingQ.valrevexDpMax = 0
        Me.FramingQ.valrevexDpMin = 0
        Me.FramingQ.valrevexDpName = "Framing"
        Me.FramingQ.valrevexGrpIndex = 2
        '
        'FramingR
        '
        Me.FramingR.BackColor = System.Drawing.SystemColors.Control
        Me.FramingR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FramingR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramingR.ForeColor = System.Drawing.Color.Black
        Me.FramingR.FormatToType = valrevexComboBox.FormatType.None
        Me.FramingR.ItemHeight = 14
        Me.FramingR.Items.AddRange(New Object() {"ESF", "SF"})
        Me.FramingR.Location = New System.Drawing.Point(213, 24)
        Me.FramingR.MaxDropDownItems = 15
        Me.FramingR.Name = "FramingR"
        Me.FramingR.Size = New System.Drawing.Size(116, 17)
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
        Me.FramingP.ItemHeight = 14
        Me.FramingP.Items.AddRange(New Object() {"ESF", "SF"})
        Me.FramingP.Location = New System.Drawing.Point(447, 24)
        Me.FramingP.MaxDropDownItems = 15
        Me.FramingP.Name = "FramingP"
        Me.FramingP.Size = New System.Drawing.Size(116, 17)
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
        Me.lblT1P.Size = New System.Drawing.Size(116, 14)
        Me.lblT1P.TabIndex = 290
        Me.lblT1P.Text = "Port P"
        Me.lblT1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1Q
        '
        Me.lblT1Q.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1Q.Location = New System.Drawing.Point(330, 12)
        Me.lblT1Q.Name = "lblT1Q"
        Me.lblT1Q.Size = New System.Drawing.Size(116, 14)
        Me.lblT1Q.TabIndex = 279
        Me.lblT1Q.Text = "Port Q"
        Me.lblT1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1R
        '
        Me.lblT1R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblT1R.Location = New System.Drawing.Point(213, 12)
        Me.lblT1R.Name = "lblT1R"
        Me.lblT1R.Size = New System.Drawing.Size(116, 14)
        Me.lblT1R.TabIndex = 268
        Me.lblT1R.Text = "Port R"
        Me.lblT1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFraming
        '
        Me.lblFraming.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFraming.Location = New System.Drawing.Point(8, 24)
        Me.lblFraming.Name = "lblFraming"
        Me.lblFraming.Size = New System.Drawing.Size(104, 17)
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
        Me.lblT1S.Size = New System.Drawing.Size(116, 14)
        Me.lblT1S.TabIndex = 241
        Me.lblT1S.Text = "Port S"
        Me.lblT1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbT1Test
        '
        Me.grbT1Test.Controls.Add(Me.PRBSStatusR)
        Me.grbT1Test.Controls.Add(Me.PRBSStatusQ)
        Me.grbT1Test.Controls.Add(Me.PRBSStatusP)
        Me.grbT1Test.Controls.Add(Me.PRBSStatusS)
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
        Me.grbT1Test.Controls.Add(Me.PRBSPatternQ_Lbl)
        Me.grbT1Test.Controls.Add(Me.PRBSPatternP_Lbl)
        Me.grbT1Test.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbT1Test.Location = New System.Drawing.Point(12, 128)
        Me.grbT1Test.Name = "grbT1Test"
        Me.grbT1Test.Size = New System.Drawing.Size(570, 146)
        Me.grbT1Test.TabIndex = 76
        Me.grbT1Test.TabStop = False
        Me.grbT1Test.Text = "Tests"
        '
        'PRBSStatusR
        '
        Me.PRBSStatusR.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSStatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PRBSStatusR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PRBSStatusR.ForeColor = System.Drawing.Color.Black
        Me.PRBSStatusR.FormatToType = valrevexLabel.FormatType.None
        Me.PRBSStatusR.Location = New System.Drawing.Point(213, 99)
        Me.PRBSStatusR.Name = "PRBSStatusR"
        Me.PRBSStatusR.Size = New System.Drawing.Size(33, 17)
        Me.PRBSStatusR.TabIndex = 599
        Me.PRBSStatusR.Text = "-"
        Me.PRBSStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PRBSStatusR.valrevexDisableBackColor = False
        Me.PRBSStatusR.valrevexDisableText = True
        Me.PRBSStatusR.valrevexDpArrayIndex = 1
        Me.PRBSStatusR.valrevexDpName = "PRBSStatus"
        Me.PRBSStatusR.valrevexGrpIndex = 2
        '
        'PRBSStatusQ
        '
        Me.PRBSStatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSStatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PRBSStatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PRBSStatusQ.ForeColor = System.Drawing.Color.Black
        Me.PRBSStatusQ.FormatToType = valrevexLabel.FormatType.None
        Me.PRBSStatusQ.Location = New System.Drawing.Point(330, 99)
        Me.PRBSStatusQ.Name = "PRBSStatusQ"
        Me.PRBSStatusQ.Size = New System.Drawing.Size(33, 17)
        Me.PRBSStatusQ.TabIndex = 598
        Me.PRBSStatusQ.Text = "-"
        Me.PRBSStatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PRBSStatusQ.valrevexDisableBackColor = False
        Me.PRBSStatusQ.valrevexDisableText = True
        Me.PRBSStatusQ.valrevexDpArrayIndex = 2
        Me.PRBSStatusQ.valrevexDpName = "PRBSStatus"
        Me.PRBSStatusQ.valrevexGrpIndex = 2
        '
        'PRBSStatusP
        '
        Me.PRBSStatusP.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSStatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PRBSStatusP.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PRBSStatusP.ForeColor = System.Drawing.Color.Black
        Me.PRBSStatusP.FormatToType = valrevexLabel.FormatType.None
        Me.PRBSStatusP.Location = New System.Drawing.Point(447, 99)
        Me.PRBSStatusP.Name = "PRBSStatusP"
        Me.PRBSStatusP.Size = New System.Drawing.Size(33, 17)
        Me.PRBSStatusP.TabIndex = 597
        Me.PRBSStatusP.Text = "-"
        Me.PRBSStatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PRBSStatusP.valrevexDisableBackColor = False
        Me.PRBSStatusP.valrevexDisableText = True
        Me.PRBSStatusP.valrevexDpArrayIndex = 3
        Me.PRBSStatusP.valrevexDpName = "PRBSStatus"
        Me.PRBSStatusP.valrevexGrpIndex = 2
        '
        'PRBSStatusS
        '
        Me.PRBSStatusS.BackColor = System.Drawing.SystemColors.Control
        Me.PRBSStatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PRBSStatusS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PRBSStatusS.ForeColor = System.Drawing.Color.Black
        Me.PRBSStatusS.FormatToType = valrevexLabel.FormatType.None
        Me.PRBSStatusS.Location = New System.Drawing.Point(96, 99)
        Me.PRBSStatusS.Name = "PRBSStatusS"
        Me.PRBSStatusS.Size = New System.Drawing.Size(33, 17)
        Me.PRBSStatusS.TabIndex = 596
        Me.PRBSStatusS.Text = "-"
        Me.PRBSStatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PRBSStatusS.valrevexDisableBackColor = False
        Me.PRBSStatusS.valrevexDisableText = True
        Me.PRBSStatusS.valrevexDpName = "PRBSStatus"
        Me.PRBSStatusS.valrevexGrpIndex = 2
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
        Me.PRBSTestS.ItemHeight = 14
        Me.PRBSTestS.Location = New System.Drawing.Point(96, 57)
        Me.PRBSTestS.MaxDropDownItems = 15
        Me.PRBSTestS.Name = "PRBSTestS"
        Me.PRBSTestS.Size = New System.Drawing.Size(116, 17)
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
        Me.ForceAisS.ItemHeight = 14
        Me.ForceAisS.Location = New System.Drawing.Point(96, 36)
        Me.ForceAisS.MaxDropDownItems = 15
        Me.ForceAisS.Name = "ForceAisS"
        Me.ForceAisS.Size = New System.Drawing.Size(116, 17)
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
        Me.LoopbackS.ItemHeight = 14
        Me.LoopbackS.Location = New System.Drawing.Point(96, 15)
        Me.LoopbackS.MaxDropDownItems = 15
        Me.LoopbackS.Name = "LoopbackS"
        Me.LoopbackS.Size = New System.Drawing.Size(116, 17)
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
        Me.PRBSCountP.Location = New System.Drawing.Point(480, 99)
        Me.PRBSCountP.Name = "PRBSCountP"
        Me.PRBSCountP.Size = New System.Drawing.Size(83, 17)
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
        Me.PRBSCountQ.Location = New System.Drawing.Point(363, 99)
        Me.PRBSCountQ.Name = "PRBSCountQ"
        Me.PRBSCountQ.Size = New System.Drawing.Size(83, 17)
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
        Me.PRBSCountR.Location = New System.Drawing.Point(246, 99)
        Me.PRBSCountR.Name = "PRBSCountR"
        Me.PRBSCountR.Size = New System.Drawing.Size(83, 17)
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
        Me.PRBSCountS.Location = New System.Drawing.Point(129, 99)
        Me.PRBSCountS.Name = "PRBSCountS"
        Me.PRBSCountS.Size = New System.Drawing.Size(83, 17)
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
        Me.lblPRBSCount.Size = New System.Drawing.Size(104, 17)
        Me.lblPRBSCount.TabIndex = 573
        Me.lblPRBSCount.Text = "Test Results"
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
        Me.PRBSTestP.ItemHeight = 14
        Me.PRBSTestP.Location = New System.Drawing.Point(447, 57)
        Me.PRBSTestP.MaxDropDownItems = 15
        Me.PRBSTestP.Name = "PRBSTestP"
        Me.PRBSTestP.Size = New System.Drawing.Size(116, 17)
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
        Me.PRBSTestQ.ItemHeight = 14
        Me.PRBSTestQ.Location = New System.Drawing.Point(330, 57)
        Me.PRBSTestQ.MaxDropDownItems = 15
        Me.PRBSTestQ.Name = "PRBSTestQ"
        Me.PRBSTestQ.Size = New System.Drawing.Size(116, 17)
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
        Me.PRBSTestR.ItemHeight = 14
        Me.PRBSTestR.Location = New System.Drawing.Point(213, 57)
        Me.PRBSTestR.MaxDropDownItems = 15
        Me.PRBSTestR.Name = "PRBSTestR"
        Me.PRBSTestR.Size = New System.Drawing.Size(116, 17)
    End Sub
End Class
