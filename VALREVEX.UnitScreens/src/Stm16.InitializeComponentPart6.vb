Partial Class Stm16
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.BerPfe2.ForeColor = System.Drawing.Color.Black
        Me.BerPfe2.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerPfe2.Location = New System.Drawing.Point(452, 120)
        Me.BerPfe2.Name = "BerPfe2"
        Me.BerPfe2.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe2.TabIndex = 219
        Me.BerPfe2.Text = "-"
        Me.BerPfe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe2.valrevexDisableBackColor = True
        Me.BerPfe2.valrevexDisableText = False
        Me.BerPfe2.valrevexDpArrayIndex = 1
        Me.BerPfe2.valrevexDpName = "BerPfe"
        Me.BerPfe2.valrevexGrpIndex = 4
        '
        'CvP2
        '
        Me.CvP2.BackColor = System.Drawing.SystemColors.Control
        Me.CvP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP2.ForeColor = System.Drawing.Color.Black
        Me.CvP2.FormatToType = valrevexLabel.FormatType.Int
        Me.CvP2.Location = New System.Drawing.Point(246, 120)
        Me.CvP2.Name = "CvP2"
        Me.CvP2.Size = New System.Drawing.Size(76, 20)
        Me.CvP2.TabIndex = 216
        Me.CvP2.Text = "-"
        Me.CvP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP2.valrevexDisableBackColor = True
        Me.CvP2.valrevexDisableText = False
        Me.CvP2.valrevexDpArrayIndex = 1
        Me.CvP2.valrevexDpName = "CvP"
        Me.CvP2.valrevexGrpIndex = 4
        '
        'BerP2
        '
        Me.BerP2.BackColor = System.Drawing.SystemColors.Control
        Me.BerP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP2.ForeColor = System.Drawing.Color.Black
        Me.BerP2.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerP2.Location = New System.Drawing.Point(177, 120)
        Me.BerP2.Name = "BerP2"
        Me.BerP2.Size = New System.Drawing.Size(70, 20)
        Me.BerP2.TabIndex = 215
        Me.BerP2.Text = "-"
        Me.BerP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP2.valrevexDisableBackColor = True
        Me.BerP2.valrevexDisableText = False
        Me.BerP2.valrevexDpArrayIndex = 1
        Me.BerP2.valrevexDpName = "BerP"
        Me.BerP2.valrevexGrpIndex = 4
        '
        'SesP1
        '
        Me.SesP1.BackColor = System.Drawing.SystemColors.Control
        Me.SesP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP1.ForeColor = System.Drawing.Color.Black
        Me.SesP1.FormatToType = valrevexLabel.FormatType.Int
        Me.SesP1.Location = New System.Drawing.Point(380, 101)
        Me.SesP1.Name = "SesP1"
        Me.SesP1.Size = New System.Drawing.Size(60, 20)
        Me.SesP1.TabIndex = 210
        Me.SesP1.Text = "-"
        Me.SesP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP1.valrevexDisableBackColor = True
        Me.SesP1.valrevexDisableText = False
        Me.SesP1.valrevexDpArrayIndex = 0
        Me.SesP1.valrevexDpName = "SesP"
        Me.SesP1.valrevexGrpIndex = 4
        '
        'EsP1
        '
        Me.EsP1.BackColor = System.Drawing.SystemColors.Control
        Me.EsP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP1.ForeColor = System.Drawing.Color.Black
        Me.EsP1.FormatToType = valrevexLabel.FormatType.Int
        Me.EsP1.Location = New System.Drawing.Point(321, 101)
        Me.EsP1.Name = "EsP1"
        Me.EsP1.Size = New System.Drawing.Size(60, 20)
        Me.EsP1.TabIndex = 209
        Me.EsP1.Text = "-"
        Me.EsP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP1.valrevexDisableBackColor = True
        Me.EsP1.valrevexDisableText = False
        Me.EsP1.valrevexDpArrayIndex = 0
        Me.EsP1.valrevexDpName = "EsP"
        Me.EsP1.valrevexGrpIndex = 4
        '
        'CvPfe1
        '
        Me.CvPfe1.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe1.ForeColor = System.Drawing.Color.Black
        Me.CvPfe1.FormatToType = valrevexLabel.FormatType.Int
        Me.CvPfe1.Location = New System.Drawing.Point(521, 101)
        Me.CvPfe1.Name = "CvPfe1"
        Me.CvPfe1.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe1.TabIndex = 212
        Me.CvPfe1.Text = "-"
        Me.CvPfe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe1.valrevexDisableBackColor = True
        Me.CvPfe1.valrevexDisableText = False
        Me.CvPfe1.valrevexDpArrayIndex = 0
        Me.CvPfe1.valrevexDpName = "CvPfe"
        Me.CvPfe1.valrevexGrpIndex = 4
        '
        'BerPfe1
        '
        Me.BerPfe1.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe1.ForeColor = System.Drawing.Color.Black
        Me.BerPfe1.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerPfe1.Location = New System.Drawing.Point(452, 101)
        Me.BerPfe1.Name = "BerPfe1"
        Me.BerPfe1.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe1.TabIndex = 211
        Me.BerPfe1.Text = "-"
        Me.BerPfe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe1.valrevexDisableBackColor = True
        Me.BerPfe1.valrevexDisableText = False
        Me.BerPfe1.valrevexDpArrayIndex = 0
        Me.BerPfe1.valrevexDpName = "BerPfe"
        Me.BerPfe1.valrevexGrpIndex = 4
        '
        'CvP1
        '
        Me.CvP1.BackColor = System.Drawing.SystemColors.Control
        Me.CvP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP1.ForeColor = System.Drawing.Color.Black
        Me.CvP1.FormatToType = valrevexLabel.FormatType.Int
        Me.CvP1.Location = New System.Drawing.Point(246, 101)
        Me.CvP1.Name = "CvP1"
        Me.CvP1.Size = New System.Drawing.Size(76, 20)
        Me.CvP1.TabIndex = 208
        Me.CvP1.Text = "-"
        Me.CvP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP1.valrevexDisableBackColor = True
        Me.CvP1.valrevexDisableText = False
        Me.CvP1.valrevexDpArrayIndex = 0
        Me.CvP1.valrevexDpName = "CvP"
        Me.CvP1.valrevexGrpIndex = 4
        '
        'BerP1
        '
        Me.BerP1.BackColor = System.Drawing.SystemColors.Control
        Me.BerP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP1.ForeColor = System.Drawing.Color.Black
        Me.BerP1.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerP1.Location = New System.Drawing.Point(177, 101)
        Me.BerP1.Name = "BerP1"
        Me.BerP1.Size = New System.Drawing.Size(70, 20)
        Me.BerP1.TabIndex = 207
        Me.BerP1.Text = "-"
        Me.BerP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP1.valrevexDisableBackColor = True
        Me.BerP1.valrevexDisableText = False
        Me.BerP1.valrevexDpArrayIndex = 0
        Me.BerP1.valrevexDpName = "BerP"
        Me.BerP1.valrevexGrpIndex = 4
        '
        'BerL
        '
        Me.BerL.BackColor = System.Drawing.SystemColors.Control
        Me.BerL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerL.ForeColor = System.Drawing.Color.Black
        Me.BerL.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerL.Location = New System.Drawing.Point(177, 69)
        Me.BerL.Name = "BerL"
        Me.BerL.Size = New System.Drawing.Size(70, 20)
        Me.BerL.TabIndex = 199
        Me.BerL.Text = "-"
        Me.BerL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerL.valrevexDisableBackColor = True
        Me.BerL.valrevexDisableText = False
        Me.BerL.valrevexDpName = "BerL"
        Me.BerL.valrevexGrpIndex = 4
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(10, 69)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 20)
        Me.Label14.TabIndex = 197
        Me.Label14.Text = "MS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 20)
        Me.Label15.TabIndex = 189
        Me.Label15.Text = "RS"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EsL
        '
        Me.EsL.BackColor = System.Drawing.SystemColors.Control
        Me.EsL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsL.ForeColor = System.Drawing.Color.Black
        Me.EsL.FormatToType = valrevexLabel.FormatType.Int
        Me.EsL.Location = New System.Drawing.Point(321, 69)
        Me.EsL.Name = "EsL"
        Me.EsL.Size = New System.Drawing.Size(60, 20)
        Me.EsL.TabIndex = 201
        Me.EsL.Text = "-"
        Me.EsL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsL.valrevexDisableBackColor = True
        Me.EsL.valrevexDisableText = False
        Me.EsL.valrevexDpName = "EsL"
        Me.EsL.valrevexGrpIndex = 4
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gainsboro
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(521, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 20)
        Me.Label20.TabIndex = 196
        Me.Label20.Text = "-"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BerS
        '
        Me.BerS.BackColor = System.Drawing.SystemColors.Control
        Me.BerS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerS.ForeColor = System.Drawing.Color.Black
        Me.BerS.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerS.Location = New System.Drawing.Point(177, 50)
        Me.BerS.Name = "BerS"
        Me.BerS.Size = New System.Drawing.Size(70, 20)
        Me.BerS.TabIndex = 191
        Me.BerS.Text = "-"
        Me.BerS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerS.valrevexDisableBackColor = True
        Me.BerS.valrevexDisableText = False
        Me.BerS.valrevexDpName = "BerS"
        Me.BerS.valrevexGrpIndex = 4
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Gainsboro
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(452, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 20)
        Me.Label19.TabIndex = 195
        Me.Label19.Text = "-"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EsS
        '
        Me.EsS.BackColor = System.Drawing.SystemColors.Control
        Me.EsS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsS.ForeColor = System.Drawing.Color.Black
        Me.EsS.FormatToType = valrevexLabel.FormatType.Int
        Me.EsS.Location = New System.Drawing.Point(321, 50)
        Me.EsS.Name = "EsS"
        Me.EsS.Size = New System.Drawing.Size(60, 20)
        Me.EsS.TabIndex = 193
        Me.EsS.Text = "-"
        Me.EsS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsS.valrevexDisableBackColor = True
        Me.EsS.valrevexDisableText = False
        Me.EsS.valrevexDpName = "EsS"
        Me.EsS.valrevexGrpIndex = 4
        '
        'CvL
        '
        Me.CvL.BackColor = System.Drawing.SystemColors.Control
        Me.CvL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvL.ForeColor = System.Drawing.Color.Black
        Me.CvL.FormatToType = valrevexLabel.FormatType.Int
        Me.CvL.Location = New System.Drawing.Point(246, 69)
        Me.CvL.Name = "CvL"
        Me.CvL.Size = New System.Drawing.Size(76, 20)
        Me.CvL.TabIndex = 200
        Me.CvL.Text = "-"
        Me.CvL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvL.valrevexDisableBackColor = True
        Me.CvL.valrevexDisableText = False
        Me.CvL.valrevexDpName = "CvL"
        Me.CvL.valrevexGrpIndex = 4
        '
        'CvPt
        '
        Me.CvPt.BackColor = System.Drawing.SystemColors.Control
        Me.CvPt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPt.ForeColor = System.Drawing.Color.Black
        Me.CvPt.FormatToType = valrevexLabel.FormatType.Int
        Me.CvPt.Location = New System.Drawing.Point(246, 418)
        Me.CvPt.Name = "CvPt"
        Me.CvPt.Size = New System.Drawing.Size(76, 20)
        Me.CvPt.TabIndex = 304
        Me.CvPt.Text = "-"
        Me.CvPt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPt.valrevexDisableBackColor = True
        Me.CvPt.valrevexDisableText = False
        Me.CvPt.valrevexDpName = "CvPt"
        Me.CvPt.valrevexGrpIndex = 4
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 418)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 18)
        Me.Label13.TabIndex = 301
        Me.Label13.Text = "Bypass"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RSBerThreshold
        '
        Me.RSBerThreshold.BackColor = System.Drawing.SystemColors.Window
        Me.RSBerThreshold.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RSBerThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RSBerThreshold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSBerThreshold.ForeColor = System.Drawing.Color.Black
        Me.RSBerThreshold.FormatToType = valrevexComboBox.FormatType.None
        Me.RSBerThreshold.ItemHeight = 13
        Me.RSBerThreshold.Location = New System.Drawing.Point(152, 447)
        Me.RSBerThreshold.Name = "RSBerThreshold"
        Me.RSBerThreshold.Size = New System.Drawing.Size(96, 21)
        Me.RSBerThreshold.TabIndex = 308
        Me.RSBerThreshold.valrevexDisableText = False
        Me.RSBerThreshold.valrevexDpAdditionalValue = Nothing
        Me.RSBerThreshold.valrevexDpMax = 0
        Me.RSBerThreshold.valrevexDpMin = 0
        Me.RSBerThreshold.valrevexDpName = "RSBerThreshold"
        Me.RSBerThreshold.valrevexGrpIndex = 4
        '
        'lblRSBerThreshold
        '
        Me.lblRSBerThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRSBerThreshold.Location = New System.Drawing.Point(10, 447)
        Me.lblRSBerThreshold.Name = "lblRSBerThreshold"
        Me.lblRSBerThreshold.Size = New System.Drawing.Size(160, 24)
        Me.lblRSBerThreshold.TabIndex = 307
        Me.lblRSBerThreshold.Text = "RS BER Threshold"
        Me.lblRSBerThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRSBerThreshold.valrevexDpName = "RSBerThreshold"
        Me.lblRSBerThreshold.valrevexGrpIndex = 4
        '
        'PmDataClear
        '
        Me.PmDataClear.BackColor = System.Drawing.SystemColors.Window
        Me.PmDataClear.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PmDataClear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PmDataClear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PmDataClear.ForeColor = System.Drawing.Color.Black
        Me.PmDataClear.FormatToType = valrevexComboBox.FormatType.None
        Me.PmDataClear.ItemHeight = 13
        Me.PmDataClear.Location = New System.Drawing.Point(452, 418)
        Me.PmDataClear.Name = "PmDataClear"
        Me.PmDataClear.Size = New System.Drawing.Size(96, 21)
        Me.PmDataClear.TabIndex = 306
        Me.PmDataClear.valrevexDisableText = False
        Me.PmDataClear.valrevexDpAdditionalValue = Nothing
        Me.PmDataClear.valrevexDpMax = 0
        Me.PmDataClear.valrevexDpMin = 0
        Me.PmDataClear.valrevexDpName = "PmDataClear"
        Me.PmDataClear.valrevexGrpIndex = 4
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(482, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 14)
        Me.Label17.TabIndex = 181
        Me.Label17.Text = "FAR END"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(321, 34)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(60, 14)
        Me.Label104.TabIndex = 185
        Me.Label104.Text = "ES"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(246, 34)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(76, 14)
        Me.Label107.TabIndex = 184
        Me.Label107.Text = "CV"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(177, 34)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(70, 14)
        Me.Label108.TabIndex = 183
        Me.Label108.Text = "BER"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CvS
        '
        Me.CvS.BackColor = System.Drawing.SystemColors.Control
        Me.CvS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvS.ForeColor = System.Drawing.Color.Black
        Me.CvS.FormatToType = valrevexLabel.FormatType.Int
        Me.CvS.Location = New System.Drawing.Point(246, 50)
        Me.CvS.Name = "CvS"
        Me.CvS.Size = New System.Drawing.Size(76, 20)
        Me.CvS.TabIndex = 192
        Me.CvS.Text = "-"
        Me.CvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvS.valrevexDisableBackColor = True
        Me.CvS.valrevexDisableText = False
        Me.CvS.valrevexDpName = "CvS"
        Me.CvS.valrevexGrpIndex = 4
        '
        'lblVC12
        '
        Me.lblVC12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC12.Location = New System.Drawing.Point(8, 310)
        Me.lblVC12.Name = "lblVC12"
        Me.lblVC12.Size = New System.Drawing.Size(82, 18)
        Me.lblVC12.TabIndex = 293
        Me.lblVC12.Text = "VC-4 # 12"
        Me.lblVC12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC11
        '
        Me.lblVC11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC11.Location = New System.Drawing.Point(8, 291)
        Me.lblVC11.Name = "lblVC11"
        Me.lblVC11.Size = New System.Drawing.Size(82, 18)
        Me.lblVC11.TabIndex = 285
        Me.lblVC11.Text = "VC-4 # 11"
        Me.lblVC11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC10
        '
        Me.lblVC10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC10.Location = New System.Drawing.Point(8, 272)
        Me.lblVC10.Name = "lblVC10"
        Me.lblVC10.Size = New System.Drawing.Size(82, 18)
        Me.lblVC10.TabIndex = 277
        Me.lblVC10.Text = "VC-4 # 10"
        Me.lblVC10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC9
        '
        Me.lblVC9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC9.Location = New System.Drawing.Point(8, 253)
        Me.lblVC9.Name = "lblVC9"
        Me.lblVC9.Size = New System.Drawing.Size(82, 18)
        Me.lblVC9.TabIndex = 269
        Me.lblVC9.Text = "VC-4 # 9"
        Me.lblVC9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC8
        '
        Me.lblVC8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC8.Location = New System.Drawing.Point(8, 234)
        Me.lblVC8.Name = "lblVC8"
        Me.lblVC8.Size = New System.Drawing.Size(82, 18)
        Me.lblVC8.TabIndex = 261
        Me.lblVC8.Text = "VC-4 # 8"
        Me.lblVC8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC7
        '
        Me.lblVC7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC7.Location = New System.Drawing.Point(8, 215)
        Me.lblVC7.Name = "lblVC7"
        Me.lblVC7.Size = New System.Drawing.Size(82, 18)
        Me.lblVC7.TabIndex = 253
        Me.lblVC7.Text = "VC-4 # 7"
        Me.lblVC7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC6
        '
        Me.lblVC6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC6.Location = New System.Drawing.Point(8, 196)
        Me.lblVC6.Name = "lblVC6"
        Me.lblVC6.Size = New System.Drawing.Size(82, 18)
        Me.lblVC6.TabIndex = 245
        Me.lblVC6.Text = "VC-4 # 6"
        Me.lblVC6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC5
        '
        Me.lblVC5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC5.Location = New System.Drawing.Point(8, 177)
        Me.lblVC5.Name = "lblVC5"
        Me.lblVC5.Size = New System.Drawing.Size(82, 18)
        Me.lblVC5.TabIndex = 237
        Me.lblVC5.Text = "VC-4 # 5"
        Me.lblVC5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC4
        '
        Me.lblVC4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC4.Location = New System.Drawing.Point(8, 158)
        Me.lblVC4.Name = "lblVC4"
        Me.lblVC4.Size = New System.Drawing.Size(82, 18)
        Me.lblVC4.TabIndex = 229
        Me.lblVC4.Text = "VC-4 # 4"
        Me.lblVC4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC3
        '
        Me.lblVC3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC3.Location = New System.Drawing.Point(8, 139)
        Me.lblVC3.Name = "lblVC3"
        Me.lblVC3.Size = New System.Drawing.Size(82, 18)
        Me.lblVC3.TabIndex = 221
        Me.lblVC3.Text = "VC-4 # 3"
        Me.lblVC3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC2
        '
        Me.lblVC2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC2.Location = New System.Drawing.Point(8, 120)
        Me.lblVC2.Name = "lblVC2"
        Me.lblVC2.Size = New System.Drawing.Size(82, 18)
        Me.lblVC2.TabIndex = 213
        Me.lblVC2.Text = "VC-4 # 2"
        Me.lblVC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVC1
        '
        Me.lblVC1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC1.Location = New System.Drawing.Point(8, 101)
        Me.lblVC1.Name = "lblVC1"
        Me.lblVC1.Size = New System.Drawing.Size(82, 20)
        Me.lblVC1.TabIndex = 205
        Me.lblVC1.Text = "VC-4 # 1"
        Me.lblVC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPmDataClear
        '
        Me.lblPmDataClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPmDataClear.Location = New System.Drawing.Point(353, 418)
        Me.lblPmDataClear.Name = "lblPmDataClear"
        Me.lblPmDataClear.Size = New System.Drawing.Size(128, 24)
        Me.lblPmDataClear.TabIndex = 305
        Me.lblPmDataClear.Text = "Clear Counters"
        Me.lblPmDataClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPmDataClear.valrevexDpName = "PmDataClear"
        Me.lblPmDataClear.valrevexGrpIndex = 4
        '
        'lblB3BerThreshold
        '
        Me.lblB3BerThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB3BerThreshold.Location = New System.Drawing.Point(289, 447)
        Me.lblB3BerThreshold.Name = "lblB3BerThreshold"
        Me.lblB3BerThreshold.Size = New System.Drawing.Size(200, 24)
        Me.lblB3BerThreshold.TabIndex = 309
        Me.lblB3BerThreshold.Text = "VC-4 Path BER Threshold"
        Me.lblB3BerThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB3BerThreshold.valrevexDpName = "B3BerThreshold"
        Me.lblB3BerThreshold.valrevexGrpIndex = 4
        '
        'SesL
        '
        Me.SesL.BackColor = System.Drawing.SystemColors.Control
        Me.SesL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesL.ForeColor = System.Drawing.Color.Black
        Me.SesL.FormatToType = valrevexLabel.FormatType.Int
        Me.SesL.Location = New System.Drawing.Point(380, 69)
        Me.SesL.Name = "SesL"
        Me.SesL.Size = New System.Drawing.Size(60, 20)
        Me.SesL.TabIndex = 202
        Me.SesL.Text = "-"
        Me.SesL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesL.valrevexDisableBackColor = True
        Me.SesL.valrevexDisableText = False
        Me.SesL.valrevexDpName = "SesL"
        Me.SesL.valrevexGrpIndex = 4
        '
        'SesS
        '
        Me.SesS.BackColor = System.Drawing.SystemColors.Control
        Me.SesS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesS.ForeColor = System.Drawing.Color.Black
        Me.SesS.FormatToType = valrevexLabel.FormatType.Int
        Me.SesS.Location = New System.Drawing.Point(380, 50)
        Me.SesS.Name = "SesS"
        Me.SesS.Size = New System.Drawing.Size(60, 20)
        Me.SesS.TabIndex = 194
        Me.SesS.Text = "-"
        Me.SesS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesS.valrevexDisableBackColor = True
        Me.SesS.valrevexDisableText = False
        Me.SesS.valrevexDpName = "SesS"
        Me.SesS.valrevexGrpIndex = 4
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(380, 34)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(60, 14)
        Me.Label97.TabIndex = 186
        Me.Label97.Text = "SES"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sts13
        '
        Me.Sts13.BackColor = System.Drawing.SystemColors.Control
        Me.Sts13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts13.ForeColor = System.Drawing.Color.Black
        Me.Sts13.FormatToType = valrevexLabel.FormatType.Int
        Me.Sts13.Location = New System.Drawing.Point(82, 329)
        Me.Sts13.Name = "Sts13"
        Me.Sts13.Size = New System.Drawing.Size(96, 20)
        Me.Sts13.TabIndex = 315
        Me.Sts13.Text = "-"
        Me.Sts13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts13.valrevexDisableBackColor = False
        Me.Sts13.valrevexDisableText = False
        Me.Sts13.valrevexDpArrayIndex = 12
        Me.Sts13.valrevexDpName = "Vc4Status"
        Me.Sts13.valrevexGrpIndex = 4
        '
        'SesP13
        '
        Me.SesP13.BackColor = System.Drawing.SystemColors.Control
        Me.SesP13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP13.ForeColor = System.Drawing.Color.Black
        Me.SesP13.FormatToType = valrevexLabel.FormatType.Int
        Me.SesP13.Location = New System.Drawing.Point(380, 329)
        Me.SesP13.Name = "SesP13"
        Me.SesP13.Size = New System.Drawing.Size(60, 20)
        Me.SesP13.TabIndex = 319
        Me.SesP13.Text = "-"
        Me.SesP13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP13.valrevexDisableBackColor = True
        Me.SesP13.valrevexDisableText = False
        Me.SesP13.valrevexDpArrayIndex = 12
        Me.SesP13.valrevexDpName = "SesP"
        Me.SesP13.valrevexGrpIndex = 4
        '
        'EsP13
        '
        Me.EsP13.BackColor = System.Drawing.SystemColors.Control
        Me.EsP13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP13.ForeColor = System.Drawing.Color.Black
        Me.EsP13.FormatToType = valrevexLabel.FormatType.Int
        Me.EsP13.Location = New System.Drawing.Point(321, 329)
        Me.EsP13.Name = "EsP13"
        Me.EsP13.Size = New System.Drawing.Size(60, 20)
        Me.EsP13.TabIndex = 318
        Me.EsP13.Text = "-"
        Me.EsP13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP13.valrevexDisableBackColor = True
        Me.EsP13.valrevexDisableText = False
        Me.EsP13.valrevexDpArrayIndex = 12
        Me.EsP13.valrevexDpName = "EsP"
        Me.EsP13.valrevexGrpIndex = 4
        '
        'CvPfe13
        '
        Me.CvPfe13.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe13.ForeColor = System.Drawing.Color.Black
        Me.CvPfe13.FormatToType = valrevexLabel.FormatType.Int
        Me.CvPfe13.Location = New System.Drawing.Point(521, 329)
        Me.CvPfe13.Name = "CvPfe13"
        Me.CvPfe13.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe13.TabIndex = 321
        Me.CvPfe13.Text = "-"
        Me.CvPfe13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe13.valrevexDisableBackColor = True
        Me.CvPfe13.valrevexDisableText = False
        Me.CvPfe13.valrevexDpArrayIndex = 12
        Me.CvPfe13.valrevexDpName = "CvPfe"
        Me.CvPfe13.valrevexGrpIndex = 4
        '
        'BerPfe13
        '
        Me.BerPfe13.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe13.ForeColor = System.Drawing.Color.Black
        Me.BerPfe13.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerPfe13.Location = New System.Drawing.Point(452, 329)
        Me.BerPfe13.Name = "BerPfe13"
        Me.BerPfe13.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe13.TabIndex = 320
        Me.BerPfe13.Text = "-"
        Me.BerPfe13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe13.valrevexDisableBackColor = True
        Me.BerPfe13.valrevexDisableText = False
        Me.BerPfe13.valrevexDpArrayIndex = 12
        Me.BerPfe13.valrevexDpName = "BerPfe"
        Me.BerPfe13.valrevexGrpIndex = 4
        '
        'CvP13
        '
        Me.CvP13.BackColor = System.Drawing.SystemColors.Control
        Me.CvP13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP13.ForeColor = System.Drawing.Color.Black
        Me.CvP13.FormatToType = valrevexLabel.FormatType.Int
        Me.CvP13.Location = New System.Drawing.Point(246, 329)
        Me.CvP13.Name = "CvP13"
        Me.CvP13.Size = New System.Drawing.Size(76, 20)
        Me.CvP13.TabIndex = 317
        Me.CvP13.Text = "-"
        Me.CvP13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP13.valrevexDisableBackColor = True
        Me.CvP13.valrevexDisableText = False
        Me.CvP13.valrevexDpArrayIndex = 12
        Me.CvP13.valrevexDpName = "CvP"
        Me.CvP13.valrevexGrpIndex = 4
        '
        'BerP13
        '
        Me.BerP13.BackColor = System.Drawing.SystemColors.Control
        Me.BerP13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP13.ForeColor = System.Drawing.Color.Black
        Me.BerP13.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerP13.Location = New System.Drawing.Point(177, 329)
        Me.BerP13.Name = "BerP13"
        Me.BerP13.Size = New System.Drawing.Size(70, 20)
        Me.BerP13.TabIndex = 316
        Me.BerP13.Text = "-"
        Me.BerP13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP13.valrevexDisableBackColor = True
        Me.BerP13.valrevexDisableText = False
        Me.BerP13.valrevexDpArrayIndex = 12
        Me.BerP13.valrevexDpName = "BerP"
        Me.BerP13.valrevexGrpIndex = 4
        '
        'lblVC13
        '
        Me.lblVC13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVC13.Location = New System.Drawing.Point(8, 329)
        Me.lblVC13.Name = "lblVC13"
        Me.lblVC13.Size = New System.Drawing.Size(82, 18)
        Me.lblVC13.TabIndex = 314
        Me.lblVC13.Text = "VC-4 # 13"
        Me.lblVC13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Sts14
        '
        Me.Sts14.BackColor = System.Drawing.SystemColors.Control
        Me.Sts14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sts14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sts14.ForeColor = System.Drawing.Color.Black
        Me.Sts14.FormatToType = valrevexLabel.FormatType.Int
        Me.Sts14.Location = New System.Drawing.Point(82, 348)
        Me.Sts14.Name = "Sts14"
        Me.Sts14.Size = New System.Drawing.Size(96, 20)
        Me.Sts14.TabIndex = 323
        Me.Sts14.Text = "-"
        Me.Sts14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sts14.valrevexDisableBackColor = False
        Me.Sts14.valrevexDisableText = False
        Me.Sts14.valrevexDpArrayIndex = 13
        Me.Sts14.valrevexDpName = "Vc4Status"
        Me.Sts14.valrevexGrpIndex = 4
        '
        'SesP14
        '
        Me.SesP14.BackColor = System.Drawing.SystemColors.Control
        Me.SesP14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SesP14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesP14.ForeColor = System.Drawing.Color.Black
        Me.SesP14.FormatToType = valrevexLabel.FormatType.Int
        Me.SesP14.Location = New System.Drawing.Point(380, 348)
        Me.SesP14.Name = "SesP14"
        Me.SesP14.Size = New System.Drawing.Size(60, 20)
        Me.SesP14.TabIndex = 327
        Me.SesP14.Text = "-"
        Me.SesP14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SesP14.valrevexDisableBackColor = True
        Me.SesP14.valrevexDisableText = False
        Me.SesP14.valrevexDpArrayIndex = 13
        Me.SesP14.valrevexDpName = "SesP"
        Me.SesP14.valrevexGrpIndex = 4
        '
        'EsP14
        '
        Me.EsP14.BackColor = System.Drawing.SystemColors.Control
        Me.EsP14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EsP14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsP14.ForeColor = System.Drawing.Color.Black
        Me.EsP14.FormatToType = valrevexLabel.FormatType.Int
        Me.EsP14.Location = New System.Drawing.Point(321, 348)
        Me.EsP14.Name = "EsP14"
        Me.EsP14.Size = New System.Drawing.Size(60, 20)
        Me.EsP14.TabIndex = 326
        Me.EsP14.Text = "-"
        Me.EsP14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsP14.valrevexDisableBackColor = True
        Me.EsP14.valrevexDisableText = False
        Me.EsP14.valrevexDpArrayIndex = 13
        Me.EsP14.valrevexDpName = "EsP"
        Me.EsP14.valrevexGrpIndex = 4
        '
        'CvPfe14
        '
        Me.CvPfe14.BackColor = System.Drawing.SystemColors.Control
        Me.CvPfe14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvPfe14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvPfe14.ForeColor = System.Drawing.Color.Black
        Me.CvPfe14.FormatToType = valrevexLabel.FormatType.Int
        Me.CvPfe14.Location = New System.Drawing.Point(521, 348)
        Me.CvPfe14.Name = "CvPfe14"
        Me.CvPfe14.Size = New System.Drawing.Size(76, 20)
        Me.CvPfe14.TabIndex = 329
        Me.CvPfe14.Text = "-"
        Me.CvPfe14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvPfe14.valrevexDisableBackColor = True
        Me.CvPfe14.valrevexDisableText = False
        Me.CvPfe14.valrevexDpArrayIndex = 13
        Me.CvPfe14.valrevexDpName = "CvPfe"
        Me.CvPfe14.valrevexGrpIndex = 4
        '
        'BerPfe14
        '
        Me.BerPfe14.BackColor = System.Drawing.SystemColors.Control
        Me.BerPfe14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerPfe14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerPfe14.ForeColor = System.Drawing.Color.Black
        Me.BerPfe14.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerPfe14.Location = New System.Drawing.Point(452, 348)
        Me.BerPfe14.Name = "BerPfe14"
        Me.BerPfe14.Size = New System.Drawing.Size(70, 20)
        Me.BerPfe14.TabIndex = 328
        Me.BerPfe14.Text = "-"
        Me.BerPfe14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerPfe14.valrevexDisableBackColor = True
        Me.BerPfe14.valrevexDisableText = False
        Me.BerPfe14.valrevexDpArrayIndex = 13
        Me.BerPfe14.valrevexDpName = "BerPfe"
        Me.BerPfe14.valrevexGrpIndex = 4
        '
        'CvP14
        '
        Me.CvP14.BackColor = System.Drawing.SystemColors.Control
        Me.CvP14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CvP14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CvP14.ForeColor = System.Drawing.Color.Black
        Me.CvP14.FormatToType = valrevexLabel.FormatType.Int
        Me.CvP14.Location = New System.Drawing.Point(246, 348)
        Me.CvP14.Name = "CvP14"
        Me.CvP14.Size = New System.Drawing.Size(76, 20)
        Me.CvP14.TabIndex = 325
        Me.CvP14.Text = "-"
        Me.CvP14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CvP14.valrevexDisableBackColor = True
        Me.CvP14.valrevexDisableText = False
        Me.CvP14.valrevexDpArrayIndex = 13
        Me.CvP14.valrevexDpName = "CvP"
        Me.CvP14.valrevexGrpIndex = 4
        '
        'BerP14
        '
        Me.BerP14.BackColor = System.Drawing.SystemColors.Control
        Me.BerP14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BerP14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerP14.ForeColor = System.Drawing.Color.Black
        Me.BerP14.FormatToType = valrevexLabel.FormatType.TwoDecimals
        Me.BerP14.Location = New System.Drawing.Point(177, 348)
        Me.BerP14.Name = "BerP14"
        Me.BerP14.Size = New System.Drawing.Size(70, 20)
        Me.BerP14.TabIndex = 324
        Me.BerP14.Text = "-"
        Me.BerP14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerP14.valrevexDisableBackColor = True
        Me.BerP14.valrevexDisableText = False
    End Sub


End Class
