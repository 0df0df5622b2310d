Imports System.Drawing
Imports VALREVEX.valrevexGroupBox
Imports VALREVEX.valrevexLabel
Imports VALREVEX.valrevexPanel
Imports VALREVEX.VALREVEX.valrevexDateTimePicker
Imports VALREVEX.valrevexTabControl
Imports VALREVEX.valrevexTextBox
Imports ValrevexControls
Imports VALREVEX.valrevexTtuData

Partial Public Class pTie
	Inherits UnitBaseControl

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()

        Me.lblFarBer.Location = New System.Drawing.Point(370, 33)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(54, 15)
        Me.lblFarBer.TabIndex = 180
        Me.lblFarBer.Text = "BER"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarBer.valrevexDpName = "Bip2Feber"
        Me.lblFarBer.valrevexGrpIndex = 1
        '
        'lblLocBer
        '
        Me.lblLocBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBer.Location = New System.Drawing.Point(262, 33)
        Me.lblLocBer.Name = "lblLocBer"
        Me.lblLocBer.Size = New System.Drawing.Size(54, 15)
        Me.lblLocBer.TabIndex = 176
        Me.lblLocBer.Text = "BER"
        Me.lblLocBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocBer.valrevexDpName = "Bip2Ber"
        Me.lblLocBer.valrevexGrpIndex = 1
        '
        'lblThresh
        '
        Me.lblThresh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThresh.Location = New System.Drawing.Point(200, 17)
        Me.lblThresh.Name = "lblThresh"
        Me.lblThresh.Size = New System.Drawing.Size(56, 32)
        Me.lblThresh.TabIndex = 175
        Me.lblThresh.Text = "BER Alarm @"
        Me.lblThresh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblThresh.valrevexDpName = "Bip2Threshold"
        Me.lblThresh.valrevexGrpIndex = 1
        '
        'lblFarCount
        '
        Me.lblFarCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCount.Location = New System.Drawing.Point(424, 33)
        Me.lblFarCount.Name = "lblFarCount"
        Me.lblFarCount.Size = New System.Drawing.Size(54, 15)
        Me.lblFarCount.TabIndex = 181
        Me.lblFarCount.Text = "Count"
        Me.lblFarCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarCount.valrevexDpName = "Bip2FebeCount"
        Me.lblFarCount.valrevexGrpIndex = 1
        '
        'LocCount7
        '
        Me.LocCount7.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount7.ForeColor = System.Drawing.Color.Black
        Me.LocCount7.FormatToType = valrevexLabel.FormatType.None
        Me.LocCount7.Location = New System.Drawing.Point(316, 175)
        Me.LocCount7.Name = "LocCount7"
        Me.LocCount7.Size = New System.Drawing.Size(54, 21)
        Me.LocCount7.TabIndex = 242
        Me.LocCount7.Text = "-"
        Me.LocCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount7.valrevexDisableBackColor = False
        Me.LocCount7.valrevexDisableText = False
        Me.LocCount7.valrevexDpArrayIndex = 6
        Me.LocCount7.valrevexDpName = "Bip2Count"
        Me.LocCount7.valrevexGrpIndex = 1
        '
        'LocCount6
        '
        Me.LocCount6.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount6.ForeColor = System.Drawing.Color.Black
        Me.LocCount6.FormatToType = valrevexLabel.FormatType.None
        Me.LocCount6.Location = New System.Drawing.Point(316, 154)
        Me.LocCount6.Name = "LocCount6"
        Me.LocCount6.Size = New System.Drawing.Size(54, 21)
        Me.LocCount6.TabIndex = 233
        Me.LocCount6.Text = "-"
        Me.LocCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount6.valrevexDisableBackColor = False
        Me.LocCount6.valrevexDisableText = False
        Me.LocCount6.valrevexDpArrayIndex = 5
        Me.LocCount6.valrevexDpName = "Bip2Count"
        Me.LocCount6.valrevexGrpIndex = 1
        '
        'LocCount5
        '
        Me.LocCount5.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount5.ForeColor = System.Drawing.Color.Black
        Me.LocCount5.FormatToType = valrevexLabel.FormatType.None
        Me.LocCount5.Location = New System.Drawing.Point(316, 133)
        Me.LocCount5.Name = "LocCount5"
        Me.LocCount5.Size = New System.Drawing.Size(54, 21)
        Me.LocCount5.TabIndex = 224
        Me.LocCount5.Text = "-"
        Me.LocCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount5.valrevexDisableBackColor = False
        Me.LocCount5.valrevexDisableText = False
        Me.LocCount5.valrevexDpArrayIndex = 4
        Me.LocCount5.valrevexDpName = "Bip2Count"
        Me.LocCount5.valrevexGrpIndex = 1
        '
        'LocCount4
        '
        Me.LocCount4.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount4.ForeColor = System.Drawing.Color.Black
        Me.LocCount4.FormatToType = valrevexLabel.FormatType.None
        Me.LocCount4.Location = New System.Drawing.Point(316, 112)
        Me.LocCount4.Name = "LocCount4"
        Me.LocCount4.Size = New System.Drawing.Size(54, 21)
        Me.LocCount4.TabIndex = 215
        Me.LocCount4.Text = "-"
        Me.LocCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount4.valrevexDisableBackColor = False
        Me.LocCount4.valrevexDisableText = False
        Me.LocCount4.valrevexDpArrayIndex = 3
        Me.LocCount4.valrevexDpName = "Bip2Count"
        Me.LocCount4.valrevexGrpIndex = 1
        '
        'LocCount3
        '
        Me.LocCount3.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount3.ForeColor = System.Drawing.Color.Black
        Me.LocCount3.FormatToType = valrevexLabel.FormatType.None
        Me.LocCount3.Location = New System.Drawing.Point(316, 91)
        Me.LocCount3.Name = "LocCount3"
        Me.LocCount3.Size = New System.Drawing.Size(54, 21)
        Me.LocCount3.TabIndex = 206
        Me.LocCount3.Text = "-"
        Me.LocCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount3.valrevexDisableBackColor = False
        Me.LocCount3.valrevexDisableText = False
        Me.LocCount3.valrevexDpArrayIndex = 2
        Me.LocCount3.valrevexDpName = "Bip2Count"
        Me.LocCount3.valrevexGrpIndex = 1
        '
        'LocCount2
        '
        Me.LocCount2.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount2.ForeColor = System.Drawing.Color.Black
        Me.LocCount2.FormatToType = valrevexLabel.FormatType.None
        Me.LocCount2.Location = New System.Drawing.Point(316, 70)
        Me.LocCount2.Name = "LocCount2"
        Me.LocCount2.Size = New System.Drawing.Size(54, 21)
        Me.LocCount2.TabIndex = 197
        Me.LocCount2.Text = "-"
        Me.LocCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount2.valrevexDisableBackColor = False
        Me.LocCount2.valrevexDisableText = False
        Me.LocCount2.valrevexDpArrayIndex = 1
        Me.LocCount2.valrevexDpName = "Bip2Count"
        Me.LocCount2.valrevexGrpIndex = 1
        '
        'LocCount1
        '
        Me.LocCount1.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount1.ForeColor = System.Drawing.Color.Black
        Me.LocCount1.FormatToType = valrevexLabel.FormatType.None
        Me.LocCount1.Location = New System.Drawing.Point(316, 49)
        Me.LocCount1.Name = "LocCount1"
        Me.LocCount1.Size = New System.Drawing.Size(54, 21)
        Me.LocCount1.TabIndex = 188
        Me.LocCount1.Text = "-"
        Me.LocCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount1.valrevexDisableBackColor = False
        Me.LocCount1.valrevexDisableText = False
        Me.LocCount1.valrevexDpName = "Bip2Count"
        Me.LocCount1.valrevexGrpIndex = 1
        '
        'lblLocCount
        '
        Me.lblLocCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocCount.Location = New System.Drawing.Point(316, 33)
        Me.lblLocCount.Name = "lblLocCount"
        Me.lblLocCount.Size = New System.Drawing.Size(54, 15)
        Me.lblLocCount.TabIndex = 178
        Me.lblLocCount.Text = "Count"
        Me.lblLocCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocCount.valrevexDpName = "Bip2Count"
        Me.lblLocCount.valrevexGrpIndex = 1
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
		Me.TabJvtData.Location = New Point(4, 23)
		Me.TabJvtData.Name = "TabJvtData"
		Me.TabJvtData.Size = New Size(493, 369)
		Me.TabJvtData.TabIndex = 3
		Me.TabJvtData.Text = "Show TU-12"
		Me.TabJvtData.ToolTipText = "TU-12 Traffic Data"
		'
		'grbJvtSel
		'
		Me.grbJvtSel.Controls.Add(Me.Jvt7)
		Me.grbJvtSel.Controls.Add(Me.Jvt6)
		Me.grbJvtSel.Controls.Add(Me.Jvt5)
		Me.grbJvtSel.Controls.Add(Me.Jvt4)
		Me.grbJvtSel.Controls.Add(Me.Jvt3)
		Me.grbJvtSel.Controls.Add(Me.Jvt2)
		Me.grbJvtSel.Controls.Add(Me.Jvt1)
		Me.grbJvtSel.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
		Me.grbJvtSel.Location = New Point(10, 16)
		Me.grbJvtSel.Name = "grbJvtSel"
		Me.grbJvtSel.Size = New Size(471, 44)
		Me.grbJvtSel.TabIndex = 246
		Me.grbJvtSel.TabStop = False
		Me.grbJvtSel.Text = "Tie Port"
		'
		'Jvt7
		'
		Me.Jvt7.Font = New Font("Tahoma", 8.25!)
		Me.Jvt7.Location = New Point(410, 14)
		Me.Jvt7.Name = "Jvt7"
		Me.Jvt7.Size = New Size(40, 22)
		Me.Jvt7.TabIndex = 253
		Me.Jvt7.Text = "#7"
		'
		'Jvt6
		'
		Me.Jvt6.Font = New Font("Tahoma", 8.25!)
		Me.Jvt6.Location = New Point(346, 14)
		Me.Jvt6.Name = "Jvt6"
		Me.Jvt6.Size = New Size(40, 22)
		Me.Jvt6.TabIndex = 252
		Me.Jvt6.Text = "#6"
		'
		'Jvt5
		'
		Me.Jvt5.Font = New Font("Tahoma", 8.25!)
		Me.Jvt5.Location = New Point(282, 14)
		Me.Jvt5.Name = "Jvt5"
		Me.Jvt5.Size = New Size(40, 22)
		Me.Jvt5.TabIndex = 251
		Me.Jvt5.Text = "#5"
		'
		'Jvt4
		'
		Me.Jvt4.Font = New Font("Tahoma", 8.25!)
		Me.Jvt4.Location = New Point(218, 14)
		Me.Jvt4.Name = "Jvt4"
		Me.Jvt4.Size = New Size(40, 22)
		Me.Jvt4.TabIndex = 250
		Me.Jvt4.Text = "#4"
		'
		'Jvt3
		'
		Me.Jvt3.Font = New Font("Tahoma", 8.25!)
		Me.Jvt3.Location = New Point(154, 14)
		Me.Jvt3.Name = "Jvt3"
		Me.Jvt3.Size = New Size(40, 22)
		Me.Jvt3.TabIndex = 249
		Me.Jvt3.Text = "#3"
		'
		'Jvt2
		'
		Me.Jvt2.Font = New Font("Tahoma", 8.25!)
		Me.Jvt2.Location = New Point(90, 14)
		Me.Jvt2.Name = "Jvt2"
		Me.Jvt2.Size = New Size(40, 22)
		Me.Jvt2.TabIndex = 248
		Me.Jvt2.Text = "#2"
		'
		'Jvt1
		'
		Me.Jvt1.Checked = True
		Me.Jvt1.Font = New Font("Tahoma", 8.25!)
		Me.Jvt1.Location = New Point(24, 14)
		Me.Jvt1.Name = "Jvt1"
		Me.Jvt1.Size = New Size(40, 22)
		Me.Jvt1.TabIndex = 247
		Me.Jvt1.TabStop = True
		Me.Jvt1.Text = "#1"
		'
		'pnlLegend
		'
		Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlLegend.Controls.Add(Me.lblV5)
		Me.pnlLegend.Controls.Add(Me.lblV2)
		Me.pnlLegend.Controls.Add(Me.lblV1)
		Me.pnlLegend.Location = New Point(10, 316)
		Me.pnlLegend.Name = "pnlLegend"
		Me.pnlLegend.Size = New Size(471, 22)
		Me.pnlLegend.TabIndex = 256
		'
		'lblV5
		'
		Me.lblV5.Font = New Font("Tahoma", 9.0!)
		Me.lblV5.ForeColor = Color.Blue
		Me.lblV5.Location = New Point(302, 2)
		Me.lblV5.Name = "lblV5"
		Me.lblV5.Size = New Size(124, 16)
		Me.lblV5.TabIndex = 259
		Me.lblV5.Text = "V5 = Start of VC-12"
		Me.lblV5.TextAlign = ContentAlignment.MiddleLeft
		'
		'lblV2
		'
		Me.lblV2.Font = New Font("Tahoma", 9.0!)
		Me.lblV2.ForeColor = Color.OliveDrab
		Me.lblV2.Location = New Point(144, 2)
		Me.lblV2.Name = "lblV2"
		Me.lblV2.Size = New Size(114, 16)
		Me.lblV2.TabIndex = 258
		Me.lblV2.Text = "V2 = Pointer to V5"
		Me.lblV2.TextAlign = ContentAlignment.MiddleLeft
		'
		'lblV1
		'
		Me.lblV1.BackColor = SystemColors.Control
		Me.lblV1.Font = New Font("Tahoma", 9.0!)
		Me.lblV1.ForeColor = Color.Red
		Me.lblV1.Location = New Point(45, 2)
		Me.lblV1.Name = "lblV1"
		Me.lblV1.Size = New Size(54, 16)
		Me.lblV1.TabIndex = 257
		Me.lblV1.Text = "V1 = 68"
		Me.lblV1.TextAlign = ContentAlignment.MiddleLeft
		'
		'grbJvtData
		'
		Me.grbJvtData.Controls.Add(Me.jvtDataTable)
		Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
		Me.grbJvtData.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
		Me.grbJvtData.Location = New Point(10, 72)
		Me.grbJvtData.Name = "grbJvtData"
		Me.grbJvtData.Size = New Size(471, 232)
		Me.grbJvtData.TabIndex = 254
		Me.grbJvtData.TabStop = False
		Me.grbJvtData.Text = "TU-12 Multiframe"
		'
		'jvtDataTable
		'
		Me.jvtDataTable.Location = New Point(2, 14)
		Me.jvtDataTable.Name = "jvtDataTable"
		Me.jvtDataTable.Size = New Size(463, 212)
		Me.jvtDataTable.TabIndex = 255
		Me.jvtDataTable.valrevexCh1Color = Color.SaddleBrown
		Me.jvtDataTable.valrevexCustomMap = Nothing
		Me.jvtDataTable.valrevexDpName = "DataTable"
		Me.jvtDataTable.valrevexPsfrColor = Color.Magenta
		Me.jvtDataTable.valrevexTifMode = valrevexTtuData.TifModes.TIE
		Me.jvtDataTable.valrevexV1Color = Color.Red
		Me.jvtDataTable.valrevexV2Color = Color.OliveDrab
		Me.jvtDataTable.valrevexV5Color = Color.Blue
		'
		'lblNoAssigned
		'
		Me.lblNoAssigned.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.lblNoAssigned.Location = New Point(135, 110)
		Me.lblNoAssigned.Name = "lblNoAssigned"
		Me.lblNoAssigned.Size = New Size(200, 13)
		Me.lblNoAssigned.TabIndex = 480
		Me.lblNoAssigned.Text = "There are no Slots assigned"
		Me.lblNoAssigned.TextAlign = ContentAlignment.MiddleCenter
		Me.lblNoAssigned.Visible = False
		'
		'UnitTemperature
		'
		Me.UnitTemperature.BackColor = SystemColors.Control
		Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.UnitTemperature.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.UnitTemperature.ForeColor = Color.Black
		Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
		Me.UnitTemperature.Location = New Point(128, 108)
		Me.UnitTemperature.Name = "UnitTemperature"
		Me.UnitTemperature.Size = New Size(88, 22)
		Me.UnitTemperature.TabIndex = 33
		Me.UnitTemperature.Text = "-"
		Me.UnitTemperature.TextAlign = ContentAlignment.MiddleCenter
		Me.UnitTemperature.valrevexDisableBackColor = False
		Me.UnitTemperature.valrevexDisableText = False
		Me.UnitTemperature.valrevexDpName = "UnitTemperature"
		Me.UnitTemperature.valrevexGrpIndex = 1
		'
		'lblUnitTemperature
		'
		Me.lblUnitTemperature.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.lblUnitTemperature.Location = New Point(7, 108)
		Me.lblUnitTemperature.Name = "lblUnitTemperature"
		Me.lblUnitTemperature.Size = New Size(121, 22)
		Me.lblUnitTemperature.TabIndex = 6
		Me.lblUnitTemperature.Text = "Unit Temperature"
		Me.lblUnitTemperature.TextAlign = ContentAlignment.MiddleLeft
		Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
		Me.lblUnitTemperature.valrevexGrpIndex = 1
		'
		'pTie
		'
		Me.Controls.Add(Me.MainTabControl)
		Me.Name = "pTie"
		Me.Size = New Size(501, 470)
		Me.Controls.SetChildIndex(Me.lblHelp, 0)
		Me.Controls.SetChildIndex(Me.lblUnitName, 0)
		Me.Controls.SetChildIndex(Me.MainTabControl, 0)
		Me.MainTabControl.ResumeLayout(False)
		Me.TabJvtStatus.ResumeLayout(False)
		Me.grbLocation.ResumeLayout(False)
		CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox2.ResumeLayout(False)
		Me.grbDS1.ResumeLayout(False)
		Me.TabTieStatus.ResumeLayout(False)
		Me.grbTieLocal.ResumeLayout(False)
		Me.TabErrors.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.TabJvtData.ResumeLayout(False)
		Me.grbJvtSel.ResumeLayout(False)
		Me.pnlLegend.ResumeLayout(False)
		Me.grbJvtData.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
