Imports System.ComponentModel
Imports ValrevexControls.Supports
Imports valrevexObjects

Partial Public Class JifE1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblLBer
        '
        Me.lblLBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLBer.Location = New System.Drawing.Point(231, 21)
        Me.lblLBer.Name = "lblLBer"
        Me.lblLBer.Size = New System.Drawing.Size(55, 13)
        Me.lblLBer.TabIndex = 253
        Me.lblLBer.Text = "BER"
        Me.lblLBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLBer.valrevexDpName = "Bip2Ber"
        Me.lblLBer.valrevexGrpIndex = 1
        '
        'lblStatusa
        '
        Me.lblStatusa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusa.Location = New System.Drawing.Point(70, 21)
        Me.lblStatusa.Name = "lblStatusa"
        Me.lblStatusa.Size = New System.Drawing.Size(90, 13)
        Me.lblStatusa.TabIndex = 252
        Me.lblStatusa.Text = "Status"
        Me.lblStatusa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatusa.valrevexDpName = "JvtStatus"
        Me.lblStatusa.valrevexGrpIndex = 1
        '
        'lblXmtByte
        '
        Me.lblXmtByte.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtByte.Location = New System.Drawing.Point(161, 21)
        Me.lblXmtByte.Name = "lblXmtByte"
        Me.lblXmtByte.Size = New System.Drawing.Size(40, 13)
        Me.lblXmtByte.TabIndex = 250
        Me.lblXmtByte.Text = "Xmt"
        Me.lblXmtByte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXmtByte.valrevexDpName = "JvtXmtByte"
        Me.lblXmtByte.valrevexGrpIndex = 1
        '
        'lblSlotX
        '
        Me.lblSlotX.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSlotX.Location = New System.Drawing.Point(6, 21)
        Me.lblSlotX.Name = "lblSlotX"
        Me.lblSlotX.Size = New System.Drawing.Size(28, 13)
        Me.lblSlotX.TabIndex = 249
        Me.lblSlotX.Text = "Slot"
        Me.lblSlotX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabJvtData
        '
        Me.TabJvtData.Controls.Add(Me.GroupBox1)
        Me.TabJvtData.Controls.Add(Me.grbJvtSel)
        Me.TabJvtData.Controls.Add(Me.pnlLegend)
        Me.TabJvtData.Controls.Add(Me.grbJvtData)
        Me.TabJvtData.Location = New System.Drawing.Point(4, 23)
        Me.TabJvtData.Name = "TabJvtData"
        Me.TabJvtData.Size = New System.Drawing.Size(493, 369)
        Me.TabJvtData.TabIndex = 3
        Me.TabJvtData.Text = "Show VT"
        Me.TabJvtData.ToolTipText = "JVT Traffic Data"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.jvq)
        Me.GroupBox1.Controls.Add(Me.jvr)
        Me.GroupBox1.Controls.Add(Me.jvs)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(180, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(84, 39)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'jvq
        '
        Me.jvq.BackColor = System.Drawing.SystemColors.Window
        Me.jvq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.jvq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jvq.ForeColor = System.Drawing.Color.Black
        Me.jvq.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.jvq.ItemHeight = 13
        Me.jvq.Location = New System.Drawing.Point(52, 12)
        Me.jvq.MaxDropDownItems = 15
        Me.jvq.Name = "jvq"
        Me.jvq.Size = New System.Drawing.Size(24, 21)
        Me.jvq.TabIndex = 663
        Me.jvq.valrevexDisableText = False
        Me.jvq.valrevexDpAdditionalValue = ""
        Me.jvq.valrevexDpArrayIndex = 2
        Me.jvq.valrevexDpMax = 7
        Me.jvq.valrevexDpMin = 1
        Me.jvq.valrevexDpName = "E1Selected"
        Me.jvq.valrevexGrpIndex = 1
        '
        'jvr
        '
        Me.jvr.BackColor = System.Drawing.SystemColors.Window
        Me.jvr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.jvr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jvr.ForeColor = System.Drawing.Color.Black
        Me.jvr.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.jvr.ItemHeight = 13
        Me.jvr.Location = New System.Drawing.Point(28, 12)
        Me.jvr.MaxDropDownItems = 15
        Me.jvr.Name = "jvr"
        Me.jvr.Size = New System.Drawing.Size(24, 21)
        Me.jvr.TabIndex = 662
        Me.jvr.valrevexDisableText = False
        Me.jvr.valrevexDpAdditionalValue = ""
        Me.jvr.valrevexDpArrayIndex = 1
        Me.jvr.valrevexDpMax = 7
        Me.jvr.valrevexDpMin = 1
        Me.jvr.valrevexDpName = "E1Selected"
        Me.jvr.valrevexGrpIndex = 1
        '
        'jvs
        '
        Me.jvs.BackColor = System.Drawing.SystemColors.Window
        Me.jvs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.jvs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jvs.ForeColor = System.Drawing.Color.Black
        Me.jvs.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.jvs.ItemHeight = 13
        Me.jvs.Location = New System.Drawing.Point(4, 12)
        Me.jvs.MaxDropDownItems = 15
        Me.jvs.Name = "jvs"
        Me.jvs.Size = New System.Drawing.Size(24, 21)
        Me.jvs.TabIndex = 661
        Me.jvs.valrevexDisableText = False
        Me.jvs.valrevexDpAdditionalValue = ""
        Me.jvs.valrevexDpMax = 7
        Me.jvs.valrevexDpMin = 1
        Me.jvs.valrevexDpName = "E1Selected"
        Me.jvs.valrevexGrpIndex = 1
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
        Me.grbJvtSel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtSel.Location = New System.Drawing.Point(50, 30)
        Me.grbJvtSel.Name = "grbJvtSel"
        Me.grbJvtSel.Size = New System.Drawing.Size(390, 44)
        Me.grbJvtSel.TabIndex = 74
        Me.grbJvtSel.TabStop = False
        Me.grbJvtSel.Text = "JIFport Slot"
        '
        'Jvt7
        '
        Me.Jvt7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt7.Location = New System.Drawing.Point(329, 14)
        Me.Jvt7.Name = "Jvt7"
        Me.Jvt7.Size = New System.Drawing.Size(42, 22)
        Me.Jvt7.TabIndex = 6
        Me.Jvt7.Text = "7"
        '
        'Jvt6
        '
        Me.Jvt6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt6.Location = New System.Drawing.Point(280, 14)
        Me.Jvt6.Name = "Jvt6"
        Me.Jvt6.Size = New System.Drawing.Size(42, 22)
        Me.Jvt6.TabIndex = 5
        Me.Jvt6.Text = "6"
        '
        'Jvt5
        '
        Me.Jvt5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt5.Location = New System.Drawing.Point(231, 14)
        Me.Jvt5.Name = "Jvt5"
        Me.Jvt5.Size = New System.Drawing.Size(42, 22)
        Me.Jvt5.TabIndex = 4
        Me.Jvt5.Text = "5"
        '
        'Jvt4
        '
        Me.Jvt4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt4.Location = New System.Drawing.Point(182, 14)
        Me.Jvt4.Name = "Jvt4"
        Me.Jvt4.Size = New System.Drawing.Size(42, 22)
        Me.Jvt4.TabIndex = 3
        Me.Jvt4.Text = "4"
        '
        'Jvt3
        '
        Me.Jvt3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt3.Location = New System.Drawing.Point(133, 14)
        Me.Jvt3.Name = "Jvt3"
        Me.Jvt3.Size = New System.Drawing.Size(42, 22)
        Me.Jvt3.TabIndex = 2
        Me.Jvt3.Text = "3"
        '
        'Jvt2
        '
        Me.Jvt2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt2.Location = New System.Drawing.Point(84, 14)
        Me.Jvt2.Name = "Jvt2"
        Me.Jvt2.Size = New System.Drawing.Size(42, 22)
        Me.Jvt2.TabIndex = 1
        Me.Jvt2.Text = "2"
        '
        'Jvt1
        '
        Me.Jvt1.Checked = True
        Me.Jvt1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Jvt1.Location = New System.Drawing.Point(35, 14)
        Me.Jvt1.Name = "Jvt1"
        Me.Jvt1.Size = New System.Drawing.Size(42, 22)
        Me.Jvt1.TabIndex = 0
        Me.Jvt1.TabStop = True
        Me.Jvt1.Text = "1"
        '
        'pnlLegend
        '
        Me.pnlLegend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLegend.Controls.Add(Me.lblV5)
        Me.pnlLegend.Controls.Add(Me.lblV2)
        Me.pnlLegend.Controls.Add(Me.lblV1)
        Me.pnlLegend.Location = New System.Drawing.Point(50, 316)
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
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.grbJvtData.Controls.Add(Me.jvtData1)
        Me.grbJvtData.Controls.Add(Me.JvtData7)
        Me.grbJvtData.Controls.Add(Me.JvtData6)
        Me.grbJvtData.Controls.Add(Me.JvtData5)
        Me.grbJvtData.Controls.Add(Me.JvtData4)
        Me.grbJvtData.Controls.Add(Me.JvtData3)
        Me.grbJvtData.Controls.Add(Me.JvtData2)
        Me.grbJvtData.Controls.Add(Me.lblNoAssigned)
        Me.grbJvtData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJvtData.Location = New System.Drawing.Point(50, 79)
        Me.grbJvtData.Name = "grbJvtData"
        Me.grbJvtData.Size = New System.Drawing.Size(390, 232)
        Me.grbJvtData.TabIndex = 75
        Me.grbJvtData.TabStop = False
        Me.grbJvtData.Text = "VT Superframe"
        '
        'jvtData1
        '
        Me.jvtData1.Location = New System.Drawing.Point(8, 12)
        Me.jvtData1.Name = "jvtData1"
        Me.jvtData1.Size = New System.Drawing.Size(366, 212)
        Me.jvtData1.TabIndex = 0
        Me.jvtData1.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.jvtData1.valrevexDpName = "JvtDataTable"
        Me.jvtData1.valrevexDpV5Location = "JvtV5Loc"
        Me.jvtData1.valrevexGrpIndex = 2
        Me.jvtData1.valrevexJifMode = VALREVEX.valrevexJvtData.JifModes.E1
        Me.jvtData1.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.jvtData1.valrevexV1Color = System.Drawing.Color.Red
        Me.jvtData1.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.jvtData1.valrevexV5Color = System.Drawing.Color.Blue
        '
        'JvtData7
        '
        Me.JvtData7.Location = New System.Drawing.Point(8, 12)
        Me.JvtData7.Name = "JvtData7"
        Me.JvtData7.Size = New System.Drawing.Size(366, 212)
        Me.JvtData7.TabIndex = 485
        Me.JvtData7.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.JvtData7.valrevexDpName = "JvtDataTable"
        Me.JvtData7.valrevexDpV5Location = "JvtV5Loc"
        Me.JvtData7.valrevexGrpIndex = 8
        Me.JvtData7.valrevexJifMode = VALREVEX.valrevexJvtData.JifModes.E1
        Me.JvtData7.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.JvtData7.valrevexV1Color = System.Drawing.Color.Red
        Me.JvtData7.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.JvtData7.valrevexV5Color = System.Drawing.Color.Blue
        Me.JvtData7.Visible = False
        '
        'JvtData6
        '
        Me.JvtData6.Location = New System.Drawing.Point(8, 12)
        Me.JvtData6.Name = "JvtData6"
        Me.JvtData6.Size = New System.Drawing.Size(366, 212)
        Me.JvtData6.TabIndex = 484
        Me.JvtData6.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.JvtData6.valrevexDpName = "JvtDataTable"
        Me.JvtData6.valrevexDpV5Location = "JvtV5Loc"
        Me.JvtData6.valrevexGrpIndex = 7
        Me.JvtData6.valrevexJifMode = VALREVEX.valrevexJvtData.JifModes.E1
        Me.JvtData6.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.JvtData6.valrevexV1Color = System.Drawing.Color.Red
        Me.JvtData6.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.JvtData6.valrevexV5Color = System.Drawing.Color.Blue
        Me.JvtData6.Visible = False
        '
        'JvtData5
        '
        Me.JvtData5.Location = New System.Drawing.Point(8, 12)
        Me.JvtData5.Name = "JvtData5"
        Me.JvtData5.Size = New System.Drawing.Size(366, 212)
        Me.JvtData5.TabIndex = 483
        Me.JvtData5.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.JvtData5.valrevexDpName = "JvtDataTable"
        Me.JvtData5.valrevexDpV5Location = "JvtV5Loc"
        Me.JvtData5.valrevexGrpIndex = 6
        Me.JvtData5.valrevexJifMode = VALREVEX.valrevexJvtData.JifModes.E1
        Me.JvtData5.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.JvtData5.valrevexV1Color = System.Drawing.Color.Red
        Me.JvtData5.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.JvtData5.valrevexV5Color = System.Drawing.Color.Blue
        Me.JvtData5.Visible = False
        '
        'JvtData4
        '
        Me.JvtData4.Location = New System.Drawing.Point(8, 12)
        Me.JvtData4.Name = "JvtData4"
        Me.JvtData4.Size = New System.Drawing.Size(366, 212)
        Me.JvtData4.TabIndex = 482
        Me.JvtData4.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.JvtData4.valrevexDpName = "JvtDataTable"
        Me.JvtData4.valrevexDpV5Location = "JvtV5Loc"
        Me.JvtData4.valrevexGrpIndex = 5
        Me.JvtData4.valrevexJifMode = VALREVEX.valrevexJvtData.JifModes.E1
        Me.JvtData4.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.JvtData4.valrevexV1Color = System.Drawing.Color.Red
        Me.JvtData4.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.JvtData4.valrevexV5Color = System.Drawing.Color.Blue
        Me.JvtData4.Visible = False
        '
        'JvtData3
        '
        Me.JvtData3.Location = New System.Drawing.Point(8, 12)
        Me.JvtData3.Name = "JvtData3"
        Me.JvtData3.Size = New System.Drawing.Size(366, 212)
        Me.JvtData3.TabIndex = 481
        Me.JvtData3.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.JvtData3.valrevexDpName = "JvtDataTable"
        Me.JvtData3.valrevexDpV5Location = "JvtV5Loc"
        Me.JvtData3.valrevexGrpIndex = 4
        Me.JvtData3.valrevexJifMode = VALREVEX.valrevexJvtData.JifModes.E1
        Me.JvtData3.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.JvtData3.valrevexV1Color = System.Drawing.Color.Red
        Me.JvtData3.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.JvtData3.valrevexV5Color = System.Drawing.Color.Blue
        Me.JvtData3.Visible = False
        '
        'JvtData2
        '
        Me.JvtData2.Location = New System.Drawing.Point(8, 12)
        Me.JvtData2.Name = "JvtData2"
        Me.JvtData2.Size = New System.Drawing.Size(366, 212)
        Me.JvtData2.TabIndex = 480
        Me.JvtData2.valrevexCh1Color = System.Drawing.Color.SaddleBrown
        Me.JvtData2.valrevexDpName = "JvtDataTable"
        Me.JvtData2.valrevexDpV5Location = "JvtV5Loc"
        Me.JvtData2.valrevexGrpIndex = 3
        Me.JvtData2.valrevexJifMode = VALREVEX.valrevexJvtData.JifModes.E1
        Me.JvtData2.valrevexPsfrColor = System.Drawing.Color.Magenta
        Me.JvtData2.valrevexV1Color = System.Drawing.Color.Red
        Me.JvtData2.valrevexV2Color = System.Drawing.Color.OliveDrab
        Me.JvtData2.valrevexV5Color = System.Drawing.Color.Blue
        Me.JvtData2.Visible = False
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
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(128, 108)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(88, 22)
        Me.UnitTemperature.TabIndex = 33
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 108)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(121, 22)
        Me.lblUnitTemperature.TabIndex = 6
        Me.lblUnitTemperature.Text = "Unit Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'JifE1
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "JifE1"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabJvtStatus.ResumeLayout(False)
        Me.grbDS1.ResumeLayout(False)
        Me.grbLocation.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbJvtS.ResumeLayout(False)
        Me.TabE1Status.ResumeLayout(False)
        Me.E1Tests.ResumeLayout(False)
        Me.E1Monitor.ResumeLayout(False)
        Me.E1Fofs.ResumeLayout(False)
        Me.grbE1.ResumeLayout(False)
        Me.TabSlot.ResumeLayout(False)
        Me.grbSlotData.ResumeLayout(False)
        Me.TabJvtData.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbJvtSel.ResumeLayout(False)
        Me.pnlLegend.ResumeLayout(False)
        Me.grbJvtData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
