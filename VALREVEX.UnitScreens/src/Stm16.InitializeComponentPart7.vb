Partial Public Class Stm16
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'BerP14
        '
        Me.BerP14.valrevexDpArrayIndex = 13
        Me.BerP14.valrevexDpName = "BerP"
        Me.BerP14.valrevexGrpIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 348)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 18)
        Me.Label2.TabIndex = 322
        Me.Label2.Text = "VC-4 # 14"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Sts15
        '
        Me.Sts15.BackColor = System.Drawing.SystemColors.Control
        Me.Sts15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts15.ForeColor = System.Drawing.Color.Black
        Me.Sts15.FormatToType = valrevexLabel.FormatType.none
        Me.Sts15.Location = New System.Drawing.Point(82, 367)
        Me.Sts15.Name = "Sts15"
        Me.Sts15.Size = New System.Drawing.Size(96, 21)
        Me.Sts15.TabIndex = 331
        Me.Sts15.Text = "-"
        Me.Sts15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts15.valrevexDisableBackColor = False
        Me.Sts15.valrevexDisableText = False
        Me.Sts15.valrevexDpArrayIndex = 14
        Me.Sts15.valrevexDpName = "Vc4Status"
        Me.Sts15.valrevexGrpIndex = 4
        '
        'SesP15
        '
        Me.SesP15.BackColor = System.Drawing.SystemColors.Control
        Me.SesP15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP15.ForeColor = System.Drawing.Color.Black
        Me.SesP15.FormatToType = valrevexLabel.FormatType.none
        Me.SesP15.Location = New System.Drawing.Point(380, 367)
        Me.SesP15.Name = "SesP15"
        Me.SesP15.Size = New System.Drawing.Size(60, 21)
        Me.SesP15.TabIndex = 335
        Me.SesP15.Text = "-"
        Me.SesP15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP15.valrevexDisableBackColor = True
        Me.SesP15.valrevexDisableText = False
        Me.SesP15.valrevexDpArrayIndex = 14
        Me.SesP15.valrevexDpName = "SesP"
        Me.SesP15.valrevexGrpIndex = 4
        '
        'EsP15
        '
        Me.EsP15.BackColor = System.Drawing.SystemColors.Control
        Me.EsP15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP15.ForeColor = System.Drawing.Color.Black
        Me.EsP15.FormatToType = valrevexLabel.FormatType.none
        Me.EsP15.Location = New System.Drawing.Point(321, 367)
        Me.EsP15.Name = "EsP15"
        Me.EsP15.Size = New System.Drawing.Size(60, 21)
        Me.EsP15.TabIndex = 334
        Me.EsP15.Text = "-"
        Me.EsP15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP15.valrevexDisableBackColor = True
        Me.EsP15.valrevexDisableText = False
        Me.EsP15.valrevexDpArrayIndex = 14
        Me.EsP15.valrevexDpName = "EsP"
        Me.EsP15.valrevexGrpIndex = 4
        '
        'CvPfe15
        '
        Me.CvPfe15.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe15.ForeColor = System.Drawing.Color.Black
        Me.CvPfe15.FormatToType = valrevexLabel.FormatType.none
        Me.CvPfe15.Location = New System.Drawing.Point(521, 367)
        Me.CvPfe15.Name = "CvPfe15"
        Me.CvPfe15.Size = New System.Drawing.Size(76, 21)
        Me.CvPfe15.TabIndex = 337
        Me.CvPfe15.Text = "-"
        Me.CvPfe15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe15.valrevexDisableBackColor = True
        Me.CvPfe15.valrevexDisableText = False
        Me.CvPfe15.valrevexDpArrayIndex = 14
        Me.CvPfe15.valrevexDpName = "CvPfe"
        Me.CvPfe15.valrevexGrpIndex = 4
        '
        'BerPfe15
        '
        Me.BerPfe15.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe15.ForeColor = System.Drawing.Color.Black
        Me.BerPfe15.FormatToType = valrevexLabel.FormatType.none
        Me.BerPfe15.Location = New System.Drawing.Point(452, 367)
        Me.BerPfe15.Name = "BerPfe15"
        Me.BerPfe15.Size = New System.Drawing.Size(70, 21)
        Me.BerPfe15.TabIndex = 336
        Me.BerPfe15.Text = "-"
        Me.BerPfe15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe15.valrevexDisableBackColor = True
        Me.BerPfe15.valrevexDisableText = False
        Me.BerPfe15.valrevexDpArrayIndex = 14
        Me.BerPfe15.valrevexDpName = "BerPfe"
        Me.BerPfe15.valrevexGrpIndex = 4
        '
        'CvP15
        '
        Me.CvP15.BackColor = System.Drawing.SystemColors.Control
        Me.CvP15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP15.ForeColor = System.Drawing.Color.Black
        Me.CvP15.FormatToType = valrevexLabel.FormatType.none
        Me.CvP15.Location = New System.Drawing.Point(246, 367)
        Me.CvP15.Name = "CvP15"
        Me.CvP15.Size = New System.Drawing.Size(76, 21)
        Me.CvP15.TabIndex = 333
        Me.CvP15.Text = "-"
        Me.CvP15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP15.valrevexDisableBackColor = True
        Me.CvP15.valrevexDisableText = False
        Me.CvP15.valrevexDpArrayIndex = 14
        Me.CvP15.valrevexDpName = "CvP"
        Me.CvP15.valrevexGrpIndex = 4
        '
        'BerP15
        '
        Me.BerP15.BackColor = System.Drawing.SystemColors.Control
        Me.BerP15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP15.ForeColor = System.Drawing.Color.Black
        Me.BerP15.FormatToType = valrevexLabel.FormatType.none
        Me.BerP15.Location = New System.Drawing.Point(177, 367)
        Me.BerP15.Name = "BerP15"
        Me.BerP15.Size = New System.Drawing.Size(70, 21)
        Me.BerP15.TabIndex = 332
        Me.BerP15.Text = "-"
        Me.BerP15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP15.valrevexDisableBackColor = True
        Me.BerP15.valrevexDisableText = False
        Me.BerP15.valrevexDpArrayIndex = 14
        Me.BerP15.valrevexDpName = "BerP"
        Me.BerP15.valrevexGrpIndex = 4
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 367)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 19)
        Me.Label3.TabIndex = 330
        Me.Label3.Text = "VC-4 # 15"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Sts16
        '
        Me.Sts16.BackColor = System.Drawing.SystemColors.Control
        Me.Sts16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts16.ForeColor = System.Drawing.Color.Black
        Me.Sts16.FormatToType = valrevexLabel.FormatType.none
        Me.Sts16.Location = New System.Drawing.Point(82, 387)
        Me.Sts16.Name = "Sts16"
        Me.Sts16.Size = New System.Drawing.Size(96, 20)
        Me.Sts16.TabIndex = 339
        Me.Sts16.Text = "-"
        Me.Sts16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts16.valrevexDisableBackColor = False
        Me.Sts16.valrevexDisableText = False
        Me.Sts16.valrevexDpArrayIndex = 15
        Me.Sts16.valrevexDpName = "Vc4Status"
        Me.Sts16.valrevexGrpIndex = 4
        '
        'SesP16
        '
        Me.SesP16.BackColor = System.Drawing.SystemColors.Control
        Me.SesP16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP16.ForeColor = System.Drawing.Color.Black
        Me.SesP16.FormatToType = valrevexLabel.FormatType.none
        Me.SesP16.Location = New System.Drawing.Point(380, 387)
        Me.SesP16.Name = "SesP16"
        Me.SesP16.Size = New System.Drawing.Size(60, 20)
        Me.SesP16.TabIndex = 343
        Me.SesP16.Text = "-"
        Me.SesP16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP16.valrevexDisableBackColor = True
        Me.SesP16.valrevexDisableText = False
        Me.SesP16.valrevexDpArrayIndex = 15
        Me.SesP16.valrevexDpName = "SesP"
        Me.SesP16.valrevexGrpIndex = 4
        '
        'EsP16
        '
        Me.EsP16.BackColor = System.Drawing.SystemColors.Control
        Me.EsP16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP16.ForeColor = System.Drawing.Color.Black
        Me.EsP16.FormatToType = valrevexLabel.FormatType.none
        Me.EsP16.Location = New System.Drawing.Point(321, 387)
        Me.EsP16.Name = "EsP16"
        Me.EsP16.Size = New System.Drawing.Size(60, 20)
        Me.EsP16.TabIndex = 342
        Me.EsP16.Text = "-"
        Me.EsP16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP16.valrevexDisableBackColor = True
        Me.EsP16.valrevexDisableText = False
        Me.EsP16.valrevexDpArrayIndex = 15
        Me.EsP16.valrevexDpName = "EsP"
        Me.EsP16.valrevexGrpIndex = 4
        '
        'CvPfe16
        '
        Me.CvPfe16.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe16.ForeColor = System.Drawing.Color.Black
        Me.CvPfe16.FormatToType = valrevexLabel.FormatType.none
        Me.CvPfe16.Location = New System.Drawing.Point(521, 387)
        Me.CvPfe16.Name = "CvPfe16"
        Me.CvPfe16.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe16.TabIndex = 345
        Me.CvPfe16.Text = "-"
        Me.CvPfe16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe16.valrevexDisableBackColor = True
        Me.CvPfe16.valrevexDisableText = False
        Me.CvPfe16.valrevexDpArrayIndex = 15
        Me.CvPfe16.valrevexDpName = "CvPfe"
        Me.CvPfe16.valrevexGrpIndex = 4
        '
        'BerPfe16
        '
        Me.BerPfe16.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe16.ForeColor = System.Drawing.Color.Black
        Me.BerPfe16.FormatToType = valrevexLabel.FormatType.none
        Me.BerPfe16.Location = New System.Drawing.Point(452, 387)
        Me.BerPfe16.Name = "BerPfe16"
        Me.BerPfe16.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe16.TabIndex = 344
        Me.BerPfe16.Text = "-"
        Me.BerPfe16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe16.valrevexDisableBackColor = True
        Me.BerPfe16.valrevexDisableText = False
        Me.BerPfe16.valrevexDpArrayIndex = 15
        Me.BerPfe16.valrevexDpName = "BerPfe"
        Me.BerPfe16.valrevexGrpIndex = 4
        '
        'CvP16
        '
        Me.CvP16.BackColor = System.Drawing.SystemColors.Control
        Me.CvP16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP16.ForeColor = System.Drawing.Color.Black
        Me.CvP16.FormatToType = valrevexLabel.FormatType.none
        Me.CvP16.Location = New System.Drawing.Point(246, 387)
        Me.CvP16.Name = "CvP16"
        Me.CvP16.Size = New System.Drawing.Size(76, 20)
        Me.CvP16.TabIndex = 341
        Me.CvP16.Text = "-"
        Me.CvP16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP16.valrevexDisableBackColor = True
        Me.CvP16.valrevexDisableText = False
        Me.CvP16.valrevexDpArrayIndex = 15
        Me.CvP16.valrevexDpName = "CvP"
        Me.CvP16.valrevexGrpIndex = 4
        '
        'BerP16
        '
        Me.BerP16.BackColor = System.Drawing.SystemColors.Control
        Me.BerP16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP16.ForeColor = System.Drawing.Color.Black
        Me.BerP16.FormatToType = valrevexLabel.FormatType.none
        Me.BerP16.Location = New System.Drawing.Point(177, 387)
        Me.BerP16.Name = "BerP16"
        Me.BerP16.Size = New System.Drawing.Size(70, 20)
        Me.BerP16.TabIndex = 340
        Me.BerP16.Text = "-"
        Me.BerP16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP16.valrevexDisableBackColor = True
        Me.BerP16.valrevexDisableText = False
        Me.BerP16.valrevexDpArrayIndex = 15
        Me.BerP16.valrevexDpName = "BerP"
        Me.BerP16.valrevexGrpIndex = 4
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 387)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 18)
        Me.Label4.TabIndex = 338
        Me.Label4.Text = "VC-4 # 16"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabHistory
        '
        Me.TabHistory.BackColor = System.Drawing.Color.Transparent
        Me.TabHistory.Controls.Add(Me.grpB1Hist)
        Me.TabHistory.Location = New System.Drawing.Point(4, 22)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Size = New System.Drawing.Size(634, 534)
        Me.TabHistory.TabIndex = 2
        Me.TabHistory.Text = "History"
        Me.TabHistory.ToolTipText = "B1 Code Violation History"
        Me.TabHistory.UseVisualStyleBackColor = True
        '
        'grpB1Hist
        '
        Me.grpB1Hist.Controls.Add(Me.clrHist)
        Me.grpB1Hist.Controls.Add(Me.B1CellPeriod)
        Me.grpB1Hist.Controls.Add(Me.lblB1CellPeriod)
        Me.grpB1Hist.Controls.Add(Me.ValrevexHistOc121)
        Me.grpB1Hist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpB1Hist.Location = New System.Drawing.Point(70, 60)
        Me.grpB1Hist.Name = "grpB1Hist"
        Me.grpB1Hist.Size = New System.Drawing.Size(368, 284)
        Me.grpB1Hist.TabIndex = 1
        Me.grpB1Hist.TabStop = False
        Me.grpB1Hist.Text = "Regenerator Section Layer Code Violation History"
        '
        'clrHist
        '
        Me.clrHist.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrHist.BackColor = System.Drawing.SystemColors.Control
        Me.clrHist.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrHist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrHist.ForeColor = System.Drawing.Color.Black
        Me.clrHist.Location = New System.Drawing.Point(254, 250)
        Me.clrHist.Name = "clrHist"
        Me.clrHist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrHist.Size = New System.Drawing.Size(82, 21)
        Me.clrHist.TabIndex = 326
        Me.clrHist.Text = "Clear History"
        Me.clrHist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrHist.UseVisualStyleBackColor = False
        Me.clrHist.valrevexDisableBackColor = False
        Me.clrHist.valrevexDisableText = False
        Me.clrHist.valrevexDpName = "ClrB1History"
        Me.clrHist.valrevexGrpIndex = 5
        '
        'B1CellPeriod
        '
        Me.B1CellPeriod.BackColor = System.Drawing.SystemColors.Window
        Me.B1CellPeriod.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.B1CellPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.B1CellPeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1CellPeriod.ForeColor = System.Drawing.Color.Black
        Me.B1CellPeriod.FormatToType = valrevexComboBox.FormatType.none
        Me.B1CellPeriod.ItemHeight = 13
        Me.B1CellPeriod.Location = New System.Drawing.Point(104, 250)
        Me.B1CellPeriod.Name = "B1CellPeriod"
        Me.B1CellPeriod.Size = New System.Drawing.Size(84, 21)
        Me.B1CellPeriod.TabIndex = 208
        Me.B1CellPeriod.valrevexDisableText = False
        Me.B1CellPeriod.valrevexDpAdditionalValue = Nothing
        Me.B1CellPeriod.valrevexDpMax = 0
        Me.B1CellPeriod.valrevexDpMin = 0
        Me.B1CellPeriod.valrevexDpName = "B1CellPeriod"
        Me.B1CellPeriod.valrevexGrpIndex = 5
        '
        'lblB1CellPeriod
        '
        Me.lblB1CellPeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1CellPeriod.Location = New System.Drawing.Point(32, 250)
        Me.lblB1CellPeriod.Name = "lblB1CellPeriod"
        Me.lblB1CellPeriod.Size = New System.Drawing.Size(62, 21)
        Me.lblB1CellPeriod.TabIndex = 209
        Me.lblB1CellPeriod.Text = "Cell Period"
        Me.lblB1CellPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB1CellPeriod.valrevexDpName = "B1CellPeriod"
        Me.lblB1CellPeriod.valrevexGrpIndex = 5
        '
        'ValrevexHistOc121
        '
        Me.ValrevexHistOc121.Location = New System.Drawing.Point(31, 28)
        Me.ValrevexHistOc121.Name = "ValrevexHistOc121"
        Me.ValrevexHistOc121.Size = New System.Drawing.Size(307, 218)
        Me.ValrevexHistOc121.TabIndex = 1
        Me.ValrevexHistOc121.valrevexDpCellCurrent = "CellCurrent"
        Me.ValrevexHistOc121.valrevexDpCellLast = "CellLast"
        Me.ValrevexHistOc121.valrevexDpCellPeriod = "CellPeriod"
        Me.ValrevexHistOc121.valrevexDpCellTime = "CellTime"
        Me.ValrevexHistOc121.valrevexDpName = "CellHistory"
        Me.ValrevexHistOc121.valrevexGrpIndex = 5
        '
        'tabFirmware
        '
        Me.tabFirmware.Controls.Add(Me.grbCraftInterface)
        Me.tabFirmware.Controls.Add(Me.grbFirmware)
        Me.tabFirmware.Location = New System.Drawing.Point(4, 22)
        Me.tabFirmware.Name = "tabFirmware"
        Me.tabFirmware.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFirmware.Size = New System.Drawing.Size(634, 534)
        Me.tabFirmware.TabIndex = 9
        Me.tabFirmware.Text = "Firmware"
        Me.tabFirmware.UseVisualStyleBackColor = True
        '
        'grbCraftInterface
        '
        Me.grbCraftInterface.Controls.Add(Me.EnableSecureAccess)
        Me.grbCraftInterface.Controls.Add(Me.ClearInvalidAttempts)
        Me.grbCraftInterface.Controls.Add(Me.InvalidAttempts)
        Me.grbCraftInterface.Controls.Add(Me.lblInvalidAttempts)
        Me.grbCraftInterface.Enabled = False
        Me.grbCraftInterface.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbCraftInterface.Location = New System.Drawing.Point(129, 283)
        Me.grbCraftInterface.Name = "grbCraftInterface"
        Me.grbCraftInterface.Size = New System.Drawing.Size(320, 120)
        Me.grbCraftInterface.TabIndex = 444
        Me.grbCraftInterface.TabStop = False
        Me.grbCraftInterface.Text = " Craft Interface Operating Mode"
        Me.grbCraftInterface.Visible = False
        '
        'EnableSecureAccess
        '
        Me.EnableSecureAccess.BackColor = System.Drawing.SystemColors.Window
        Me.EnableSecureAccess.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnableSecureAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableSecureAccess.Location = New System.Drawing.Point(8, 29)
        Me.EnableSecureAccess.Name = "EnableSecureAccess"
        Me.EnableSecureAccess.Size = New System.Drawing.Size(208, 21)
        Me.EnableSecureAccess.TabIndex = 320
        Me.EnableSecureAccess.Text = "Enable Secure Access Mode"
        Me.EnableSecureAccess.UseVisualStyleBackColor = False
        Me.EnableSecureAccess.valrevexDisableBackColor = False
        Me.EnableSecureAccess.valrevexDisableText = False
        Me.EnableSecureAccess.valrevexDpName = "EnableSecureAccess"
        Me.EnableSecureAccess.valrevexGrpIndex = 11
        '
        'ClearInvalidAttempts
        '
        Me.ClearInvalidAttempts.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClearInvalidAttempts.BackColor = System.Drawing.SystemColors.Control
        Me.ClearInvalidAttempts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClearInvalidAttempts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClearInvalidAttempts.ForeColor = System.Drawing.Color.Black
        Me.ClearInvalidAttempts.Location = New System.Drawing.Point(203, 80)
        Me.ClearInvalidAttempts.Name = "ClearInvalidAttempts"
        Me.ClearInvalidAttempts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearInvalidAttempts.Size = New System.Drawing.Size(106, 22)
        Me.ClearInvalidAttempts.TabIndex = 319
        Me.ClearInvalidAttempts.Text = "Clear"
        Me.ClearInvalidAttempts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearInvalidAttempts.UseVisualStyleBackColor = False
        Me.ClearInvalidAttempts.valrevexDisableBackColor = False
        Me.ClearInvalidAttempts.valrevexDisableText = True
        Me.ClearInvalidAttempts.valrevexDpName = "ClearInvalidAttempts"
        Me.ClearInvalidAttempts.valrevexGrpIndex = 11
        '
        'InvalidAttempts
        '
        Me.InvalidAttempts.BackColor = System.Drawing.SystemColors.Control
        Me.InvalidAttempts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvalidAttempts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvalidAttempts.ForeColor = System.Drawing.Color.Black
        Me.InvalidAttempts.FormatToType = valrevexLabel.FormatType.none
        Me.InvalidAttempts.Location = New System.Drawing.Point(203, 52)
        Me.InvalidAttempts.Name = "InvalidAttempts"
        Me.InvalidAttempts.Size = New System.Drawing.Size(106, 21)
        Me.InvalidAttempts.TabIndex = 318
        Me.InvalidAttempts.Text = "-"
        Me.InvalidAttempts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvalidAttempts.valrevexDisableBackColor = False
        Me.InvalidAttempts.valrevexDisableText = True
        Me.InvalidAttempts.valrevexDpName = "InvalidAttempts"
        Me.InvalidAttempts.valrevexGrpIndex = 11
        '
        'lblInvalidAttempts
        '
        Me.lblInvalidAttempts.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvalidAttempts.Location = New System.Drawing.Point(8, 52)
        Me.lblInvalidAttempts.Name = "lblInvalidAttempts"
        Me.lblInvalidAttempts.Size = New System.Drawing.Size(192, 21)
        Me.lblInvalidAttempts.TabIndex = 317
        Me.lblInvalidAttempts.Text = "Number of Invalid Attempts"
        Me.lblInvalidAttempts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInvalidAttempts.valrevexDpName = "InvalidAttempts"
        Me.lblInvalidAttempts.valrevexGrpIndex = 11
        '
        'grbFirmware
        '
        Me.grbFirmware.Controls.Add(Me.grbPackage2)
        Me.grbFirmware.Controls.Add(Me.grbPackage1)
        Me.grbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFirmware.Location = New System.Drawing.Point(9, 19)
        Me.grbFirmware.Name = "grbFirmware"
        Me.grbFirmware.Size = New System.Drawing.Size(616, 240)
        Me.grbFirmware.TabIndex = 443
        Me.grbFirmware.TabStop = False
        Me.grbFirmware.Text = " Firmware "
        '
        'grbPackage2
        '
        Me.grbPackage2.Controls.Add(Me.BootPackage2)
        Me.grbPackage2.Controls.Add(Me.Reboot2)
        Me.grbPackage2.Controls.Add(Me.Package2Status)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Status)
        Me.grbPackage2.Controls.Add(Me.Package2CRC3)
        Me.grbPackage2.Controls.Add(Me.lblPackage2CRC3)
        Me.grbPackage2.Controls.Add(Me.Package2CRC1)
        Me.grbPackage2.Controls.Add(Me.lblPackage2CRC1)
        Me.grbPackage2.Controls.Add(Me.Package2CRC2)
        Me.grbPackage2.Controls.Add(Me.Package2Version)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Version)
        Me.grbPackage2.Controls.Add(Me.lblPackage2CRC2)
        Me.grbPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage2.Location = New System.Drawing.Point(320, 32)
        Me.grbPackage2.Name = "grbPackage2"
        Me.grbPackage2.Size = New System.Drawing.Size(280, 191)
        Me.grbPackage2.TabIndex = 444
        Me.grbPackage2.TabStop = False
        Me.grbPackage2.Text = "Package 2"
        '
        'Package2Status
        '
        Me.Package2Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Status.ForeColor = System.Drawing.Color.Black
        Me.Package2Status.FormatToType = valrevexLabel.FormatType.none
        Me.Package2Status.Location = New System.Drawing.Point(136, 114)
        Me.Package2Status.Name = "Package2Status"
        Me.Package2Status.Size = New System.Drawing.Size(132, 21)
        Me.Package2Status.TabIndex = 16
        Me.Package2Status.Text = "-"
        Me.Package2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Status.valrevexDisableBackColor = False
        Me.Package2Status.valrevexDisableText = False
        Me.Package2Status.valrevexDpName = "Package2Status"
        Me.Package2Status.valrevexGrpIndex = 11
        '
        'lblPackage2Status
        '
        Me.lblPackage2Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Status.Location = New System.Drawing.Point(8, 114)
        Me.lblPackage2Status.Name = "lblPackage2Status"
        Me.lblPackage2Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage2Status.TabIndex = 15
        Me.lblPackage2Status.Text = "Status"
        Me.lblPackage2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Status.valrevexDpName = "Package2Status"
        Me.lblPackage2Status.valrevexGrpIndex = 11
        '
        'Package2CRC3
        '
        Me.Package2CRC3.BackColor = System.Drawing.SystemColors.Control
        Me.Package2CRC3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2CRC3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2CRC3.ForeColor = System.Drawing.Color.Black
        Me.Package2CRC3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package2CRC3.Location = New System.Drawing.Point(136, 90)
        Me.Package2CRC3.Name = "Package2CRC3"
        Me.Package2CRC3.Size = New System.Drawing.Size(132, 21)
        Me.Package2CRC3.TabIndex = 14
        Me.Package2CRC3.Text = "-"
        Me.Package2CRC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2CRC3.valrevexDisableBackColor = True
        Me.Package2CRC3.valrevexDisableText = True
        Me.Package2CRC3.valrevexDpArrayIndex = 2
        Me.Package2CRC3.valrevexDpName = "Package2CRC"
        Me.Package2CRC3.valrevexGrpIndex = 11
        '
        'lblPackage2CRC3
        '
        Me.lblPackage2CRC3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2CRC3.Location = New System.Drawing.Point(8, 90)
        Me.lblPackage2CRC3.Name = "lblPackage2CRC3"
        Me.lblPackage2CRC3.Size = New System.Drawing.Size(136, 21)
        Me.lblPackage2CRC3.TabIndex = 13
        Me.lblPackage2CRC3.Text = "Checksum XILINX#2"
        Me.lblPackage2CRC3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2CRC3.valrevexDpArrayIndex = 2
        Me.lblPackage2CRC3.valrevexDpName = "Package2CRC"
        Me.lblPackage2CRC3.valrevexGrpIndex = 11
        '
        'Package2CRC1
        '
        Me.Package2CRC1.BackColor = System.Drawing.SystemColors.Control
        Me.Package2CRC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2CRC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2CRC1.ForeColor = System.Drawing.Color.Black
        Me.Package2CRC1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package2CRC1.Location = New System.Drawing.Point(136, 43)
        Me.Package2CRC1.Name = "Package2CRC1"
        Me.Package2CRC1.Size = New System.Drawing.Size(132, 21)
        Me.Package2CRC1.TabIndex = 12
        Me.Package2CRC1.Text = "-"
        Me.Package2CRC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2CRC1.valrevexDisableBackColor = True
        Me.Package2CRC1.valrevexDisableText = True
        Me.Package2CRC1.valrevexDpName = "Package2CRC"
        Me.Package2CRC1.valrevexGrpIndex = 11
        '
        'lblPackage2CRC1
        '
        Me.lblPackage2CRC1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2CRC1.Location = New System.Drawing.Point(7, 43)
        Me.lblPackage2CRC1.Name = "lblPackage2CRC1"
        Me.lblPackage2CRC1.Size = New System.Drawing.Size(137, 21)
        Me.lblPackage2CRC1.TabIndex = 11
        Me.lblPackage2CRC1.Text = "Checksum Micro code"
        Me.lblPackage2CRC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2CRC1.valrevexDpName = "Package2CRC"
        Me.lblPackage2CRC1.valrevexGrpIndex = 11
        '
        'Package2CRC2
        '
        Me.Package2CRC2.BackColor = System.Drawing.SystemColors.Control
        Me.Package2CRC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2CRC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2CRC2.ForeColor = System.Drawing.Color.Black
        Me.Package2CRC2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package2CRC2.Location = New System.Drawing.Point(136, 66)
        Me.Package2CRC2.Name = "Package2CRC2"
        Me.Package2CRC2.Size = New System.Drawing.Size(132, 21)
        Me.Package2CRC2.TabIndex = 10
        Me.Package2CRC2.Text = "-"
        Me.Package2CRC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2CRC2.valrevexDisableBackColor = True
        Me.Package2CRC2.valrevexDisableText = True
        Me.Package2CRC2.valrevexDpArrayIndex = 1
        Me.Package2CRC2.valrevexDpName = "Package2CRC"
        Me.Package2CRC2.valrevexGrpIndex = 11
        '
        'Package2Version
        '
        Me.Package2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package2Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Version.ForeColor = System.Drawing.Color.Black
        Me.Package2Version.FormatToType = valrevexLabel.FormatType.none
        Me.Package2Version.Location = New System.Drawing.Point(136, 20)
        Me.Package2Version.Name = "Package2Version"
        Me.Package2Version.Size = New System.Drawing.Size(132, 21)
        Me.Package2Version.TabIndex = 4
        Me.Package2Version.Text = "-"
        Me.Package2Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Version.valrevexDisableBackColor = True
        Me.Package2Version.valrevexDisableText = True
        Me.Package2Version.valrevexDpName = "Package2Version"
        Me.Package2Version.valrevexGrpIndex = 11
        '
        'lblPackage2Version
        '
        Me.lblPackage2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage2Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage2Version.Name = "lblPackage2Version"
        Me.lblPackage2Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage2Version.TabIndex = 3
        Me.lblPackage2Version.Text = "Version"
        Me.lblPackage2Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Version.valrevexDpName = "Package2Version"
        Me.lblPackage2Version.valrevexGrpIndex = 11
        '
        'lblPackage2CRC2
        '
        Me.lblPackage2CRC2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2CRC2.Location = New System.Drawing.Point(7, 66)
        Me.lblPackage2CRC2.Name = "lblPackage2CRC2"
        Me.lblPackage2CRC2.Size = New System.Drawing.Size(137, 21)
        Me.lblPackage2CRC2.TabIndex = 9
        Me.lblPackage2CRC2.Text = "Checksum XILINX#1"
        Me.lblPackage2CRC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2CRC2.valrevexDpArrayIndex = 1
        Me.lblPackage2CRC2.valrevexDpName = "Package2CRC"
        Me.lblPackage2CRC2.valrevexGrpIndex = 11
        '
        'grbPackage1
        '
        Me.grbPackage1.Controls.Add(Me.BootPackage1)
        Me.grbPackage1.Controls.Add(Me.Reboot1)
        Me.grbPackage1.Controls.Add(Me.Package1Status)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Status)
        Me.grbPackage1.Controls.Add(Me.Package1CRC3)
        Me.grbPackage1.Controls.Add(Me.lblPackage1CRC3)
        Me.grbPackage1.Controls.Add(Me.Package1CRC1)
        Me.grbPackage1.Controls.Add(Me.lblPackage1CRC1)
        Me.grbPackage1.Controls.Add(Me.Package1CRC2)
        Me.grbPackage1.Controls.Add(Me.Package1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1CRC2)
        Me.grbPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage1.Location = New System.Drawing.Point(24, 32)
        Me.grbPackage1.Name = "grbPackage1"
        Me.grbPackage1.Size = New System.Drawing.Size(280, 191)
        Me.grbPackage1.TabIndex = 443
        Me.grbPackage1.TabStop = False
        Me.grbPackage1.Text = "Package 1"
        '
        'Package1Status
        '
        Me.Package1Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Status.ForeColor = System.Drawing.Color.Black
        Me.Package1Status.FormatToType = valrevexLabel.FormatType.none
        Me.Package1Status.Location = New System.Drawing.Point(136, 113)
        Me.Package1Status.Name = "Package1Status"
        Me.Package1Status.Size = New System.Drawing.Size(132, 21)
        Me.Package1Status.TabIndex = 16
        Me.Package1Status.Text = "-"
        Me.Package1Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Status.valrevexDisableBackColor = False
        Me.Package1Status.valrevexDisableText = False
        Me.Package1Status.valrevexDpName = "Package1Status"
        Me.Package1Status.valrevexGrpIndex = 11
        '
        'lblPackage1Status
        '
        Me.lblPackage1Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Status.Location = New System.Drawing.Point(8, 113)
        Me.lblPackage1Status.Name = "lblPackage1Status"
        Me.lblPackage1Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage1Status.TabIndex = 15
        Me.lblPackage1Status.Text = "Status"
        Me.lblPackage1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Status.valrevexDpName = "Package1Status"
        Me.lblPackage1Status.valrevexGrpIndex = 11
        '
        'Package1CRC3
        '
        Me.Package1CRC3.BackColor = System.Drawing.SystemColors.Control
        Me.Package1CRC3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1CRC3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1CRC3.ForeColor = System.Drawing.Color.Black
        Me.Package1CRC3.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package1CRC3.Location = New System.Drawing.Point(136, 89)
        Me.Package1CRC3.Name = "Package1CRC3"
        Me.Package1CRC3.Size = New System.Drawing.Size(132, 21)
        Me.Package1CRC3.TabIndex = 14
        Me.Package1CRC3.Text = "-"
        Me.Package1CRC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1CRC3.valrevexDisableBackColor = True
        Me.Package1CRC3.valrevexDisableText = True
        Me.Package1CRC3.valrevexDpArrayIndex = 2
        Me.Package1CRC3.valrevexDpName = "Package1CRC"
        Me.Package1CRC3.valrevexGrpIndex = 11
        '
        'lblPackage1CRC3
        '
        Me.lblPackage1CRC3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1CRC3.Location = New System.Drawing.Point(8, 89)
        Me.lblPackage1CRC3.Name = "lblPackage1CRC3"
        Me.lblPackage1CRC3.Size = New System.Drawing.Size(144, 21)
        Me.lblPackage1CRC3.TabIndex = 13
        Me.lblPackage1CRC3.Text = "Checksum XILINX#2"
        Me.lblPackage1CRC3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1CRC3.valrevexDpArrayIndex = 2
        Me.lblPackage1CRC3.valrevexDpName = "Package1CRC"
        Me.lblPackage1CRC3.valrevexGrpIndex = 11
        '
        'Package1CRC1
        '
        Me.Package1CRC1.BackColor = System.Drawing.SystemColors.Control
        Me.Package1CRC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1CRC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1CRC1.ForeColor = System.Drawing.Color.Black
        Me.Package1CRC1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package1CRC1.Location = New System.Drawing.Point(136, 43)
        Me.Package1CRC1.Name = "Package1CRC1"
        Me.Package1CRC1.Size = New System.Drawing.Size(132, 21)
        Me.Package1CRC1.TabIndex = 12
        Me.Package1CRC1.Text = "-"
        Me.Package1CRC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1CRC1.valrevexDisableBackColor = True
        Me.Package1CRC1.valrevexDisableText = True
        Me.Package1CRC1.valrevexDpName = "Package1CRC"
        Me.Package1CRC1.valrevexGrpIndex = 11
        '
        'lblPackage1CRC1
        '
        Me.lblPackage1CRC1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1CRC1.Location = New System.Drawing.Point(7, 43)
        Me.lblPackage1CRC1.Name = "lblPackage1CRC1"
        Me.lblPackage1CRC1.Size = New System.Drawing.Size(145, 21)
        Me.lblPackage1CRC1.TabIndex = 11
        Me.lblPackage1CRC1.Text = "Checksum Micro code"
        Me.lblPackage1CRC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1CRC1.valrevexDpName = "Package1CRC"
        Me.lblPackage1CRC1.valrevexGrpIndex = 11
        '
        'Package1CRC2
        '
        Me.Package1CRC2.BackColor = System.Drawing.SystemColors.Control
        Me.Package1CRC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1CRC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1CRC2.ForeColor = System.Drawing.Color.Black
        Me.Package1CRC2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.Package1CRC2.Location = New System.Drawing.Point(136, 66)
        Me.Package1CRC2.Name = "Package1CRC2"
        Me.Package1CRC2.Size = New System.Drawing.Size(132, 21)
        Me.Package1CRC2.TabIndex = 10
        Me.Package1CRC2.Text = "-"
        Me.Package1CRC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1CRC2.valrevexDisableBackColor = True
        Me.Package1CRC2.valrevexDisableText = True
        Me.Package1CRC2.valrevexDpArrayIndex = 1
        Me.Package1CRC2.valrevexDpName = "Package1CRC"
        Me.Package1CRC2.valrevexGrpIndex = 11
        '
        'Package1Version
        '
        Me.Package1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package1Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Version.ForeColor = System.Drawing.Color.Black
        Me.Package1Version.FormatToType = valrevexLabel.FormatType.none
        Me.Package1Version.Location = New System.Drawing.Point(136, 20)
        Me.Package1Version.Name = "Package1Version"
        Me.Package1Version.Size = New System.Drawing.Size(132, 21)
        Me.Package1Version.TabIndex = 4
        Me.Package1Version.Text = "-"
        Me.Package1Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Version.valrevexDisableBackColor = True
        Me.Package1Version.valrevexDisableText = True
        Me.Package1Version.valrevexDpName = "Package1Version"
        Me.Package1Version.valrevexGrpIndex = 11
        '
        'lblPackage1Version
        '
        Me.lblPackage1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage1Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage1Version.Name = "lblPackage1Version"
        Me.lblPackage1Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage1Version.TabIndex = 3
        Me.lblPackage1Version.Text = "Version"
        Me.lblPackage1Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Version.valrevexDpName = "Package1Version"
        Me.lblPackage1Version.valrevexGrpIndex = 11
        '
        'lblPackage1CRC2
        '
        Me.lblPackage1CRC2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1CRC2.Location = New System.Drawing.Point(7, 66)
        Me.lblPackage1CRC2.Name = "lblPackage1CRC2"
        Me.lblPackage1CRC2.Size = New System.Drawing.Size(137, 21)
        Me.lblPackage1CRC2.TabIndex = 9
        Me.lblPackage1CRC2.Text = "Checksum XILINX#1"
        Me.lblPackage1CRC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1CRC2.valrevexDpArrayIndex = 1
        Me.lblPackage1CRC2.valrevexDpName = "Package1CRC"
        Me.lblPackage1CRC2.valrevexGrpIndex = 11
    End Sub

End Class
