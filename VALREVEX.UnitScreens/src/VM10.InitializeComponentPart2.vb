Partial Public Class VM10
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'JifRcvTestL
        '
        JifRcvTestL.valrevexGrpIndex = 1
        '
        'JifRcvTestR
        '
        JifRcvTestR.BackColor = System.Drawing.SystemColors.Control
        JifRcvTestR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifRcvTestR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        JifRcvTestR.ForeColor = System.Drawing.Color.Black
        JifRcvTestR.FormatToType = valrevexLabel.FormatType.None
        JifRcvTestR.Location = New System.Drawing.Point(324, 57)
        JifRcvTestR.Name = "JifRcvTestR"
        JifRcvTestR.Size = New System.Drawing.Size(30, 21)
        JifRcvTestR.TabIndex = 596
        JifRcvTestR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifRcvTestR.valrevexDisableBackColor = False
        JifRcvTestR.valrevexDisableText = False
        JifRcvTestR.valrevexDpName = "JvtRcvByteR"
        JifRcvTestR.valrevexGrpIndex = 1
        '
        'JifXmtTestR
        '
        JifXmtTestR.BackColor = System.Drawing.SystemColors.Window
        JifXmtTestR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        JifXmtTestR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifXmtTestR.ForeColor = System.Drawing.Color.Black
        JifXmtTestR.FormatToType = valrevexComboBox.FormatType.None
        JifXmtTestR.ItemHeight = 13
        JifXmtTestR.Location = New System.Drawing.Point(354, 57)
        JifXmtTestR.MaxDropDownItems = 17
        JifXmtTestR.Name = "JifXmtTestR"
        JifXmtTestR.Size = New System.Drawing.Size(47, 21)
        JifXmtTestR.TabIndex = 593
        JifXmtTestR.valrevexDisableText = False
        JifXmtTestR.valrevexDpAdditionalValue = ""
        JifXmtTestR.valrevexDpArrayIndex = 1
        JifXmtTestR.valrevexDpMax = 7
        JifXmtTestR.valrevexDpMin = 1
        JifXmtTestR.valrevexDpName = "JvtXmtByte"
        JifXmtTestR.valrevexGrpIndex = 1
        '
        'JifUsageInR
        '
        JifUsageInR.BackColor = System.Drawing.SystemColors.Control
        JifUsageInR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifUsageInR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifUsageInR.ForeColor = System.Drawing.Color.Black
        JifUsageInR.FormatToType = valrevexLabel.FormatType.None
        JifUsageInR.Location = New System.Drawing.Point(256, 57)
        JifUsageInR.Name = "JifUsageInR"
        JifUsageInR.Size = New System.Drawing.Size(34, 21)
        JifUsageInR.TabIndex = 591
        JifUsageInR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifUsageInR.valrevexDisableBackColor = False
        JifUsageInR.valrevexDisableText = False
        JifUsageInR.valrevexDpArrayIndex = 1
        JifUsageInR.valrevexDpName = "JifUsageIn"
        JifUsageInR.valrevexGrpIndex = 1
        '
        'JifUsageOutR
        '
        JifUsageOutR.BackColor = System.Drawing.SystemColors.Control
        JifUsageOutR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifUsageOutR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifUsageOutR.ForeColor = System.Drawing.Color.Black
        JifUsageOutR.FormatToType = valrevexLabel.FormatType.None
        JifUsageOutR.Location = New System.Drawing.Point(290, 57)
        JifUsageOutR.Name = "JifUsageOutR"
        JifUsageOutR.Size = New System.Drawing.Size(34, 21)
        JifUsageOutR.TabIndex = 590
        JifUsageOutR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifUsageOutR.valrevexDisableBackColor = False
        JifUsageOutR.valrevexDisableText = False
        JifUsageOutR.valrevexDpArrayIndex = 1
        JifUsageOutR.valrevexDpName = "JifUsageOut"
        JifUsageOutR.valrevexGrpIndex = 1
        '
        'JifCntR
        '
        JifCntR.BackColor = System.Drawing.SystemColors.Control
        JifCntR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifCntR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifCntR.ForeColor = System.Drawing.Color.Black
        JifCntR.FormatToType = valrevexLabel.FormatType.None
        JifCntR.Location = New System.Drawing.Point(212, 57)
        JifCntR.Name = "JifCntR"
        JifCntR.Size = New System.Drawing.Size(44, 21)
        JifCntR.TabIndex = 589
        JifCntR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifCntR.valrevexDisableBackColor = False
        JifCntR.valrevexDisableText = False
        JifCntR.valrevexDpArrayIndex = 1
        JifCntR.valrevexDpName = "TotalBip2Count"
        JifCntR.valrevexGrpIndex = 1
        '
        'JifBerR
        '
        JifBerR.BackColor = System.Drawing.SystemColors.Control
        JifBerR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifBerR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifBerR.ForeColor = System.Drawing.Color.Black
        JifBerR.FormatToType = valrevexLabel.FormatType.None
        JifBerR.Location = New System.Drawing.Point(158, 57)
        JifBerR.Name = "JifBerR"
        JifBerR.Size = New System.Drawing.Size(54, 21)
        JifBerR.TabIndex = 588
        JifBerR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifBerR.valrevexDisableBackColor = False
        JifBerR.valrevexDisableText = False
        JifBerR.valrevexDpArrayIndex = 1
        JifBerR.valrevexDpName = "TotalBip2Ber"
        JifBerR.valrevexGrpIndex = 1
        '
        'JifStatusR
        '
        JifStatusR.BackColor = System.Drawing.SystemColors.Control
        JifStatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifStatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifStatusR.ForeColor = System.Drawing.Color.Black
        JifStatusR.FormatToType = valrevexLabel.FormatType.None
        JifStatusR.Location = New System.Drawing.Point(86, 57)
        JifStatusR.Name = "JifStatusR"
        JifStatusR.Size = New System.Drawing.Size(72, 21)
        JifStatusR.TabIndex = 587
        JifStatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifStatusR.valrevexDisableBackColor = False
        JifStatusR.valrevexDisableText = False
        JifStatusR.valrevexDpName = "Status-R"
        JifStatusR.valrevexGrpIndex = 1
        '
        'JifVnaR
        '
        JifVnaR.BackColor = System.Drawing.SystemColors.Control
        JifVnaR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifVnaR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifVnaR.ForeColor = System.Drawing.Color.Black
        JifVnaR.FormatToType = valrevexLabel.FormatType.None
        JifVnaR.Location = New System.Drawing.Point(48, 57)
        JifVnaR.Name = "JifVnaR"
        JifVnaR.Size = New System.Drawing.Size(38, 21)
        JifVnaR.TabIndex = 586
        JifVnaR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifVnaR.valrevexDisableBackColor = False
        JifVnaR.valrevexDisableText = False
        JifVnaR.valrevexDpArrayIndex = 1
        JifVnaR.valrevexDpName = "FarVna"
        JifVnaR.valrevexGrpIndex = 1
        '
        'Label7
        '
        Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(158, 8)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(99, 14)
        Label7.TabIndex = 584
        Label7.Text = "Errors"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(401, 8)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(80, 14)
        Label6.TabIndex = 579
        Label6.Text = "Source"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JifXmtTestL
        '
        JifXmtTestL.BackColor = System.Drawing.SystemColors.Window
        JifXmtTestL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        JifXmtTestL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifXmtTestL.ForeColor = System.Drawing.Color.Black
        JifXmtTestL.FormatToType = valrevexComboBox.FormatType.None
        JifXmtTestL.ItemHeight = 13
        JifXmtTestL.Location = New System.Drawing.Point(354, 36)
        JifXmtTestL.MaxDropDownItems = 17
        JifXmtTestL.Name = "JifXmtTestL"
        JifXmtTestL.Size = New System.Drawing.Size(47, 21)
        JifXmtTestL.TabIndex = 575
        JifXmtTestL.valrevexDisableText = False
        JifXmtTestL.valrevexDpAdditionalValue = ""
        JifXmtTestL.valrevexDpMax = 7
        JifXmtTestL.valrevexDpMin = 1
        JifXmtTestL.valrevexDpName = "JvtXmtByte"
        JifXmtTestL.valrevexGrpIndex = 1
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(324, 8)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(78, 14)
        Label5.TabIndex = 543
        Label5.Text = "Test"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJpTestOut
        '
        lblJpTestOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJpTestOut.Location = New System.Drawing.Point(354, 22)
        lblJpTestOut.Name = "lblJpTestOut"
        lblJpTestOut.Size = New System.Drawing.Size(47, 14)
        lblJpTestOut.TabIndex = 542
        lblJpTestOut.Text = "Out"
        lblJpTestOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJpTestOut.valrevexDpName = "JvtXmtByte"
        lblJpTestOut.valrevexGrpIndex = 1
        '
        'lblJpTestIn
        '
        lblJpTestIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJpTestIn.Location = New System.Drawing.Point(324, 22)
        lblJpTestIn.Name = "lblJpTestIn"
        lblJpTestIn.Size = New System.Drawing.Size(30, 14)
        lblJpTestIn.TabIndex = 541
        lblJpTestIn.Text = "In"
        lblJpTestIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJpTestIn.valrevexDpName = "JvtRcvByteL"
        lblJpTestIn.valrevexGrpIndex = 1
        '
        'JifUsageInL
        '
        JifUsageInL.BackColor = System.Drawing.SystemColors.Control
        JifUsageInL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifUsageInL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifUsageInL.ForeColor = System.Drawing.Color.Black
        JifUsageInL.FormatToType = valrevexLabel.FormatType.None
        JifUsageInL.Location = New System.Drawing.Point(256, 36)
        JifUsageInL.Name = "JifUsageInL"
        JifUsageInL.Size = New System.Drawing.Size(34, 21)
        JifUsageInL.TabIndex = 538
        JifUsageInL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifUsageInL.valrevexDisableBackColor = False
        JifUsageInL.valrevexDisableText = False
        JifUsageInL.valrevexDpName = "JifUsageIn"
        JifUsageInL.valrevexGrpIndex = 1
        '
        'lblUsageOut
        '
        lblUsageOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUsageOut.Location = New System.Drawing.Point(290, 22)
        lblUsageOut.Name = "lblUsageOut"
        lblUsageOut.Size = New System.Drawing.Size(34, 14)
        lblUsageOut.TabIndex = 535
        lblUsageOut.Text = "Out"
        lblUsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblUsageOut.valrevexDpName = "JifUsageOut"
        lblUsageOut.valrevexGrpIndex = 1
        '
        'lblJpUsageIn
        '
        lblJpUsageIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJpUsageIn.Location = New System.Drawing.Point(256, 22)
        lblJpUsageIn.Name = "lblJpUsageIn"
        lblJpUsageIn.Size = New System.Drawing.Size(34, 14)
        lblJpUsageIn.TabIndex = 534
        lblJpUsageIn.Text = "In"
        lblJpUsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJpUsageIn.valrevexDpName = "JifUsageIn"
        lblJpUsageIn.valrevexGrpIndex = 1
        '
        'JifCntL
        '
        JifCntL.BackColor = System.Drawing.SystemColors.Control
        JifCntL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifCntL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifCntL.ForeColor = System.Drawing.Color.Black
        JifCntL.FormatToType = valrevexLabel.FormatType.None
        JifCntL.Location = New System.Drawing.Point(212, 36)
        JifCntL.Name = "JifCntL"
        JifCntL.Size = New System.Drawing.Size(44, 21)
        JifCntL.TabIndex = 531
        JifCntL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifCntL.valrevexDisableBackColor = False
        JifCntL.valrevexDisableText = False
        JifCntL.valrevexDpName = "TotalBip2Count"
        JifCntL.valrevexGrpIndex = 1
        '
        'JifBerL
        '
        JifBerL.BackColor = System.Drawing.SystemColors.Control
        JifBerL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifBerL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifBerL.ForeColor = System.Drawing.Color.Black
        JifBerL.FormatToType = valrevexLabel.FormatType.None
        JifBerL.Location = New System.Drawing.Point(158, 36)
        JifBerL.Name = "JifBerL"
        JifBerL.Size = New System.Drawing.Size(54, 21)
        JifBerL.TabIndex = 530
        JifBerL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifBerL.valrevexDisableBackColor = False
        JifBerL.valrevexDisableText = False
        JifBerL.valrevexDpName = "TotalBip2Ber"
        JifBerL.valrevexGrpIndex = 1
        '
        'lblJpCount
        '
        lblJpCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJpCount.Location = New System.Drawing.Point(212, 22)
        lblJpCount.Name = "lblJpCount"
        lblJpCount.Size = New System.Drawing.Size(44, 14)
        lblJpCount.TabIndex = 529
        lblJpCount.Text = "CV"
        lblJpCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJpCount.valrevexDpName = "TotalBip2Count"
        lblJpCount.valrevexGrpIndex = 1
        '
        'lblJpBer
        '
        lblJpBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJpBer.Location = New System.Drawing.Point(158, 22)
        lblJpBer.Name = "lblJpBer"
        lblJpBer.Size = New System.Drawing.Size(54, 14)
        lblJpBer.TabIndex = 528
        lblJpBer.Text = "BER"
        lblJpBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJpBer.valrevexDpName = "TotalBip2Ber"
        lblJpBer.valrevexGrpIndex = 1
        '
        'JifStatusL
        '
        JifStatusL.BackColor = System.Drawing.SystemColors.Control
        JifStatusL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifStatusL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifStatusL.ForeColor = System.Drawing.Color.Black
        JifStatusL.FormatToType = valrevexLabel.FormatType.None
        JifStatusL.Location = New System.Drawing.Point(86, 36)
        JifStatusL.Name = "JifStatusL"
        JifStatusL.Size = New System.Drawing.Size(72, 21)
        JifStatusL.TabIndex = 526
        JifStatusL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifStatusL.valrevexDisableBackColor = False
        JifStatusL.valrevexDisableText = False
        JifStatusL.valrevexDpName = "Status-L"
        JifStatusL.valrevexGrpIndex = 1
        '
        'lblJpStatus
        '
        lblJpStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJpStatus.Location = New System.Drawing.Point(86, 22)
        lblJpStatus.Name = "lblJpStatus"
        lblJpStatus.Size = New System.Drawing.Size(72, 14)
        lblJpStatus.TabIndex = 525
        lblJpStatus.Text = "Status"
        lblJpStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJpStatus.valrevexDpName = "Status-Jif"
        lblJpStatus.valrevexGrpIndex = 1
        '
        'lblJpVna
        '
        lblJpVna.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJpVna.Location = New System.Drawing.Point(48, 22)
        lblJpVna.Name = "lblJpVna"
        lblJpVna.Size = New System.Drawing.Size(38, 14)
        lblJpVna.TabIndex = 524
        lblJpVna.Text = "VNA"
        lblJpVna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJpVna.valrevexDpName = "FarVna"
        lblJpVna.valrevexGrpIndex = 1
        '
        'JifVnaL
        '
        JifVnaL.BackColor = System.Drawing.SystemColors.Control
        JifVnaL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifVnaL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifVnaL.ForeColor = System.Drawing.Color.Black
        JifVnaL.FormatToType = valrevexLabel.FormatType.None
        JifVnaL.Location = New System.Drawing.Point(48, 36)
        JifVnaL.Name = "JifVnaL"
        JifVnaL.Size = New System.Drawing.Size(38, 21)
        JifVnaL.TabIndex = 522
        JifVnaL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifVnaL.valrevexDisableBackColor = False
        JifVnaL.valrevexDisableText = False
        JifVnaL.valrevexDpName = "FarVna"
        JifVnaL.valrevexGrpIndex = 1
        '
        'LJifUsageIn
        '
        LJifUsageIn.BackColor = System.Drawing.SystemColors.Control
        LJifUsageIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LJifUsageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LJifUsageIn.ForeColor = System.Drawing.Color.Black
        LJifUsageIn.FormatToType = valrevexLabel.FormatType.None
        LJifUsageIn.Location = New System.Drawing.Point(256, 36)
        LJifUsageIn.Name = "LJifUsageIn"
        LJifUsageIn.Size = New System.Drawing.Size(34, 21)
        LJifUsageIn.TabIndex = 604
        LJifUsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LJifUsageIn.valrevexDisableBackColor = False
        LJifUsageIn.valrevexDisableText = False
        LJifUsageIn.valrevexDpName = "JifUsageInMbs"
        LJifUsageIn.valrevexGrpIndex = 1
        LJifUsageIn.Visible = False
        '
        'RJifUsageIn
        '
        RJifUsageIn.BackColor = System.Drawing.SystemColors.Control
        RJifUsageIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RJifUsageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RJifUsageIn.ForeColor = System.Drawing.Color.Black
        RJifUsageIn.FormatToType = valrevexLabel.FormatType.None
        RJifUsageIn.Location = New System.Drawing.Point(256, 57)
        RJifUsageIn.Name = "RJifUsageIn"
        RJifUsageIn.Size = New System.Drawing.Size(34, 21)
        RJifUsageIn.TabIndex = 605
        RJifUsageIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RJifUsageIn.valrevexDisableBackColor = False
        RJifUsageIn.valrevexDisableText = False
        RJifUsageIn.valrevexDpArrayIndex = 1
        RJifUsageIn.valrevexDpName = "JifUsageInMbs"
        RJifUsageIn.valrevexGrpIndex = 1
        RJifUsageIn.Visible = False
        '
        'JifUsageOutL
        '
        JifUsageOutL.BackColor = System.Drawing.SystemColors.Control
        JifUsageOutL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        JifUsageOutL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        JifUsageOutL.ForeColor = System.Drawing.Color.Black
        JifUsageOutL.FormatToType = valrevexLabel.FormatType.None
        JifUsageOutL.Location = New System.Drawing.Point(290, 36)
        JifUsageOutL.Name = "JifUsageOutL"
        JifUsageOutL.Size = New System.Drawing.Size(34, 21)
        JifUsageOutL.TabIndex = 537
        JifUsageOutL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JifUsageOutL.valrevexDisableBackColor = False
        JifUsageOutL.valrevexDisableText = False
        JifUsageOutL.valrevexDpName = "JifUsageOut"
        JifUsageOutL.valrevexGrpIndex = 1
        '
        'LJifUsageOut
        '
        LJifUsageOut.BackColor = System.Drawing.SystemColors.Control
        LJifUsageOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LJifUsageOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LJifUsageOut.ForeColor = System.Drawing.Color.Black
        LJifUsageOut.FormatToType = valrevexLabel.FormatType.None
        LJifUsageOut.Location = New System.Drawing.Point(290, 36)
        LJifUsageOut.Name = "LJifUsageOut"
        LJifUsageOut.Size = New System.Drawing.Size(34, 21)
        LJifUsageOut.TabIndex = 606
        LJifUsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LJifUsageOut.valrevexDisableBackColor = False
        LJifUsageOut.valrevexDisableText = False
        LJifUsageOut.valrevexDpName = "JifUsageOutMbs"
        LJifUsageOut.valrevexGrpIndex = 1
        LJifUsageOut.Visible = False
        '
        'RJifUsageOut
        '
        RJifUsageOut.BackColor = System.Drawing.SystemColors.Control
        RJifUsageOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        RJifUsageOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RJifUsageOut.ForeColor = System.Drawing.Color.Black
        RJifUsageOut.FormatToType = valrevexLabel.FormatType.None
        RJifUsageOut.Location = New System.Drawing.Point(290, 57)
        RJifUsageOut.Name = "RJifUsageOut"
        RJifUsageOut.Size = New System.Drawing.Size(34, 21)
        RJifUsageOut.TabIndex = 607
        RJifUsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RJifUsageOut.valrevexDisableBackColor = False
        RJifUsageOut.valrevexDisableText = False
        RJifUsageOut.valrevexDpArrayIndex = 1
        RJifUsageOut.valrevexDpName = "JifUsageOutMbs"
        RJifUsageOut.valrevexGrpIndex = 1
        RJifUsageOut.Visible = False
        '
        'grbVport
        '
        grbVport.Controls.Add(Me.Vport4)
        grbVport.Controls.Add(Me.Vport3)
        grbVport.Controls.Add(Me.Vport2)
        grbVport.Controls.Add(Me.Vport1)
        grbVport.Controls.Add(Me.vp4Pdlbrd)
        grbVport.Controls.Add(Me.vp4Type)
        grbVport.Controls.Add(Me.vp3Pdlbrd)
        grbVport.Controls.Add(Me.vp3Type)
        grbVport.Controls.Add(Me.vp2Pdlbrd)
        grbVport.Controls.Add(Me.vp2Type)
        grbVport.Controls.Add(Me.vp1Pdlbrd)
        grbVport.Controls.Add(Me.vp1Type)
        grbVport.Controls.Add(Me.vpPdlBrd)
        grbVport.Controls.Add(Me.vpType)
        grbVport.Controls.Add(Me.vp4UsageOut)
        grbVport.Controls.Add(Me.vp4Cnt)
        grbVport.Controls.Add(Me.vp4UsageIn)
        grbVport.Controls.Add(Me.vp4Ber)
        grbVport.Controls.Add(Me.vp4Status)
        grbVport.Controls.Add(Me.vp4Vna)
        grbVport.Controls.Add(Me.vp3UsageOut)
        grbVport.Controls.Add(Me.vp3Cnt)
        grbVport.Controls.Add(Me.vp3UsageIn)
        grbVport.Controls.Add(Me.vp3Ber)
        grbVport.Controls.Add(Me.vp3Status)
        grbVport.Controls.Add(Me.vp3Vna)
        grbVport.Controls.Add(Me.vp2UsageOut)
        grbVport.Controls.Add(Me.vp2Cnt)
        grbVport.Controls.Add(Me.vp2UsageIn)
        grbVport.Controls.Add(Me.vp2Ber)
        grbVport.Controls.Add(Me.vp2Status)
        grbVport.Controls.Add(Me.vp2Vna)
        grbVport.Controls.Add(Me.vp1UsageOut)
        grbVport.Controls.Add(Me.vp1Cnt)
        grbVport.Controls.Add(Me.vp1UsageIn)
        grbVport.Controls.Add(Me.vp1Ber)
        grbVport.Controls.Add(Me.vp1Status)
        grbVport.Controls.Add(Me.vp1Vna)
        grbVport.Controls.Add(Me.lblvpUsageOut)
        grbVport.Controls.Add(Me.lblVpCnt)
        grbVport.Controls.Add(Me.lblvpUsageIn)
        grbVport.Controls.Add(Me.lblVpBer)
        grbVport.Controls.Add(Me.lblvpStatus)
        grbVport.Controls.Add(Me.lblVpVna)
        grbVport.Controls.Add(Me.UsageInVp1)
        grbVport.Controls.Add(Me.UsageInVp2)
        grbVport.Controls.Add(Me.UsageInVp3)
        grbVport.Controls.Add(Me.UsageInVp4)
        grbVport.Controls.Add(Me.UsageOutVp1)
        grbVport.Controls.Add(Me.UsageOutVp2)
        grbVport.Controls.Add(Me.UsageOutVp3)
        grbVport.Controls.Add(Me.UsageOutVp4)
        grbVport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        grbVport.Location = New System.Drawing.Point(2, 82)
        grbVport.Name = "grbVport"
        grbVport.Size = New System.Drawing.Size(489, 112)
        grbVport.TabIndex = 83
        grbVport.TabStop = False
        grbVport.Text = "VPorts"
        '
        'Vport4
        '
        Vport4.BackColor = System.Drawing.SystemColors.Window
        Vport4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Vport4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vport4.ForeColor = System.Drawing.Color.Black
        Vport4.Location = New System.Drawing.Point(6, 85)
        Vport4.Name = "Vport4"
        Vport4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Vport4.Size = New System.Drawing.Size(32, 21)
        Vport4.TabIndex = 595
        Vport4.Text = "4"
        Vport4.UseVisualStyleBackColor = False
        Vport4.valrevexDisableBackColor = False
        Vport4.valrevexDisableText = False
        Vport4.valrevexDpArrayIndex = 3
        Vport4.valrevexDpName = "PortVpAssigned"
        Vport4.valrevexGrpIndex = 1
        '
        'Vport3
        '
        Vport3.BackColor = System.Drawing.SystemColors.Window
        Vport3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Vport3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vport3.ForeColor = System.Drawing.Color.Black
        Vport3.Location = New System.Drawing.Point(6, 64)
        Vport3.Name = "Vport3"
        Vport3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Vport3.Size = New System.Drawing.Size(32, 21)
        Vport3.TabIndex = 594
        Vport3.Text = "3"
        Vport3.UseVisualStyleBackColor = False
        Vport3.valrevexDisableBackColor = False
        Vport3.valrevexDisableText = False
        Vport3.valrevexDpArrayIndex = 2
        Vport3.valrevexDpName = "PortVpAssigned"
        Vport3.valrevexGrpIndex = 1
        '
        'Vport2
        '
        Vport2.BackColor = System.Drawing.SystemColors.Window
        Vport2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Vport2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vport2.ForeColor = System.Drawing.Color.Black
        Vport2.Location = New System.Drawing.Point(6, 43)
        Vport2.Name = "Vport2"
        Vport2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Vport2.Size = New System.Drawing.Size(32, 21)
        Vport2.TabIndex = 593
        Vport2.Text = "2"
        Vport2.UseVisualStyleBackColor = False
        Vport2.valrevexDisableBackColor = False
        Vport2.valrevexDisableText = False
        Vport2.valrevexDpArrayIndex = 1
        Vport2.valrevexDpName = "PortVpAssigned"
        Vport2.valrevexGrpIndex = 1
        '
        'Vport1
        '
        Vport1.BackColor = System.Drawing.SystemColors.Window
        Vport1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Vport1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vport1.ForeColor = System.Drawing.Color.Black
        Vport1.Location = New System.Drawing.Point(6, 22)
        Vport1.Name = "Vport1"
        Vport1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Vport1.Size = New System.Drawing.Size(32, 21)
        Vport1.TabIndex = 592
        Vport1.Text = "1"
        Vport1.UseVisualStyleBackColor = False
        Vport1.valrevexDisableBackColor = False
        Vport1.valrevexDisableText = False
        Vport1.valrevexDpName = "PortVpAssigned"
        Vport1.valrevexGrpIndex = 1
        '
        'vp4Pdlbrd
        '
        vp4Pdlbrd.BackColor = System.Drawing.SystemColors.Control
        vp4Pdlbrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp4Pdlbrd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp4Pdlbrd.ForeColor = System.Drawing.Color.Black
        vp4Pdlbrd.FormatToType = valrevexLabel.FormatType.None
        vp4Pdlbrd.Location = New System.Drawing.Point(393, 85)
        vp4Pdlbrd.Name = "vp4Pdlbrd"
        vp4Pdlbrd.Size = New System.Drawing.Size(88, 21)
        vp4Pdlbrd.TabIndex = 569
        vp4Pdlbrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp4Pdlbrd.valrevexDisableBackColor = False
        vp4Pdlbrd.valrevexDisableText = False
        vp4Pdlbrd.valrevexDpName = "Vp4Pdl"
        vp4Pdlbrd.valrevexGrpIndex = 1
        '
        'vp4Type
        '
        vp4Type.BackColor = System.Drawing.SystemColors.Control
        vp4Type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp4Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp4Type.ForeColor = System.Drawing.Color.Black
        vp4Type.FormatToType = valrevexLabel.FormatType.None
        vp4Type.Location = New System.Drawing.Point(309, 85)
        vp4Type.Name = "vp4Type"
        vp4Type.Size = New System.Drawing.Size(84, 21)
        vp4Type.TabIndex = 568
        vp4Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp4Type.valrevexDisableBackColor = False
        vp4Type.valrevexDisableText = False
        vp4Type.valrevexDpArrayIndex = 3
        vp4Type.valrevexDpName = "VpUnitId"
        vp4Type.valrevexGrpIndex = 1
        '
        'vp3Pdlbrd
        '
        vp3Pdlbrd.BackColor = System.Drawing.SystemColors.Control
        vp3Pdlbrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp3Pdlbrd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp3Pdlbrd.ForeColor = System.Drawing.Color.Black
        vp3Pdlbrd.FormatToType = valrevexLabel.FormatType.None
        vp3Pdlbrd.Location = New System.Drawing.Point(393, 64)
        vp3Pdlbrd.Name = "vp3Pdlbrd"
        vp3Pdlbrd.Size = New System.Drawing.Size(88, 21)
        vp3Pdlbrd.TabIndex = 567
        vp3Pdlbrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp3Pdlbrd.valrevexDisableBackColor = False
        vp3Pdlbrd.valrevexDisableText = False
        vp3Pdlbrd.valrevexDpName = "Vp3Pdl"
        vp3Pdlbrd.valrevexGrpIndex = 1
        '
        'vp3Type
        '
        vp3Type.BackColor = System.Drawing.SystemColors.Control
        vp3Type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp3Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp3Type.ForeColor = System.Drawing.Color.Black
        vp3Type.FormatToType = valrevexLabel.FormatType.None
        vp3Type.Location = New System.Drawing.Point(309, 64)
        vp3Type.Name = "vp3Type"
        vp3Type.Size = New System.Drawing.Size(84, 21)
        vp3Type.TabIndex = 566
        vp3Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp3Type.valrevexDisableBackColor = False
        vp3Type.valrevexDisableText = False
        vp3Type.valrevexDpArrayIndex = 2
        vp3Type.valrevexDpName = "VpUnitId"
        vp3Type.valrevexGrpIndex = 1
        '
        'vp2Pdlbrd
        '
        vp2Pdlbrd.BackColor = System.Drawing.SystemColors.Control
        vp2Pdlbrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp2Pdlbrd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp2Pdlbrd.ForeColor = System.Drawing.Color.Black
        vp2Pdlbrd.FormatToType = valrevexLabel.FormatType.None
        vp2Pdlbrd.Location = New System.Drawing.Point(393, 43)
        vp2Pdlbrd.Name = "vp2Pdlbrd"
        vp2Pdlbrd.Size = New System.Drawing.Size(88, 21)
        vp2Pdlbrd.TabIndex = 565
        vp2Pdlbrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp2Pdlbrd.valrevexDisableBackColor = False
        vp2Pdlbrd.valrevexDisableText = False
        vp2Pdlbrd.valrevexDpName = "Vp2Pdl"
        vp2Pdlbrd.valrevexGrpIndex = 1
        '
        'vp2Type
        '
        vp2Type.BackColor = System.Drawing.SystemColors.Control
        vp2Type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp2Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp2Type.ForeColor = System.Drawing.Color.Black
        vp2Type.FormatToType = valrevexLabel.FormatType.None
        vp2Type.Location = New System.Drawing.Point(309, 43)
        vp2Type.Name = "vp2Type"
        vp2Type.Size = New System.Drawing.Size(84, 21)
        vp2Type.TabIndex = 564
        vp2Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp2Type.valrevexDisableBackColor = False
        vp2Type.valrevexDisableText = False
        vp2Type.valrevexDpArrayIndex = 1
        vp2Type.valrevexDpName = "VpUnitId"
        vp2Type.valrevexGrpIndex = 1
        '
        'vp1Pdlbrd
        '
        vp1Pdlbrd.BackColor = System.Drawing.SystemColors.Control
        vp1Pdlbrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp1Pdlbrd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp1Pdlbrd.ForeColor = System.Drawing.Color.Black
        vp1Pdlbrd.FormatToType = valrevexLabel.FormatType.None
        vp1Pdlbrd.Location = New System.Drawing.Point(393, 22)
        vp1Pdlbrd.Name = "vp1Pdlbrd"
        vp1Pdlbrd.Size = New System.Drawing.Size(88, 21)
        vp1Pdlbrd.TabIndex = 563
        vp1Pdlbrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp1Pdlbrd.valrevexDisableBackColor = False
        vp1Pdlbrd.valrevexDisableText = False
        vp1Pdlbrd.valrevexDpName = "Vp1Pdl"
        vp1Pdlbrd.valrevexGrpIndex = 1
        '
        'vp1Type
        '
        vp1Type.BackColor = System.Drawing.SystemColors.Control
        vp1Type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp1Type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp1Type.ForeColor = System.Drawing.Color.Black
        vp1Type.FormatToType = valrevexLabel.FormatType.None
        vp1Type.Location = New System.Drawing.Point(309, 22)
        vp1Type.Name = "vp1Type"
        vp1Type.Size = New System.Drawing.Size(84, 21)
        vp1Type.TabIndex = 562
        vp1Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp1Type.valrevexDisableBackColor = False
        vp1Type.valrevexDisableText = False
        vp1Type.valrevexDpName = "VpUnitId"
        vp1Type.valrevexGrpIndex = 1
        '
        'vpPdlBrd
        '
        vpPdlBrd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vpPdlBrd.Location = New System.Drawing.Point(393, 8)
        vpPdlBrd.Name = "vpPdlBrd"
        vpPdlBrd.Size = New System.Drawing.Size(88, 14)
        vpPdlBrd.TabIndex = 561
        vpPdlBrd.Text = "Paddleboard"
        vpPdlBrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vpPdlBrd.valrevexDpName = "Vp1Pdl"
        vpPdlBrd.valrevexGrpIndex = 1
        '
        'vpType
        '
        vpType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vpType.Location = New System.Drawing.Point(309, 8)
        vpType.Name = "vpType"
        vpType.Size = New System.Drawing.Size(84, 14)
        vpType.TabIndex = 560
        vpType.Text = "Unit Type"
        vpType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vpType.valrevexDpName = "VpUnitId"
        vpType.valrevexGrpIndex = 1
        '
        'vp4UsageOut
        '
        vp4UsageOut.BackColor = System.Drawing.SystemColors.Control
        vp4UsageOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp4UsageOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp4UsageOut.ForeColor = System.Drawing.Color.Black
        vp4UsageOut.FormatToType = valrevexLabel.FormatType.None
        vp4UsageOut.Location = New System.Drawing.Point(275, 85)
        vp4UsageOut.Name = "vp4UsageOut"
        vp4UsageOut.Size = New System.Drawing.Size(34, 21)
        vp4UsageOut.TabIndex = 557
        vp4UsageOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp4UsageOut.valrevexDisableBackColor = False
        vp4UsageOut.valrevexDisableText = False
        vp4UsageOut.valrevexDpArrayIndex = 3
        vp4UsageOut.valrevexDpName = "VpUsageOut"
        vp4UsageOut.valrevexGrpIndex = 1
        '
        'vp4Cnt
        '
        vp4Cnt.BackColor = System.Drawing.SystemColors.Control
        vp4Cnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        vp4Cnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vp4Cnt.ForeColor = System.Drawing.Color.Black
        vp4Cnt.FormatToType = valrevexLabel.FormatType.None
        vp4Cnt.Location = New System.Drawing.Point(197, 85)
        vp4Cnt.Name = "vp4Cnt"
        vp4Cnt.Size = New System.Drawing.Size(44, 21)
        vp4Cnt.TabIndex = 556
        vp4Cnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        vp4Cnt.valrevexDisableBackColor = False
        vp4Cnt.valrevexDisableText = False
        vp4Cnt.valrevexDpArrayIndex = 3
        vp4Cnt.valrevexDpName = "VpBerCount"
        vp4Cnt.valrevexGrpIndex = 1
        '
        'vp4UsageIn
        '
        vp4UsageIn.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
