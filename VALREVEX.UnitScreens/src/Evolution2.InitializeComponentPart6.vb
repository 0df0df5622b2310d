Partial Public Class Evolution2
Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
		Me.CbwStatus23.TabIndex = 433
		Me.CbwStatus23.Text = "-"
		Me.CbwStatus23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CbwStatus23.valrevexDisableBackColor = false
		Me.CbwStatus23.valrevexDisableText = false
		Me.CbwStatus23.valrevexDpName = "VtCbwStatusL23"
		Me.CbwStatus23.valrevexGrpIndex = 2
		Me.CbwStatus24.BackColor = System.Drawing.SystemColors.Control
		Me.CbwStatus24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CbwStatus24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CbwStatus24.ForeColor = System.Drawing.Color.Black
		Me.CbwStatus24.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.CbwStatus24.Location = New System.Drawing.Point(233, 197)
		Me.CbwStatus24.Name = "CbwStatus24"
		Me.CbwStatus24.Size = New System.Drawing.Size(41, 21)
		Me.CbwStatus24.TabIndex = 435
		Me.CbwStatus24.Text = "-"
		Me.CbwStatus24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CbwStatus24.valrevexDisableBackColor = false
		Me.CbwStatus24.valrevexDisableText = false
		Me.CbwStatus24.valrevexDpName = "VtCbwStatusL24"
		Me.CbwStatus24.valrevexGrpIndex = 2
		Me.WanStatus23.BackColor = System.Drawing.SystemColors.Control
		Me.WanStatus23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.WanStatus23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WanStatus23.ForeColor = System.Drawing.Color.Black
		Me.WanStatus23.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.WanStatus23.Location = New System.Drawing.Point(193, 177)
		Me.WanStatus23.Name = "WanStatus23"
		Me.WanStatus23.Size = New System.Drawing.Size(41, 21)
		Me.WanStatus23.TabIndex = 432
		Me.WanStatus23.Text = "-"
		Me.WanStatus23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.WanStatus23.valrevexDisableBackColor = false
		Me.WanStatus23.valrevexDisableText = false
		Me.WanStatus23.valrevexDpName = "VtWanStatusL23"
		Me.WanStatus23.valrevexGrpIndex = 2
		Me.WanStatus24.BackColor = System.Drawing.SystemColors.Control
		Me.WanStatus24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.WanStatus24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WanStatus24.ForeColor = System.Drawing.Color.Black
		Me.WanStatus24.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.WanStatus24.Location = New System.Drawing.Point(193, 197)
		Me.WanStatus24.Name = "WanStatus24"
		Me.WanStatus24.Size = New System.Drawing.Size(41, 21)
		Me.WanStatus24.TabIndex = 434
		Me.WanStatus24.Text = "-"
		Me.WanStatus24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.WanStatus24.valrevexDisableBackColor = false
		Me.WanStatus24.valrevexDisableText = false
		Me.WanStatus24.valrevexDpName = "VtWanStatusL24"
		Me.WanStatus24.valrevexGrpIndex = 2
		Me.CbwStatus25.BackColor = System.Drawing.SystemColors.Control
		Me.CbwStatus25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CbwStatus25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CbwStatus25.ForeColor = System.Drawing.Color.Black
		Me.CbwStatus25.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.CbwStatus25.Location = New System.Drawing.Point(233, 217)
		Me.CbwStatus25.Name = "CbwStatus25"
		Me.CbwStatus25.Size = New System.Drawing.Size(41, 21)
		Me.CbwStatus25.TabIndex = 437
		Me.CbwStatus25.Text = "-"
		Me.CbwStatus25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CbwStatus25.valrevexDisableBackColor = false
		Me.CbwStatus25.valrevexDisableText = false
		Me.CbwStatus25.valrevexDpName = "VtCbwStatusL25"
		Me.CbwStatus25.valrevexGrpIndex = 2
		Me.CbwStatus26.BackColor = System.Drawing.SystemColors.Control
		Me.CbwStatus26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CbwStatus26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CbwStatus26.ForeColor = System.Drawing.Color.Black
		Me.CbwStatus26.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.CbwStatus26.Location = New System.Drawing.Point(233, 237)
		Me.CbwStatus26.Name = "CbwStatus26"
		Me.CbwStatus26.Size = New System.Drawing.Size(41, 21)
		Me.CbwStatus26.TabIndex = 439
		Me.CbwStatus26.Text = "-"
		Me.CbwStatus26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CbwStatus26.valrevexDisableBackColor = false
		Me.CbwStatus26.valrevexDisableText = false
		Me.CbwStatus26.valrevexDpName = "VtCbwStatusL26"
		Me.CbwStatus26.valrevexGrpIndex = 2
		Me.WanStatus25.BackColor = System.Drawing.SystemColors.Control
		Me.WanStatus25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.WanStatus25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WanStatus25.ForeColor = System.Drawing.Color.Black
		Me.WanStatus25.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.WanStatus25.Location = New System.Drawing.Point(193, 217)
		Me.WanStatus25.Name = "WanStatus25"
		Me.WanStatus25.Size = New System.Drawing.Size(41, 21)
		Me.WanStatus25.TabIndex = 436
		Me.WanStatus25.Text = "-"
		Me.WanStatus25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.WanStatus25.valrevexDisableBackColor = false
		Me.WanStatus25.valrevexDisableText = false
		Me.WanStatus25.valrevexDpName = "VtWanStatusL25"
		Me.WanStatus25.valrevexGrpIndex = 2
		Me.WanStatus26.BackColor = System.Drawing.SystemColors.Control
		Me.WanStatus26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.WanStatus26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WanStatus26.ForeColor = System.Drawing.Color.Black
		Me.WanStatus26.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.WanStatus26.Location = New System.Drawing.Point(193, 237)
		Me.WanStatus26.Name = "WanStatus26"
		Me.WanStatus26.Size = New System.Drawing.Size(41, 21)
		Me.WanStatus26.TabIndex = 438
		Me.WanStatus26.Text = "-"
		Me.WanStatus26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.WanStatus26.valrevexDisableBackColor = false
		Me.WanStatus26.valrevexDisableText = false
		Me.WanStatus26.valrevexDpName = "VtWanStatusL26"
		Me.WanStatus26.valrevexGrpIndex = 2
		Me.CbwStatus27.BackColor = System.Drawing.SystemColors.Control
		Me.CbwStatus27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CbwStatus27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CbwStatus27.ForeColor = System.Drawing.Color.Black
		Me.CbwStatus27.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.CbwStatus27.Location = New System.Drawing.Point(233, 257)
		Me.CbwStatus27.Name = "CbwStatus27"
		Me.CbwStatus27.Size = New System.Drawing.Size(41, 21)
		Me.CbwStatus27.TabIndex = 441
		Me.CbwStatus27.Text = "-"
		Me.CbwStatus27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CbwStatus27.valrevexDisableBackColor = false
		Me.CbwStatus27.valrevexDisableText = false
		Me.CbwStatus27.valrevexDpName = "VtCbwStatusL27"
		Me.CbwStatus27.valrevexGrpIndex = 2
		Me.CbwStatus28.BackColor = System.Drawing.SystemColors.Control
		Me.CbwStatus28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CbwStatus28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CbwStatus28.ForeColor = System.Drawing.Color.Black
		Me.CbwStatus28.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.CbwStatus28.Location = New System.Drawing.Point(233, 277)
		Me.CbwStatus28.Name = "CbwStatus28"
		Me.CbwStatus28.Size = New System.Drawing.Size(41, 21)
		Me.CbwStatus28.TabIndex = 443
		Me.CbwStatus28.Text = "-"
		Me.CbwStatus28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CbwStatus28.valrevexDisableBackColor = false
		Me.CbwStatus28.valrevexDisableText = false
		Me.CbwStatus28.valrevexDpName = "VtCbwStatusL28"
		Me.CbwStatus28.valrevexGrpIndex = 2
		Me.WanStatus27.BackColor = System.Drawing.SystemColors.Control
		Me.WanStatus27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.WanStatus27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WanStatus27.ForeColor = System.Drawing.Color.Black
		Me.WanStatus27.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.WanStatus27.Location = New System.Drawing.Point(193, 257)
		Me.WanStatus27.Name = "WanStatus27"
		Me.WanStatus27.Size = New System.Drawing.Size(41, 21)
		Me.WanStatus27.TabIndex = 440
		Me.WanStatus27.Text = "-"
		Me.WanStatus27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.WanStatus27.valrevexDisableBackColor = false
		Me.WanStatus27.valrevexDisableText = false
		Me.WanStatus27.valrevexDpName = "VtWanStatusL27"
		Me.WanStatus27.valrevexGrpIndex = 2
		Me.WanStatus28.BackColor = System.Drawing.SystemColors.Control
		Me.WanStatus28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.WanStatus28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WanStatus28.ForeColor = System.Drawing.Color.Black
		Me.WanStatus28.FormatToType = CType(0, valrevexLabel.FormatType)
		Me.WanStatus28.Location = New System.Drawing.Point(193, 277)
		Me.WanStatus28.Name = "WanStatus28"
		Me.WanStatus28.Size = New System.Drawing.Size(41, 21)
		Me.WanStatus28.TabIndex = 442
		Me.WanStatus28.Text = "-"
		Me.WanStatus28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.WanStatus28.valrevexDisableBackColor = false
		Me.WanStatus28.valrevexDisableText = false
		Me.WanStatus28.valrevexDpName = "VtWanStatusL28"
		Me.WanStatus28.valrevexGrpIndex = 2
		Me.Label80.BackColor = System.Drawing.Color.Black
		Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label80.Location = New System.Drawing.Point(608, 322)
		Me.Label80.Name = "Label80"
		Me.Label80.Size = New System.Drawing.Size(1, 14)
		Me.Label80.TabIndex = 548
		Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label75.BackColor = System.Drawing.Color.Black
		Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label75.Location = New System.Drawing.Point(285, 322)
		Me.Label75.Name = "Label75"
		Me.Label75.Size = New System.Drawing.Size(1, 14)
		Me.Label75.TabIndex = 548
		Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label79.BackColor = System.Drawing.Color.Black
		Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label79.Location = New System.Drawing.Point(327, 322)
		Me.Label79.Name = "Label79"
		Me.Label79.Size = New System.Drawing.Size(1, 14)
		Me.Label79.TabIndex = 548
		Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label74.BackColor = System.Drawing.Color.Black
		Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label74.Location = New System.Drawing.Point(4, 322)
		Me.Label74.Name = "Label74"
		Me.Label74.Size = New System.Drawing.Size(1, 14)
		Me.Label74.TabIndex = 548
		Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label78.BackColor = System.Drawing.Color.Black
		Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label78.Location = New System.Drawing.Point(519, 336)
		Me.Label78.Name = "Label78"
		Me.Label78.Size = New System.Drawing.Size(90, 1)
		Me.Label78.TabIndex = 302
		Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label73.BackColor = System.Drawing.Color.Black
		Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label73.Location = New System.Drawing.Point(196, 336)
		Me.Label73.Name = "Label73"
		Me.Label73.Size = New System.Drawing.Size(90, 1)
		Me.Label73.TabIndex = 302
		Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label77.BackColor = System.Drawing.Color.Black
		Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label77.Location = New System.Drawing.Point(327, 336)
		Me.Label77.Name = "Label77"
		Me.Label77.Size = New System.Drawing.Size(90, 1)
		Me.Label77.TabIndex = 302
		Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label72.BackColor = System.Drawing.Color.Black
		Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label72.Location = New System.Drawing.Point(4, 336)
		Me.Label72.Name = "Label72"
		Me.Label72.Size = New System.Drawing.Size(90, 1)
		Me.Label72.TabIndex = 302
		Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblCbwRangeStatusRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCbwRangeStatusRight.Location = New System.Drawing.Point(418, 329)
		Me.lblCbwRangeStatusRight.Name = "lblCbwRangeStatusRight"
		Me.lblCbwRangeStatusRight.Size = New System.Drawing.Size(105, 14)
		Me.lblCbwRangeStatusRight.TabIndex = 211
		Me.lblCbwRangeStatusRight.Text = "CBW-R (1-28)"
		Me.lblCbwRangeStatusRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblCbwRangeStatusLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCbwRangeStatusLeft.Location = New System.Drawing.Point(95, 329)
		Me.lblCbwRangeStatusLeft.Name = "lblCbwRangeStatusLeft"
		Me.lblCbwRangeStatusLeft.Size = New System.Drawing.Size(105, 14)
		Me.lblCbwRangeStatusLeft.TabIndex = 211
		Me.lblCbwRangeStatusLeft.Text = "CBW-L (1-28)"
		Me.lblCbwRangeStatusLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.tabTestSetup.BackColor = System.Drawing.SystemColors.Control
		Me.tabTestSetup.Controls.Add(Me.lblCbwRPortDisabledTest)
		Me.tabTestSetup.Controls.Add(Me.lblCbwLPortDisabledTest)
		Me.tabTestSetup.Controls.Add(Me.pnlTestRight)
		Me.tabTestSetup.Controls.Add(Me.pnlTestLeft)
		Me.tabTestSetup.Controls.Add(Me.Label81)
		Me.tabTestSetup.Controls.Add(Me.Label82)
		Me.tabTestSetup.Controls.Add(Me.Label83)
		Me.tabTestSetup.Controls.Add(Me.Label84)
		Me.tabTestSetup.Controls.Add(Me.Label138)
		Me.tabTestSetup.Controls.Add(Me.Label139)
		Me.tabTestSetup.Controls.Add(Me.Label140)
		Me.tabTestSetup.Controls.Add(Me.Label141)
		Me.tabTestSetup.Controls.Add(Me.lblCbwRangeTestRight)
		Me.tabTestSetup.Controls.Add(Me.lblCbwRangeTestLeft)
		Me.tabTestSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabTestSetup.Location = New System.Drawing.Point(4, 23)
		Me.tabTestSetup.Name = "tabTestSetup"
		Me.tabTestSetup.Padding = New System.Windows.Forms.Padding(3)
		Me.tabTestSetup.Size = New System.Drawing.Size(617, 352)
		Me.tabTestSetup.TabIndex = 1
		Me.tabTestSetup.Text = "Test Setup"
		Me.lblCbwRPortDisabledTest.AutoSize = true
		Me.lblCbwRPortDisabledTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCbwRPortDisabledTest.Location = New System.Drawing.Point(434, 150)
		Me.lblCbwRPortDisabledTest.Name = "lblCbwRPortDisabledTest"
		Me.lblCbwRPortDisabledTest.Size = New System.Drawing.Size(147, 14)
		Me.lblCbwRPortDisabledTest.TabIndex = 743
		Me.lblCbwRPortDisabledTest.Text = "CBW-R Port is disabled"
		Me.lblCbwLPortDisabledTest.AutoSize = true
		Me.lblCbwLPortDisabledTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCbwLPortDisabledTest.Location = New System.Drawing.Point(100, 150)
		Me.lblCbwLPortDisabledTest.Name = "lblCbwLPortDisabledTest"
		Me.lblCbwLPortDisabledTest.Size = New System.Drawing.Size(145, 14)
		Me.lblCbwLPortDisabledTest.TabIndex = 744
		Me.lblCbwLPortDisabledTest.Text = "CBW-L Port is disabled"
		Me.pnlTestRight.Controls.Add(Me.lblVtTestCol3)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR28)
		Me.pnlTestRight.Controls.Add(Me.lblCbwTestCol3)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR28)
		Me.pnlTestRight.Controls.Add(Me.lblVt29)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR14)
		Me.pnlTestRight.Controls.Add(Me.lblVt30)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR14)
		Me.pnlTestRight.Controls.Add(Me.lblVt33)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR26)
		Me.pnlTestRight.Controls.Add(Me.lblVt39)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR26)
		Me.pnlTestRight.Controls.Add(Me.lblVt31)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR12)
		Me.pnlTestRight.Controls.Add(Me.lblVt37)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR12)
		Me.pnlTestRight.Controls.Add(Me.lblVt34)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR20)
		Me.pnlTestRight.Controls.Add(Me.lblVt40)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR20)
		Me.pnlTestRight.Controls.Add(Me.lblVt35)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR6)
		Me.pnlTestRight.Controls.Add(Me.lblVt41)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR6)
		Me.pnlTestRight.Controls.Add(Me.lblVt32)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR27)
		Me.pnlTestRight.Controls.Add(Me.lblVt38)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR27)
		Me.pnlTestRight.Controls.Add(Me.lblVt36)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR13)
		Me.pnlTestRight.Controls.Add(Me.lblVt42)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR13)
		Me.pnlTestRight.Controls.Add(Me.lblWanTestCol3)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR25)
		Me.pnlTestRight.Controls.Add(Me.lblCbwTestCol4)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR25)
		Me.pnlTestRight.Controls.Add(Me.lblWanTestCol4)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR11)
		Me.pnlTestRight.Controls.Add(Me.lblVtTestCol4)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR11)
		Me.pnlTestRight.Controls.Add(Me.lblVt43)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR19)
		Me.pnlTestRight.Controls.Add(Me.lblVt44)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR19)
		Me.pnlTestRight.Controls.Add(Me.lblVt47)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR5)
		Me.pnlTestRight.Controls.Add(Me.lblVt53)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR5)
		Me.pnlTestRight.Controls.Add(Me.lblVt45)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR24)
		Me.pnlTestRight.Controls.Add(Me.lblVt51)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR24)
		Me.pnlTestRight.Controls.Add(Me.lblVt48)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR10)
		Me.pnlTestRight.Controls.Add(Me.lblVt54)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR10)
		Me.pnlTestRight.Controls.Add(Me.lblVt49)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR23)
		Me.pnlTestRight.Controls.Add(Me.lblVt55)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR23)
		Me.pnlTestRight.Controls.Add(Me.lblVt46)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR9)
		Me.pnlTestRight.Controls.Add(Me.lblVt52)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR9)
		Me.pnlTestRight.Controls.Add(Me.lblVt50)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR18)
		Me.pnlTestRight.Controls.Add(Me.lblVt56)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR18)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR1)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR4)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR1)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR4)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR15)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR22)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR15)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR22)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR2)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR8)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR2)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR8)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR16)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR17)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR16)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR17)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR7)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR3)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR7)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR3)
		Me.pnlTestRight.Controls.Add(Me.VtWanTestSetupR21)
		Me.pnlTestRight.Controls.Add(Me.VtCbwTestSetupR21)
		Me.pnlTestRight.Location = New System.Drawing.Point(325, 7)
		Me.pnlTestRight.Name = "pnlTestRight"
		Me.pnlTestRight.Size = New System.Drawing.Size(284, 308)
		Me.pnlTestRight.TabIndex = 742
		Me.pnlTestRight.Visible = false
		Me.lblVtTestCol3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVtTestCol3.Location = New System.Drawing.Point(7, 1)
		Me.lblVtTestCol3.Name = "lblVtTestCol3"
		Me.lblVtTestCol3.Size = New System.Drawing.Size(32, 14)
		Me.lblVtTestCol3.TabIndex = 665
		Me.lblVtTestCol3.Text = "VTU"
		Me.lblVtTestCol3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.VtCbwTestSetupR28.BackColor = System.Drawing.SystemColors.Window
		Me.VtCbwTestSetupR28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtCbwTestSetupR28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtCbwTestSetupR28.ForeColor = System.Drawing.Color.Black
		Me.VtCbwTestSetupR28.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtCbwTestSetupR28.ItemHeight = 13
		Me.VtCbwTestSetupR28.Location = New System.Drawing.Point(232, 277)
		Me.VtCbwTestSetupR28.MaxDropDownItems = CType(15,Short)
		Me.VtCbwTestSetupR28.Name = "VtCbwTestSetupR28"
		Me.VtCbwTestSetupR28.Size = New System.Drawing.Size(41, 20)
		Me.VtCbwTestSetupR28.TabIndex = 740
		Me.VtCbwTestSetupR28.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR28.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR28.valrevexDisableText = false
		Me.VtCbwTestSetupR28.valrevexDpAdditionalValue = "-"
		Me.VtCbwTestSetupR28.valrevexDpMax = CType(15,Short)
		Me.VtCbwTestSetupR28.valrevexDpMin = CType(1,Short)
		Me.VtCbwTestSetupR28.valrevexDpName = "VtCbwTestSetupR28"
		Me.VtCbwTestSetupR28.valrevexGrpIndex = 2
		Me.lblCbwTestCol3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCbwTestCol3.Location = New System.Drawing.Point(80, 1)
		Me.lblCbwTestCol3.Name = "lblCbwTestCol3"
		Me.lblCbwTestCol3.Size = New System.Drawing.Size(41, 14)
		Me.lblCbwTestCol3.TabIndex = 646
		Me.lblCbwTestCol3.Text = "CBW"
		Me.lblCbwTestCol3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.VtWanTestSetupR28.BackColor = System.Drawing.SystemColors.Window
		Me.VtWanTestSetupR28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtWanTestSetupR28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtWanTestSetupR28.ForeColor = System.Drawing.Color.Black
		Me.VtWanTestSetupR28.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtWanTestSetupR28.ItemHeight = 13
		Me.VtWanTestSetupR28.Location = New System.Drawing.Point(192, 277)
		Me.VtWanTestSetupR28.MaxDropDownItems = CType(15,Short)
		Me.VtWanTestSetupR28.Name = "VtWanTestSetupR28"
		Me.VtWanTestSetupR28.Size = New System.Drawing.Size(41, 20)
		Me.VtWanTestSetupR28.TabIndex = 740
		Me.VtWanTestSetupR28.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR28.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR28.valrevexDisableText = false
		Me.VtWanTestSetupR28.valrevexDpAdditionalValue = "-"
		Me.VtWanTestSetupR28.valrevexDpMax = CType(15,Short)
		Me.VtWanTestSetupR28.valrevexDpMin = CType(1,Short)
		Me.VtWanTestSetupR28.valrevexDpName = "VtWanTestSetupR28"
		Me.VtWanTestSetupR28.valrevexGrpIndex = 2
		Me.lblVt29.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt29.Location = New System.Drawing.Point(1, 17)
		Me.lblVt29.Name = "lblVt29"
		Me.lblVt29.Size = New System.Drawing.Size(32, 20)
		Me.lblVt29.TabIndex = 647
		Me.lblVt29.Tag = "29"
		Me.lblVt29.Text = "#29"
		Me.lblVt29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtCbwTestSetupR14.BackColor = System.Drawing.SystemColors.Window
		Me.VtCbwTestSetupR14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtCbwTestSetupR14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtCbwTestSetupR14.ForeColor = System.Drawing.Color.Black
		Me.VtCbwTestSetupR14.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtCbwTestSetupR14.ItemHeight = 13
		Me.VtCbwTestSetupR14.Location = New System.Drawing.Point(80, 277)
		Me.VtCbwTestSetupR14.MaxDropDownItems = CType(15,Short)
		Me.VtCbwTestSetupR14.Name = "VtCbwTestSetupR14"
		Me.VtCbwTestSetupR14.Size = New System.Drawing.Size(41, 20)
		Me.VtCbwTestSetupR14.TabIndex = 740
		Me.VtCbwTestSetupR14.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR14.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR14.valrevexDisableText = false
		Me.VtCbwTestSetupR14.valrevexDpAdditionalValue = "-"
		Me.VtCbwTestSetupR14.valrevexDpMax = CType(15,Short)
		Me.VtCbwTestSetupR14.valrevexDpMin = CType(1,Short)
		Me.VtCbwTestSetupR14.valrevexDpName = "VtCbwTestSetupR14"
		Me.VtCbwTestSetupR14.valrevexGrpIndex = 2
		Me.lblVt30.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt30.Location = New System.Drawing.Point(1, 37)
		Me.lblVt30.Name = "lblVt30"
		Me.lblVt30.Size = New System.Drawing.Size(32, 20)
		Me.lblVt30.TabIndex = 661
		Me.lblVt30.Tag = "30"
		Me.lblVt30.Text = "#30"
		Me.lblVt30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtWanTestSetupR14.BackColor = System.Drawing.SystemColors.Window
		Me.VtWanTestSetupR14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtWanTestSetupR14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtWanTestSetupR14.ForeColor = System.Drawing.Color.Black
		Me.VtWanTestSetupR14.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtWanTestSetupR14.ItemHeight = 13
		Me.VtWanTestSetupR14.Location = New System.Drawing.Point(40, 277)
		Me.VtWanTestSetupR14.MaxDropDownItems = CType(15,Short)
		Me.VtWanTestSetupR14.Name = "VtWanTestSetupR14"
		Me.VtWanTestSetupR14.Size = New System.Drawing.Size(41, 20)
		Me.VtWanTestSetupR14.TabIndex = 740
		Me.VtWanTestSetupR14.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR14.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR14.valrevexDisableText = false
		Me.VtWanTestSetupR14.valrevexDpAdditionalValue = "-"
		Me.VtWanTestSetupR14.valrevexDpMax = CType(15,Short)
		Me.VtWanTestSetupR14.valrevexDpMin = CType(1,Short)
		Me.VtWanTestSetupR14.valrevexDpName = "VtWanTestSetupR14"
		Me.VtWanTestSetupR14.valrevexGrpIndex = 2
		Me.lblVt33.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt33.Location = New System.Drawing.Point(1, 97)
		Me.lblVt33.Name = "lblVt33"
		Me.lblVt33.Size = New System.Drawing.Size(32, 20)
		Me.lblVt33.TabIndex = 648
		Me.lblVt33.Tag = "33"
		Me.lblVt33.Text = "#33"
		Me.lblVt33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtCbwTestSetupR26.BackColor = System.Drawing.SystemColors.Window
		Me.VtCbwTestSetupR26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtCbwTestSetupR26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtCbwTestSetupR26.ForeColor = System.Drawing.Color.Black
		Me.VtCbwTestSetupR26.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtCbwTestSetupR26.ItemHeight = 13
		Me.VtCbwTestSetupR26.Location = New System.Drawing.Point(232, 237)
		Me.VtCbwTestSetupR26.MaxDropDownItems = CType(15,Short)
		Me.VtCbwTestSetupR26.Name = "VtCbwTestSetupR26"
		Me.VtCbwTestSetupR26.Size = New System.Drawing.Size(41, 20)
		Me.VtCbwTestSetupR26.TabIndex = 740
		Me.VtCbwTestSetupR26.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR26.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR26.valrevexDisableText = false
		Me.VtCbwTestSetupR26.valrevexDpAdditionalValue = "-"
		Me.VtCbwTestSetupR26.valrevexDpMax = CType(15,Short)
		Me.VtCbwTestSetupR26.valrevexDpMin = CType(1,Short)
		Me.VtCbwTestSetupR26.valrevexDpName = "VtCbwTestSetupR26"
		Me.VtCbwTestSetupR26.valrevexGrpIndex = 2
		Me.lblVt39.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt39.Location = New System.Drawing.Point(1, 217)
		Me.lblVt39.Name = "lblVt39"
		Me.lblVt39.Size = New System.Drawing.Size(32, 20)
		Me.lblVt39.TabIndex = 649
		Me.lblVt39.Tag = "39"
		Me.lblVt39.Text = "#39"
		Me.lblVt39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtWanTestSetupR26.BackColor = System.Drawing.SystemColors.Window
		Me.VtWanTestSetupR26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtWanTestSetupR26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtWanTestSetupR26.ForeColor = System.Drawing.Color.Black
		Me.VtWanTestSetupR26.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtWanTestSetupR26.ItemHeight = 13
		Me.VtWanTestSetupR26.Location = New System.Drawing.Point(192, 237)
		Me.VtWanTestSetupR26.MaxDropDownItems = CType(15,Short)
		Me.VtWanTestSetupR26.Name = "VtWanTestSetupR26"
		Me.VtWanTestSetupR26.Size = New System.Drawing.Size(41, 20)
		Me.VtWanTestSetupR26.TabIndex = 740
		Me.VtWanTestSetupR26.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR26.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR26.valrevexDisableText = false
		Me.VtWanTestSetupR26.valrevexDpAdditionalValue = "-"
		Me.VtWanTestSetupR26.valrevexDpMax = CType(15,Short)
		Me.VtWanTestSetupR26.valrevexDpMin = CType(1,Short)
		Me.VtWanTestSetupR26.valrevexDpName = "VtWanTestSetupR26"
		Me.VtWanTestSetupR26.valrevexGrpIndex = 2
		Me.lblVt31.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt31.Location = New System.Drawing.Point(1, 57)
		Me.lblVt31.Name = "lblVt31"
		Me.lblVt31.Size = New System.Drawing.Size(32, 20)
		Me.lblVt31.TabIndex = 650
		Me.lblVt31.Tag = "31"
		Me.lblVt31.Text = "#31"
		Me.lblVt31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtCbwTestSetupR12.BackColor = System.Drawing.SystemColors.Window
		Me.VtCbwTestSetupR12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtCbwTestSetupR12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtCbwTestSetupR12.ForeColor = System.Drawing.Color.Black
		Me.VtCbwTestSetupR12.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtCbwTestSetupR12.ItemHeight = 13
		Me.VtCbwTestSetupR12.Location = New System.Drawing.Point(80, 237)
		Me.VtCbwTestSetupR12.MaxDropDownItems = CType(15,Short)
		Me.VtCbwTestSetupR12.Name = "VtCbwTestSetupR12"
		Me.VtCbwTestSetupR12.Size = New System.Drawing.Size(41, 20)
		Me.VtCbwTestSetupR12.TabIndex = 740
		Me.VtCbwTestSetupR12.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR12.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR12.valrevexDisableText = false
		Me.VtCbwTestSetupR12.valrevexDpAdditionalValue = "-"
		Me.VtCbwTestSetupR12.valrevexDpMax = CType(15,Short)
		Me.VtCbwTestSetupR12.valrevexDpMin = CType(1,Short)
		Me.VtCbwTestSetupR12.valrevexDpName = "VtCbwTestSetupR12"
		Me.VtCbwTestSetupR12.valrevexGrpIndex = 2
		Me.lblVt37.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt37.Location = New System.Drawing.Point(1, 177)
		Me.lblVt37.Name = "lblVt37"
		Me.lblVt37.Size = New System.Drawing.Size(32, 20)
		Me.lblVt37.TabIndex = 651
		Me.lblVt37.Tag = "37"
		Me.lblVt37.Text = "#37"
		Me.lblVt37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtWanTestSetupR12.BackColor = System.Drawing.SystemColors.Window
		Me.VtWanTestSetupR12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtWanTestSetupR12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtWanTestSetupR12.ForeColor = System.Drawing.Color.Black
		Me.VtWanTestSetupR12.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtWanTestSetupR12.ItemHeight = 13
		Me.VtWanTestSetupR12.Location = New System.Drawing.Point(40, 237)
		Me.VtWanTestSetupR12.MaxDropDownItems = CType(15,Short)
		Me.VtWanTestSetupR12.Name = "VtWanTestSetupR12"
		Me.VtWanTestSetupR12.Size = New System.Drawing.Size(41, 20)
		Me.VtWanTestSetupR12.TabIndex = 740
		Me.VtWanTestSetupR12.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR12.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR12.valrevexDisableText = false
		Me.VtWanTestSetupR12.valrevexDpAdditionalValue = "-"
		Me.VtWanTestSetupR12.valrevexDpMax = CType(15,Short)
		Me.VtWanTestSetupR12.valrevexDpMin = CType(1,Short)
		Me.VtWanTestSetupR12.valrevexDpName = "VtWanTestSetupR12"
		Me.VtWanTestSetupR12.valrevexGrpIndex = 2
		Me.lblVt34.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt34.Location = New System.Drawing.Point(1, 117)
		Me.lblVt34.Name = "lblVt34"
		Me.lblVt34.Size = New System.Drawing.Size(32, 20)
		Me.lblVt34.TabIndex = 660
		Me.lblVt34.Tag = "34"
		Me.lblVt34.Text = "#34"
		Me.lblVt34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtCbwTestSetupR20.BackColor = System.Drawing.SystemColors.Window
		Me.VtCbwTestSetupR20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtCbwTestSetupR20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtCbwTestSetupR20.ForeColor = System.Drawing.Color.Black
		Me.VtCbwTestSetupR20.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtCbwTestSetupR20.ItemHeight = 13
		Me.VtCbwTestSetupR20.Location = New System.Drawing.Point(232, 117)
		Me.VtCbwTestSetupR20.MaxDropDownItems = CType(15,Short)
		Me.VtCbwTestSetupR20.Name = "VtCbwTestSetupR20"
		Me.VtCbwTestSetupR20.Size = New System.Drawing.Size(41, 20)
		Me.VtCbwTestSetupR20.TabIndex = 740
		Me.VtCbwTestSetupR20.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR20.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR20.valrevexDisableText = false
		Me.VtCbwTestSetupR20.valrevexDpAdditionalValue = "-"
		Me.VtCbwTestSetupR20.valrevexDpMax = CType(15,Short)
		Me.VtCbwTestSetupR20.valrevexDpMin = CType(1,Short)
		Me.VtCbwTestSetupR20.valrevexDpName = "VtCbwTestSetupR20"
		Me.VtCbwTestSetupR20.valrevexGrpIndex = 2
		Me.lblVt40.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt40.Location = New System.Drawing.Point(1, 237)
		Me.lblVt40.Name = "lblVt40"
		Me.lblVt40.Size = New System.Drawing.Size(32, 20)
		Me.lblVt40.TabIndex = 659
		Me.lblVt40.Tag = "40"
		Me.lblVt40.Text = "#40"
		Me.lblVt40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtWanTestSetupR20.BackColor = System.Drawing.SystemColors.Window
		Me.VtWanTestSetupR20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtWanTestSetupR20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtWanTestSetupR20.ForeColor = System.Drawing.Color.Black
		Me.VtWanTestSetupR20.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtWanTestSetupR20.ItemHeight = 13
		Me.VtWanTestSetupR20.Location = New System.Drawing.Point(192, 117)
		Me.VtWanTestSetupR20.MaxDropDownItems = CType(15,Short)
		Me.VtWanTestSetupR20.Name = "VtWanTestSetupR20"
		Me.VtWanTestSetupR20.Size = New System.Drawing.Size(41, 20)
		Me.VtWanTestSetupR20.TabIndex = 740
		Me.VtWanTestSetupR20.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR20.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtWanTestSetupR20.valrevexDisableText = false
		Me.VtWanTestSetupR20.valrevexDpAdditionalValue = "-"
		Me.VtWanTestSetupR20.valrevexDpMax = CType(15,Short)
		Me.VtWanTestSetupR20.valrevexDpMin = CType(1,Short)
		Me.VtWanTestSetupR20.valrevexDpName = "VtWanTestSetupR20"
		Me.VtWanTestSetupR20.valrevexGrpIndex = 2
		Me.lblVt35.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt35.Location = New System.Drawing.Point(1, 137)
		Me.lblVt35.Name = "lblVt35"
		Me.lblVt35.Size = New System.Drawing.Size(32, 20)
		Me.lblVt35.TabIndex = 652
		Me.lblVt35.Tag = "35"
		Me.lblVt35.Text = "#35"
		Me.lblVt35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtCbwTestSetupR6.BackColor = System.Drawing.SystemColors.Window
		Me.VtCbwTestSetupR6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtCbwTestSetupR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtCbwTestSetupR6.ForeColor = System.Drawing.Color.Black
		Me.VtCbwTestSetupR6.FormatToType = CType(0, valrevexComboBox.FormatType)
		Me.VtCbwTestSetupR6.ItemHeight = 13
		Me.VtCbwTestSetupR6.Location = New System.Drawing.Point(80, 117)
		Me.VtCbwTestSetupR6.MaxDropDownItems = CType(15,Short)
		Me.VtCbwTestSetupR6.Name = "VtCbwTestSetupR6"
		Me.VtCbwTestSetupR6.Size = New System.Drawing.Size(41, 20)
		Me.VtCbwTestSetupR6.TabIndex = 740
		Me.VtCbwTestSetupR6.ValuesToDiscard = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR6.ValuesToKeep = CType(Nothing,System.Collections.Generic.IList(Of String))
		Me.VtCbwTestSetupR6.valrevexDisableText = false
		Me.VtCbwTestSetupR6.valrevexDpAdditionalValue = "-"
		Me.VtCbwTestSetupR6.valrevexDpMax = CType(15,Short)
		Me.VtCbwTestSetupR6.valrevexDpMin = CType(1,Short)
		Me.VtCbwTestSetupR6.valrevexDpName = "VtCbwTestSetupR6"
		Me.VtCbwTestSetupR6.valrevexGrpIndex = 2
		Me.lblVt41.Font = New System.Drawing.Font("Tahoma", 8.25!)
		Me.lblVt41.Location = New System.Drawing.Point(1, 257)
		Me.lblVt41.Name = "lblVt41"
		Me.lblVt41.Size = New System.Drawing.Size(32, 20)
		Me.lblVt41.TabIndex = 653
		Me.lblVt41.Tag = "41"
		Me.lblVt41.Text = "#41"
		Me.lblVt41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.VtWanTestSetupR6.BackColor = System.Drawing.SystemColors.Window
		Me.VtWanTestSetupR6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VtWanTestSetupR6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VtWanTestSetupR6.ForeColor = System.Drawing.Color.Black
		Me.VtWanTestSetupR6.FormatToType = CType(0, valrevexComboBox.FormatType)
    End Sub
    
End Class
