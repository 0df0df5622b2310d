Option Strict Off
Option Explicit On

Imports ValrevexControls.valrevexConstants
Imports valrevexObjects.valrevexOjectConstants

Partial Public Class VM10
     Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.JvtStatus7R.TabIndex = 562
        Me.JvtStatus7R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtStatus7R.valrevexDisableBackColor = False
        Me.JvtStatus7R.valrevexDisableText = False
        Me.JvtStatus7R.valrevexDpArrayIndex = 6
        Me.JvtStatus7R.valrevexDpName = "JvtStatus-R"
        Me.JvtStatus7R.valrevexGrpIndex = 1
        '
        'JvtVt7R
        '
        Me.JvtVt7R.BackColor = System.Drawing.SystemColors.Control
        Me.JvtVt7R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JvtVt7R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JvtVt7R.ForeColor = System.Drawing.Color.Black
        Me.JvtVt7R.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.JvtVt7R.Location = New System.Drawing.Point(72, 344)
        Me.JvtVt7R.Name = "JvtVt7R"
        Me.JvtVt7R.Size = New System.Drawing.Size(38, 19)
        Me.JvtVt7R.TabIndex = 561
        Me.JvtVt7R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JvtVt7R.valrevexDisableBackColor = False
        Me.JvtVt7R.valrevexDisableText = False
        Me.JvtVt7R.valrevexDpArrayIndex = 6
        Me.JvtVt7R.valrevexDpName = "SlotVt-R"
        Me.JvtVt7R.valrevexGrpIndex = 1
        '
        'lblSep6
        '
        Me.lblSep6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSep6.Location = New System.Drawing.Point(0, 320)
        Me.lblSep6.Name = "lblSep6"
        Me.lblSep6.Size = New System.Drawing.Size(489, 2)
        Me.lblSep6.TabIndex = 620
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(48, 344)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 19)
        Me.Label22.TabIndex = 619
        Me.Label22.Text = "R"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(48, 325)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 19)
        Me.Label23.TabIndex = 618
        Me.Label23.Text = "L"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(48, 297)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 19)
        Me.Label20.TabIndex = 617
        Me.Label20.Text = "R"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(48, 278)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 19)
        Me.Label21.TabIndex = 616
        Me.Label21.Text = "L"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(48, 250)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 19)
        Me.Label18.TabIndex = 615
        Me.Label18.Text = "R"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(48, 231)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 19)
        Me.Label19.TabIndex = 614
        Me.Label19.Text = "L"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(48, 203)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 19)
        Me.Label16.TabIndex = 613
        Me.Label16.Text = "R"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(48, 184)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 19)
        Me.Label17.TabIndex = 612
        Me.Label17.Text = "L"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(48, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 19)
        Me.Label14.TabIndex = 611
        Me.Label14.Text = "R"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(48, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 19)
        Me.Label15.TabIndex = 610
        Me.Label15.Text = "L"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 19)
        Me.Label12.TabIndex = 609
        Me.Label12.Text = "R"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 19)
        Me.Label13.TabIndex = 608
        Me.Label13.Text = "L"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 19)
        Me.Label11.TabIndex = 607
        Me.Label11.Text = "R"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(48, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 19)
        Me.Label10.TabIndex = 606
        Me.Label10.Text = "L"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(492, 369)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        Me.TabJvtData.Visible = False
        '
        'grbJvtSel
        '
        Me.grbJvtSel.Controls.Add(Me.Label9)
        Me.grbJvtSel.Controls.Add(Me.Label8)
        Me.grbJvtSel.Controls.Add(Me.Jvt7R)
        Me.grbJvtSel.Controls.Add(Me.Jvt6R)
        Me.grbJvtSel.Controls.Add(Me.Jvt5R)
        Me.grbJvtSel.Controls.Add(Me.Jvt4R)
        Me.grbJvtSel.Controls.Add(Me.Jvt3R)
        Me.grbJvtSel.Controls.Add(Me.Jvt2R)
        Me.grbJvtSel.Controls.Add(Me.Jvt1R)
        Me.grbJvtSel.Controls.Add(Me.Jvt7L)
        Me.grbJvtSel.Controls.Add(Me.Jvt6L)
        Me.grbJvtSel.Controls.Add(Me.Jvt5L)
        Me.grbJvtSel.Controls.Add(Me.Jvt4L)
        Me.grbJvtSel.Controls.Add(Me.Jvt3L)
        Me.grbJvtSel.Controls.Add(Me.Jvt2L)
        Me.grbJvtSel.Controls.Add(Me.Jvt1L)
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtSel.Location = New System.Drawing.Point(50, 20)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 60)
        Me.grbJvtSel.TabIndex = 74
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "JIFport Slot"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 20)
        Me.Label9.TabIndex = 603
        Me.Label9.Text = "JIF-R"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 20)
        Me.Label8.TabIndex = 602
        Me.Label8.Text = "JIF-L"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Jvt7R
        '
        Me.Jvt7R.Location = New System.Drawing.Point(334, 34)
        Me.Jvt7R.Name = "Jvt7R"
        Me.Jvt7R.Size = New System.Drawing.Size(28, 20)
        Me.Jvt7R.TabIndex = 13
        Me.Jvt7R.Text = "7"
        '
        'Jvt6R
        '
        Me.Jvt6R.Location = New System.Drawing.Point(289, 34)
        Me.Jvt6R.Name = "Jvt6R"
        Me.Jvt6R.Size = New System.Drawing.Size(28, 20)
        Me.Jvt6R.TabIndex = 12
        Me.Jvt6R.Text = "6"
        '
        'Jvt5R
        '
        Me.Jvt5R.Location = New System.Drawing.Point(244, 34)
        Me.Jvt5R.Name = "Jvt5R"
        Me.Jvt5R.Size = New System.Drawing.Size(28, 20)
        Me.Jvt5R.TabIndex = 11
        Me.Jvt5R.Text = "5"
        '
        'Jvt4R
        '
        Me.Jvt4R.Location = New System.Drawing.Point(199, 34)
        Me.Jvt4R.Name = "Jvt4R"
        Me.Jvt4R.Size = New System.Drawing.Size(28, 20)
        Me.Jvt4R.TabIndex = 10
        Me.Jvt4R.Text = "4"
        '
        'Jvt3R
        '
        Me.Jvt3R.Location = New System.Drawing.Point(154, 34)
        Me.Jvt3R.Name = "Jvt3R"
        Me.Jvt3R.Size = New System.Drawing.Size(28, 20)
        Me.Jvt3R.TabIndex = 9
        Me.Jvt3R.Text = "3"
        '
        'Jvt2R
        '
        Me.Jvt2R.Location = New System.Drawing.Point(109, 34)
        Me.Jvt2R.Name = "Jvt2R"
        Me.Jvt2R.Size = New System.Drawing.Size(28, 20)
        Me.Jvt2R.TabIndex = 8
        Me.Jvt2R.Text = "2"
        '
        'Jvt1R
        '
        Me.Jvt1R.Location = New System.Drawing.Point(64, 34)
        Me.Jvt1R.Name = "Jvt1R"
        Me.Jvt1R.Size = New System.Drawing.Size(28, 20)
        Me.Jvt1R.TabIndex = 7
        Me.Jvt1R.Text = "1"
        '
        'Jvt7L
        '
        Me.Jvt7L.Location = New System.Drawing.Point(334, 14)
        Me.Jvt7L.Name = "Jvt7L"
        Me.Jvt7L.Size = New System.Drawing.Size(28, 20)
        Me.Jvt7L.TabIndex = 6
        Me.Jvt7L.Text = "7"
        '
        'Jvt6L
        '
        Me.Jvt6L.Location = New System.Drawing.Point(289, 14)
        Me.Jvt6L.Name = "Jvt6L"
        Me.Jvt6L.Size = New System.Drawing.Size(28, 20)
        Me.Jvt6L.TabIndex = 5
        Me.Jvt6L.Text = "6"
        '
        'Jvt5L
        '
        Me.Jvt5L.Location = New System.Drawing.Point(244, 14)
        Me.Jvt5L.Name = "Jvt5L"
        Me.Jvt5L.Size = New System.Drawing.Size(28, 20)
        Me.Jvt5L.TabIndex = 4
        Me.Jvt5L.Text = "5"
        '
        'Jvt4L
        '
        Me.Jvt4L.Location = New System.Drawing.Point(199, 14)
        Me.Jvt4L.Name = "Jvt4L"
        Me.Jvt4L.Size = New System.Drawing.Size(28, 20)
        Me.Jvt4L.TabIndex = 3
        Me.Jvt4L.Text = "4"
        '
        'Jvt3L
        '
        Me.Jvt3L.Location = New System.Drawing.Point(154, 14)
        Me.Jvt3L.Name = "Jvt3L"
        Me.Jvt3L.Size = New System.Drawing.Size(28, 20)
        Me.Jvt3L.TabIndex = 2
        Me.Jvt3L.Text = "3"
        '
        'Jvt2L
        '
        Me.Jvt2L.Location = New System.Drawing.Point(109, 14)
        Me.Jvt2L.Name = "Jvt2L"
        Me.Jvt2L.Size = New System.Drawing.Size(28, 20)
        Me.Jvt2L.TabIndex = 1
        Me.Jvt2L.Text = "2"
        '
        'Jvt1L
        '
        Me.Jvt1L.Checked = True
        Me.Jvt1L.Location = New System.Drawing.Point(64, 14)
        Me.Jvt1L.Name = "Jvt1L"
        Me.Jvt1L.Size = New System.Drawing.Size(28, 20)
        Me.Jvt1L.TabIndex = 0
        Me.Jvt1L.TabStop = True
        Me.Jvt1L.Text = "1"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(50, 320)
        Me.pnlLegend.Name = "pnlLegend"
        Me.pnlLegend.Size = New System.Drawing.Size(390, 22)
        Me.pnlLegend.TabIndex = 76
        '
        'lblV5
        '
        Me.lblV5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV5.ForeColor = System.Drawing.Color.Blue
        Me.lblV5.Location = New System.Drawing.Point(240, 2)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(124, 16)
        Me.lblV5.TabIndex = 271
        Me.lblV5.Text = "V5 = Start of VT-SPE"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV2
        '
        Me.lblV2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV2.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblV2.Location = New System.Drawing.Point(102, 2)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(114, 16)
        Me.lblV2.TabIndex = 270
        Me.lblV2.Text = "V2 = Pointer to V5"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblV1
        '
        Me.lblV1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblV1.ForeColor = System.Drawing.Color.Red
        Me.lblV1.Location = New System.Drawing.Point(24, 2)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(54, 16)
        Me.lblV1.TabIndex = 269
        Me.lblV1.Text = "V1 = 6C"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbJvtData
        '
        Me.grbJvtData.Controls.Add(Me.jvtDataTable)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtData.Location = New System.Drawing.Point(50, 81)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(390, 232)
        Me.grbJvtData.TabIndex = 75
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtDataTable
        '
        Me.jvtDataTable.Location = New System.Drawing.Point(8, 14)
        Me.jvtDataTable.Name = "jvtDataTable"
        Me.jvtDataTable.Size = New System.Drawing.Size(366, 212)
        Me.jvtDataTable.TabIndex = 0
        Me.jvtDataTable.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtDataTable.valrevexDpName = "JvtDataTable"
        Me.jvtDataTable.valrevexDpV5Location = "JvtV5Loc"
        Me.jvtDataTable.valrevexJifMode = ValrevexControls.valrevexJvtData.JifModes.VM10
        Me.jvtDataTable.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtDataTable.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtDataTable.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtDataTable.valrevexV5Color = System.Drawing.Color.Blue
        '
        'lblNoAssigned
        '
        Me.lblNoAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAssigned.Location = New System.Drawing.Point(95, 110)
        Me.lblNoAssigned.Name = "lblNoAssigned"
        Me.lblNoAssigned.Size = New System.Drawing.Size(200, 13)
        Me.lblNoAssigned.TabIndex = 479
        Me.lblNoAssigned.Text = "There are no Slots assigned"
        Me.lblNoAssigned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAssigned.Visible = False
        '
        'VM10
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "VM10"
        Me.Size = New System.Drawing.Size(500, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabVmStatus.ResumeLayout(False)
        Me.grbRst.ResumeLayout(False)
        Me.grbVMonitor.ResumeLayout(False)
        Me.grbMonitor.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbJifport.ResumeLayout(False)
        Me.grbVport.ResumeLayout(False)
        Me.grbsetup.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbJvt.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
