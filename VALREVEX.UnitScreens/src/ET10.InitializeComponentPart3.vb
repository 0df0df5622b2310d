Imports ValrevexControls

Partial Public Class ET10
    Inherits UnitBaseControl

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'LBer2
        '
        Me.LBer2.FormatToType = valrevexLabel.FormatType.Int
        Me.LBer2.Location = New System.Drawing.Point(257, 63)
        Me.LBer2.Name = "LBer2"
        Me.LBer2.Size = New System.Drawing.Size(54, 21)
        Me.LBer2.TabIndex = 30
        Me.LBer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer2.valrevexDisableBackColor = False
        Me.LBer2.valrevexDisableText = False
        Me.LBer2.valrevexDpArrayIndex = 1
        Me.LBer2.valrevexDpName = "Bip2Ber"
        Me.LBer2.valrevexGrpIndex = 1
        '
        'RcvByte2
        '
        Me.RcvByte2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte2.ForeColor = System.Drawing.Color.Black
        Me.RcvByte2.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvByte2.Location = New System.Drawing.Point(227, 63)
        Me.RcvByte2.Name = "RcvByte2"
        Me.RcvByte2.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte2.TabIndex = 29
        Me.RcvByte2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte2.valrevexDisableBackColor = False
        Me.RcvByte2.valrevexDisableText = False
        Me.RcvByte2.valrevexDpName = "JvtRcvByte2"
        Me.RcvByte2.valrevexGrpIndex = 1
        '
        'Status2
        '
        Me.Status2.BackColor = System.Drawing.SystemColors.Control
        Me.Status2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status2.ForeColor = System.Drawing.Color.Black
        Me.Status2.FormatToType = valrevexLabel.FormatType.Int
        Me.Status2.Location = New System.Drawing.Point(106, 63)
        Me.Status2.Name = "Status2"
        Me.Status2.Size = New System.Drawing.Size(74, 21)
        Me.Status2.TabIndex = 27
        Me.Status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status2.valrevexDisableBackColor = False
        Me.Status2.valrevexDisableText = False
        Me.Status2.valrevexDpArrayIndex = 1
        Me.Status2.valrevexDpName = "JvtStatus"
        Me.Status2.valrevexGrpIndex = 1
        '
        'Vt2
        '
        Me.Vt2.BackColor = System.Drawing.SystemColors.Control
        Me.Vt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt2.ForeColor = System.Drawing.Color.Black
        Me.Vt2.FormatToType = valrevexLabel.FormatType.Int
        Me.Vt2.Location = New System.Drawing.Point(70, 63)
        Me.Vt2.Name = "Vt2"
        Me.Vt2.Size = New System.Drawing.Size(36, 21)
        Me.Vt2.TabIndex = 26
        Me.Vt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt2.valrevexDisableBackColor = False
        Me.Vt2.valrevexDisableText = False
        Me.Vt2.valrevexDpArrayIndex = 1
        Me.Vt2.valrevexDpName = "JvtVt"
        Me.Vt2.valrevexGrpIndex = 1
        '
        'FCnt1
        '
        Me.FCnt1.BackColor = System.Drawing.SystemColors.Control
        Me.FCnt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FCnt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCnt1.ForeColor = System.Drawing.Color.Black
        Me.FCnt1.FormatToType = valrevexLabel.FormatType.Int
        Me.FCnt1.Location = New System.Drawing.Point(409, 42)
        Me.FCnt1.Name = "FCnt1"
        Me.FCnt1.Size = New System.Drawing.Size(44, 21)
        Me.FCnt1.TabIndex = 23
        Me.FCnt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FCnt1.valrevexDisableBackColor = False
        Me.FCnt1.valrevexDisableText = False
        Me.FCnt1.valrevexDpName = "Bip2FebeCount"
        Me.FCnt1.valrevexGrpIndex = 1
        '
        'LCnt1
        '
        Me.LCnt1.BackColor = System.Drawing.SystemColors.Control
        Me.LCnt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LCnt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCnt1.ForeColor = System.Drawing.Color.Black
        Me.LCnt1.FormatToType = valrevexLabel.FormatType.Int
        Me.LCnt1.Location = New System.Drawing.Point(311, 42)
        Me.LCnt1.Name = "LCnt1"
        Me.LCnt1.Size = New System.Drawing.Size(44, 21)
        Me.LCnt1.TabIndex = 21
        Me.LCnt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCnt1.valrevexDisableBackColor = False
        Me.LCnt1.valrevexDisableText = False
        Me.LCnt1.valrevexDpName = "Bip2Count"
        Me.LCnt1.valrevexGrpIndex = 1
        '
        'FBer1
        '
        Me.FBer1.BackColor = System.Drawing.SystemColors.Control
        Me.FBer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FBer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBer1.ForeColor = System.Drawing.Color.Black
        Me.FBer1.FormatToType = valrevexLabel.FormatType.Int
        Me.FBer1.Location = New System.Drawing.Point(355, 42)
        Me.FBer1.Name = "FBer1"
        Me.FBer1.Size = New System.Drawing.Size(54, 21)
        Me.FBer1.TabIndex = 22
        Me.FBer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FBer1.valrevexDisableBackColor = False
        Me.FBer1.valrevexDisableText = False
        Me.FBer1.valrevexDpName = "Bip2FebeBer"
        Me.FBer1.valrevexGrpIndex = 1
        '
        'LBer1
        '
        Me.LBer1.BackColor = System.Drawing.SystemColors.Control
        Me.LBer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBer1.ForeColor = System.Drawing.Color.Black
        Me.LBer1.FormatToType = valrevexLabel.FormatType.Int
        Me.LBer1.Location = New System.Drawing.Point(257, 42)
        Me.LBer1.Name = "LBer1"
        Me.LBer1.Size = New System.Drawing.Size(54, 21)
        Me.LBer1.TabIndex = 20
        Me.LBer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBer1.valrevexDisableBackColor = False
        Me.LBer1.valrevexDisableText = False
        Me.LBer1.valrevexDpName = "Bip2Ber"
        Me.LBer1.valrevexGrpIndex = 1
        '
        'RcvByte1
        '
        Me.RcvByte1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvByte1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvByte1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvByte1.ForeColor = System.Drawing.Color.Black
        Me.RcvByte1.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvByte1.Location = New System.Drawing.Point(227, 42)
        Me.RcvByte1.Name = "RcvByte1"
        Me.RcvByte1.Size = New System.Drawing.Size(30, 21)
        Me.RcvByte1.TabIndex = 19
        Me.RcvByte1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvByte1.valrevexDisableBackColor = False
        Me.RcvByte1.valrevexDisableText = False
        Me.RcvByte1.valrevexDpName = "JvtRcvByte1"
        Me.RcvByte1.valrevexGrpIndex = 1
        '
        'Status1
        '
        Me.Status1.BackColor = System.Drawing.SystemColors.Control
        Me.Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status1.ForeColor = System.Drawing.Color.Black
        Me.Status1.FormatToType = valrevexLabel.FormatType.Int
        Me.Status1.Location = New System.Drawing.Point(106, 42)
        Me.Status1.Name = "Status1"
        Me.Status1.Size = New System.Drawing.Size(74, 21)
        Me.Status1.TabIndex = 17
        Me.Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Status1.valrevexDisableBackColor = False
        Me.Status1.valrevexDisableText = False
        Me.Status1.valrevexDpName = "JvtStatus"
        Me.Status1.valrevexGrpIndex = 1
        '
        'Vt1
        '
        Me.Vt1.BackColor = System.Drawing.SystemColors.Control
        Me.Vt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vt1.ForeColor = System.Drawing.Color.Black
        Me.Vt1.FormatToType = valrevexLabel.FormatType.Int
        Me.Vt1.Location = New System.Drawing.Point(70, 42)
        Me.Vt1.Name = "Vt1"
        Me.Vt1.Size = New System.Drawing.Size(36, 21)
        Me.Vt1.TabIndex = 16
        Me.Vt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Vt1.valrevexDisableBackColor = False
        Me.Vt1.valrevexDisableText = False
        Me.Vt1.valrevexDpName = "JvtVt"
        Me.Vt1.valrevexGrpIndex = 1
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(355, 10)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(98, 16)
        Me.lbl3.TabIndex = 11
        Me.lbl3.Text = "Far-End Errors"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(257, 10)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(98, 16)
        Me.lbl2.TabIndex = 8
        Me.lbl2.Text = "Local Errors"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(180, 10)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(76, 16)
        Me.lbl1.TabIndex = 5
        Me.lbl1.Text = "Test"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFCnt
        '
        Me.lblFCnt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFCnt.Location = New System.Drawing.Point(409, 26)
        Me.lblFCnt.Name = "lblFCnt"
        Me.lblFCnt.Size = New System.Drawing.Size(44, 16)
        Me.lblFCnt.TabIndex = 13
        Me.lblFCnt.Text = "Count"
        Me.lblFCnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFCnt.valrevexDpName = "Bip2FebeCount"
        Me.lblFCnt.valrevexGrpIndex = 1
        '
        'lblLCnt
        '
        Me.lblLCnt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLCnt.Location = New System.Drawing.Point(311, 26)
        Me.lblLCnt.Name = "lblLCnt"
        Me.lblLCnt.Size = New System.Drawing.Size(44, 16)
        Me.lblLCnt.TabIndex = 10
        Me.lblLCnt.Text = "Count"
        Me.lblLCnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLCnt.valrevexDpName = "Bip2Count"
        Me.lblLCnt.valrevexGrpIndex = 1
        '
        'lblFBer
        '
        Me.lblFBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFBer.Location = New System.Drawing.Point(355, 26)
        Me.lblFBer.Name = "lblFBer"
        Me.lblFBer.Size = New System.Drawing.Size(54, 16)
        Me.lblFBer.TabIndex = 12
        Me.lblFBer.Text = "BER"
        Me.lblFBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFBer.valrevexDpName = "Bip2FebeBer"
        Me.lblFBer.valrevexGrpIndex = 1
        '
        'lblLBer
        '
        Me.lblLBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLBer.Location = New System.Drawing.Point(257, 26)
        Me.lblLBer.Name = "lblLBer"
        Me.lblLBer.Size = New System.Drawing.Size(54, 16)
        Me.lblLBer.TabIndex = 9
        Me.lblLBer.Text = "BER"
        Me.lblLBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLBer.valrevexDpName = "Bip2Ber"
        Me.lblLBer.valrevexGrpIndex = 1
        '
        'lblRTest
        '
        Me.lblRTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTest.Location = New System.Drawing.Point(227, 26)
        Me.lblRTest.Name = "lblRTest"
        Me.lblRTest.Size = New System.Drawing.Size(30, 16)
        Me.lblRTest.TabIndex = 7
        Me.lblRTest.Text = "Rcv"
        Me.lblRTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRTest.valrevexDpName = "JvtRcvByte1"
        Me.lblRTest.valrevexGrpIndex = 1
        '
        'lblXTest
        '
        Me.lblXTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTest.Location = New System.Drawing.Point(180, 26)
        Me.lblXTest.Name = "lblXTest"
        Me.lblXTest.Size = New System.Drawing.Size(47, 16)
        Me.lblXTest.TabIndex = 6
        Me.lblXTest.Text = "Xmt"
        Me.lblXTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXTest.valrevexDpName = "JvtXmtByte"
        Me.lblXTest.valrevexGrpIndex = 1
        '
        'lblJvtStatus
        '
        Me.lblJvtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtStatus.Location = New System.Drawing.Point(106, 26)
        Me.lblJvtStatus.Name = "lblJvtStatus"
        Me.lblJvtStatus.Size = New System.Drawing.Size(74, 16)
        Me.lblJvtStatus.TabIndex = 4
        Me.lblJvtStatus.Text = "Status"
        Me.lblJvtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJvtStatus.valrevexDpName = "JvtStatus"
        Me.lblJvtStatus.valrevexGrpIndex = 1
        '
        'lblJvtVt
        '
        Me.lblJvtVt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtVt.Location = New System.Drawing.Point(70, 26)
        Me.lblJvtVt.Name = "lblJvtVt"
        Me.lblJvtVt.Size = New System.Drawing.Size(36, 16)
        Me.lblJvtVt.TabIndex = 3
        Me.lblJvtVt.Text = "VT#"
        Me.lblJvtVt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJvtVt.valrevexDpName = "JvtVt"
        Me.lblJvtVt.valrevexGrpIndex = 1
        '
        'lblThresh
        '
        Me.lblThresh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThresh.Location = New System.Drawing.Point(177, 198)
        Me.lblThresh.Name = "lblThresh"
        Me.lblThresh.Size = New System.Drawing.Size(80, 16)
        Me.lblThresh.TabIndex = 84
        Me.lblThresh.Text = "BER Alarm @"
        Me.lblThresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThresh.valrevexDpName = "Bip2Threshold"
        Me.lblThresh.valrevexGrpIndex = 1
        '
        'TabEther
        '
        Me.TabEther.Controls.Add(Me.grbFrameCount)
        Me.TabEther.Controls.Add(Me.grbEtherAlarms)
        Me.TabEther.Controls.Add(Me.grbConfig)
        Me.TabEther.Location = New System.Drawing.Point(4, 23)
        Me.TabEther.Name = "TabEther"
        Me.TabEther.Size = New System.Drawing.Size(493, 369)
        Me.TabEther.TabIndex = 5
        Me.TabEther.Text = "Ethernet"
        Me.TabEther.ToolTipText = "Unit Ethernet port information"
        Me.TabEther.Visible = False
        '
        'grbFrameCount
        '
        Me.grbFrameCount.Controls.Add(Me.clrCounts)
        Me.grbFrameCount.Controls.Add(Me.lblMacOv)
        Me.grbFrameCount.Controls.Add(Me.lblBypassOv)
        Me.grbFrameCount.Controls.Add(Me.lblCrc8Es)
        Me.grbFrameCount.Controls.Add(Me.lblJifRcvOvSec)
        Me.grbFrameCount.Controls.Add(Me.Lan2Jif)
        Me.grbFrameCount.Controls.Add(Me.lblLan2Jif)
        Me.grbFrameCount.Controls.Add(Me.Jif2Lan)
        Me.grbFrameCount.Controls.Add(Me.MacOv)
        Me.grbFrameCount.Controls.Add(Me.BypassOv)
        Me.grbFrameCount.Controls.Add(Me.lblJif2Lan)
        Me.grbFrameCount.Controls.Add(Me.Bypass)
        Me.grbFrameCount.Controls.Add(Me.lblBypass)
        Me.grbFrameCount.Controls.Add(Me.InputBad)
        Me.grbFrameCount.Controls.Add(Me.lblInputBad)
        Me.grbFrameCount.Controls.Add(Me.InFromLanOv)
        Me.grbFrameCount.Controls.Add(Me.InFromLan)
        Me.grbFrameCount.Controls.Add(Me.Out2LanOv)
        Me.grbFrameCount.Controls.Add(Me.lblInFromLanOv)
        Me.grbFrameCount.Controls.Add(Me.lblInFromLan)
        Me.grbFrameCount.Controls.Add(Me.lblOut2LanOv)
        Me.grbFrameCount.Controls.Add(Me.Out2Lan)
        Me.grbFrameCount.Controls.Add(Me.lblOut2Lan)
        Me.grbFrameCount.Controls.Add(Me.Crc8Es)
        Me.grbFrameCount.Controls.Add(Me.JifRxOv)
        Me.grbFrameCount.Controls.Add(Me.JifRx)
        Me.grbFrameCount.Controls.Add(Me.lblJifRcv)
        Me.grbFrameCount.Controls.Add(Me.JifTx)
        Me.grbFrameCount.Controls.Add(Me.lblJifTx)
        Me.grbFrameCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbFrameCount.Location = New System.Drawing.Point(266, 8)
        Me.grbFrameCount.Name = "grbFrameCount"
        Me.grbFrameCount.Size = New System.Drawing.Size(222, 301)
        Me.grbFrameCount.TabIndex = 138
        Me.grbFrameCount.TabStop = False
        Me.grbFrameCount.Text = "Frame Counters"
        '
        'clrCounts
        '
        Me.clrCounts.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCounts.BackColor = System.Drawing.SystemColors.Control
        Me.clrCounts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCounts.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCounts.ForeColor = System.Drawing.Color.Black
        Me.clrCounts.Location = New System.Drawing.Point(61, 273)
        Me.clrCounts.Name = "clrCounts"
        Me.clrCounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCounts.Size = New System.Drawing.Size(100, 22)
        Me.clrCounts.TabIndex = 167
        Me.clrCounts.Text = "Clear Counters"
        Me.clrCounts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCounts.valrevexDisableBackColor = False
        Me.clrCounts.valrevexDisableText = False
        Me.clrCounts.valrevexDpName = "rstErrors"
        Me.clrCounts.valrevexGrpIndex = 2
        '
        'lblMacOv
        '
        Me.lblMacOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacOv.Location = New System.Drawing.Point(8, 196)
        Me.lblMacOv.Name = "lblMacOv"
        Me.lblMacOv.Size = New System.Drawing.Size(130, 18)
        Me.lblMacOv.TabIndex = 159
        Me.lblMacOv.Text = "MAC Address Overflow"
        Me.lblMacOv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMacOv.valrevexDpName = "MacOverflow"
        Me.lblMacOv.valrevexGrpIndex = 2
        '
        'lblBypassOv
        '
        Me.lblBypassOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypassOv.Location = New System.Drawing.Point(8, 178)
        Me.lblBypassOv.Name = "lblBypassOv"
        Me.lblBypassOv.Size = New System.Drawing.Size(130, 18)
        Me.lblBypassOv.TabIndex = 157
        Me.lblBypassOv.Text = "Bypass Overflow (sec)"
        Me.lblBypassOv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBypassOv.valrevexDpName = "BypassXmtOverflow"
        Me.lblBypassOv.valrevexGrpIndex = 2
        '
        'lblCrc8Es
        '
        Me.lblCrc8Es.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrc8Es.Location = New System.Drawing.Point(8, 250)
        Me.lblCrc8Es.Name = "lblCrc8Es"
        Me.lblCrc8Es.Size = New System.Drawing.Size(130, 18)
        Me.lblCrc8Es.TabIndex = 165
        Me.lblCrc8Es.Text = "CRC8 Errored Seconds"
        Me.lblCrc8Es.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCrc8Es.valrevexDpName = "Crc8Es"
        Me.lblCrc8Es.valrevexGrpIndex = 2
        '
        'lblJifRcvOvSec
        '
        Me.lblJifRcvOvSec.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJifRcvOvSec.Location = New System.Drawing.Point(8, 142)
        Me.lblJifRcvOvSec.Name = "lblJifRcvOvSec"
        Me.lblJifRcvOvSec.Size = New System.Drawing.Size(130, 18)
        Me.lblJifRcvOvSec.TabIndex = 153
        Me.lblJifRcvOvSec.Text = "JIF Rcv Overflow (sec)"
        Me.lblJifRcvOvSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJifRcvOvSec.valrevexDpName = "JifRcvOverflow"
        Me.lblJifRcvOvSec.valrevexGrpIndex = 2
        '
        'Lan2Jif
        '
        Me.Lan2Jif.BackColor = System.Drawing.SystemColors.Control
        Me.Lan2Jif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lan2Jif.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lan2Jif.ForeColor = System.Drawing.Color.Black
        Me.Lan2Jif.FormatToType = valrevexLabel.FormatType.Int
        Me.Lan2Jif.Location = New System.Drawing.Point(138, 232)
        Me.Lan2Jif.Name = "Lan2Jif"
        Me.Lan2Jif.Size = New System.Drawing.Size(74, 18)
        Me.Lan2Jif.TabIndex = 164
        Me.Lan2Jif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lan2Jif.valrevexDisableBackColor = False
        Me.Lan2Jif.valrevexDisableText = False
        Me.Lan2Jif.valrevexDpName = "BridgeLan2Jif"
        Me.Lan2Jif.valrevexGrpIndex = 2
        '
        'lblLan2Jif
        '
        Me.lblLan2Jif.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLan2Jif.Location = New System.Drawing.Point(8, 232)
        Me.lblLan2Jif.Name = "lblLan2Jif"
        Me.lblLan2Jif.Size = New System.Drawing.Size(130, 18)
        Me.lblLan2Jif.TabIndex = 163
        Me.lblLan2Jif.Text = "Bridge LAN to JIF"
        Me.lblLan2Jif.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLan2Jif.valrevexDpName = "BridgeLan2Jif"
        Me.lblLan2Jif.valrevexGrpIndex = 2
        '
        'Jif2Lan
        '
        Me.Jif2Lan.BackColor = System.Drawing.SystemColors.Control
        Me.Jif2Lan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Jif2Lan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jif2Lan.ForeColor = System.Drawing.Color.Black
        Me.Jif2Lan.FormatToType = valrevexLabel.FormatType.Int
        Me.Jif2Lan.Location = New System.Drawing.Point(138, 214)
        Me.Jif2Lan.Name = "Jif2Lan"
        Me.Jif2Lan.Size = New System.Drawing.Size(74, 18)
        Me.Jif2Lan.TabIndex = 162
        Me.Jif2Lan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Jif2Lan.valrevexDisableBackColor = False
        Me.Jif2Lan.valrevexDisableText = False
        Me.Jif2Lan.valrevexDpName = "BridgeJif2Lan"
        Me.Jif2Lan.valrevexGrpIndex = 2
        '
        'MacOv
        '
        Me.MacOv.BackColor = System.Drawing.SystemColors.Control
        Me.MacOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MacOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacOv.ForeColor = System.Drawing.Color.Black
        Me.MacOv.FormatToType = valrevexLabel.FormatType.Int
        Me.MacOv.Location = New System.Drawing.Point(138, 196)
        Me.MacOv.Name = "MacOv"
        Me.MacOv.Size = New System.Drawing.Size(74, 18)
        Me.MacOv.TabIndex = 160
        Me.MacOv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MacOv.valrevexDisableBackColor = False
        Me.MacOv.valrevexDisableText = False
        Me.MacOv.valrevexDpName = "MacOverflow"
        Me.MacOv.valrevexGrpIndex = 2
        '
        'BypassOv
        '
        Me.BypassOv.BackColor = System.Drawing.SystemColors.Control
        Me.BypassOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BypassOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BypassOv.ForeColor = System.Drawing.Color.Black
        Me.BypassOv.FormatToType = valrevexLabel.FormatType.Int
        Me.BypassOv.Location = New System.Drawing.Point(138, 178)
        Me.BypassOv.Name = "BypassOv"
        Me.BypassOv.Size = New System.Drawing.Size(74, 18)
        Me.BypassOv.TabIndex = 158
        Me.BypassOv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BypassOv.valrevexDisableBackColor = False
        Me.BypassOv.valrevexDisableText = False
        Me.BypassOv.valrevexDpName = "BypassXmtOverflow"
        Me.BypassOv.valrevexGrpIndex = 2
        '
        'lblJif2Lan
        '
        Me.lblJif2Lan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJif2Lan.Location = New System.Drawing.Point(8, 214)
        Me.lblJif2Lan.Name = "lblJif2Lan"
        Me.lblJif2Lan.Size = New System.Drawing.Size(130, 18)
        Me.lblJif2Lan.TabIndex = 161
        Me.lblJif2Lan.Text = "Bridge JIF to LAN"
        Me.lblJif2Lan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJif2Lan.valrevexDpName = "BridgeJif2Lan"
        Me.lblJif2Lan.valrevexGrpIndex = 2
        '
        'Bypass
        '
        Me.Bypass.BackColor = System.Drawing.SystemColors.Control
        Me.Bypass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Bypass.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bypass.ForeColor = System.Drawing.Color.Black
        Me.Bypass.FormatToType = valrevexLabel.FormatType.Int
        Me.Bypass.Location = New System.Drawing.Point(138, 160)
        Me.Bypass.Name = "Bypass"
        Me.Bypass.Size = New System.Drawing.Size(74, 18)
        Me.Bypass.TabIndex = 156
        Me.Bypass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bypass.valrevexDisableBackColor = False
        Me.Bypass.valrevexDisableText = False
        Me.Bypass.valrevexDpName = "BypassXmt"
        Me.Bypass.valrevexGrpIndex = 2
        '
        'lblBypass
        '
        Me.lblBypass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypass.Location = New System.Drawing.Point(8, 160)
        Me.lblBypass.Name = "lblBypass"
        Me.lblBypass.Size = New System.Drawing.Size(130, 18)
        Me.lblBypass.TabIndex = 155
        Me.lblBypass.Text = "Bypass Transmit"
        Me.lblBypass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBypass.valrevexDpName = "BypassXmt"
        Me.lblBypass.valrevexGrpIndex = 2
        '
        'InputBad
        '
        Me.InputBad.BackColor = System.Drawing.SystemColors.Control
        Me.InputBad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputBad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBad.ForeColor = System.Drawing.Color.Black
        Me.InputBad.FormatToType = valrevexLabel.FormatType.Int
        Me.InputBad.Location = New System.Drawing.Point(138, 88)
        Me.InputBad.Name = "InputBad"
        Me.InputBad.Size = New System.Drawing.Size(74, 18)
        Me.InputBad.TabIndex = 148
        Me.InputBad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InputBad.valrevexDisableBackColor = False
        Me.InputBad.valrevexDisableText = False
        Me.InputBad.valrevexDpName = "LanInputBad"
        Me.InputBad.valrevexGrpIndex = 2
        '
        'lblInputBad
        '
        Me.lblInputBad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputBad.Location = New System.Drawing.Point(8, 88)
        Me.lblInputBad.Name = "lblInputBad"
        Me.lblInputBad.Size = New System.Drawing.Size(130, 18)
        Me.lblInputBad.TabIndex = 147
        Me.lblInputBad.Text = "Input Bad"
        Me.lblInputBad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInputBad.valrevexDpName = "LanInputBad"
        Me.lblInputBad.valrevexGrpIndex = 2
        '
        'InFromLanOv
        '
        Me.InFromLanOv.BackColor = System.Drawing.SystemColors.Control
        Me.InFromLanOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InFromLanOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFromLanOv.ForeColor = System.Drawing.Color.Black
        Me.InFromLanOv.FormatToType = valrevexLabel.FormatType.Int
        Me.InFromLanOv.Location = New System.Drawing.Point(138, 70)
        Me.InFromLanOv.Name = "InFromLanOv"
        Me.InFromLanOv.Size = New System.Drawing.Size(74, 18)
        Me.InFromLanOv.TabIndex = 146
        Me.InFromLanOv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InFromLanOv.valrevexDisableBackColor = False
        Me.InFromLanOv.valrevexDisableText = False
        Me.InFromLanOv.valrevexDpName = "LanInputOverflow"
        Me.InFromLanOv.valrevexGrpIndex = 2
        '
        'InFromLan
        '
        Me.InFromLan.BackColor = System.Drawing.SystemColors.Control
        Me.InFromLan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InFromLan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFromLan.ForeColor = System.Drawing.Color.Black
        Me.InFromLan.FormatToType = valrevexLabel.FormatType.Int
        Me.InFromLan.Location = New System.Drawing.Point(138, 52)
        Me.InFromLan.Name = "InFromLan"
        Me.InFromLan.Size = New System.Drawing.Size(74, 18)
        Me.InFromLan.TabIndex = 144
        Me.InFromLan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InFromLan.valrevexDisableBackColor = False
        Me.InFromLan.valrevexDisableText = False
        Me.InFromLan.valrevexDpName = "LanInputCount"
        Me.InFromLan.valrevexGrpIndex = 2
        '
        'Out2LanOv
        '
        Me.Out2LanOv.BackColor = System.Drawing.SystemColors.Control
        Me.Out2LanOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Out2LanOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out2LanOv.ForeColor = System.Drawing.Color.Black
        Me.Out2LanOv.FormatToType = valrevexLabel.FormatType.Int
        Me.Out2LanOv.Location = New System.Drawing.Point(138, 34)
        Me.Out2LanOv.Name = "Out2LanOv"
        Me.Out2LanOv.Size = New System.Drawing.Size(74, 18)
        Me.Out2LanOv.TabIndex = 142
        Me.Out2LanOv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Out2LanOv.valrevexDisableBackColor = False
        Me.Out2LanOv.valrevexDisableText = False
        Me.Out2LanOv.valrevexDpName = "LanOutputOverflow"
        Me.Out2LanOv.valrevexGrpIndex = 2
        '
        'lblInFromLanOv
        '
        Me.lblInFromLanOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInFromLanOv.Location = New System.Drawing.Point(8, 70)
        Me.lblInFromLanOv.Name = "lblInFromLanOv"
        Me.lblInFromLanOv.Size = New System.Drawing.Size(130, 18)
        Me.lblInFromLanOv.TabIndex = 145
        Me.lblInFromLanOv.Text = "Input Overflow"
        Me.lblInFromLanOv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInFromLanOv.valrevexDpName = "LanInputOverflow"
        Me.lblInFromLanOv.valrevexGrpIndex = 2
        '
        'lblInFromLan
        '
        Me.lblInFromLan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInFromLan.Location = New System.Drawing.Point(8, 52)
        Me.lblInFromLan.Name = "lblInFromLan"
        Me.lblInFromLan.Size = New System.Drawing.Size(130, 18)
        Me.lblInFromLan.TabIndex = 143
        Me.lblInFromLan.Text = "Input from LAN"
        Me.lblInFromLan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInFromLan.valrevexDpName = "LanInputCount"
        Me.lblInFromLan.valrevexGrpIndex = 2
        '
        'lblOut2LanOv
        '
        Me.lblOut2LanOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOut2LanOv.Location = New System.Drawing.Point(8, 34)
        Me.lblOut2LanOv.Name = "lblOut2LanOv"
        Me.lblOut2LanOv.Size = New System.Drawing.Size(130, 18)
        Me.lblOut2LanOv.TabIndex = 141
        Me.lblOut2LanOv.Text = "Output Overflow"
        Me.lblOut2LanOv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOut2LanOv.valrevexDpName = "LanOutputOverflow"
        Me.lblOut2LanOv.valrevexGrpIndex = 2
        '
        'Out2Lan
        '
        Me.Out2Lan.BackColor = System.Drawing.SystemColors.Control
        Me.Out2Lan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Out2Lan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out2Lan.ForeColor = System.Drawing.Color.Black
        Me.Out2Lan.FormatToType = valrevexLabel.FormatType.Int
        Me.Out2Lan.Location = New System.Drawing.Point(138, 16)
        Me.Out2Lan.Name = "Out2Lan"
        Me.Out2Lan.Size = New System.Drawing.Size(74, 18)
        Me.Out2Lan.TabIndex = 140
        Me.Out2Lan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Out2Lan.valrevexDisableBackColor = False
        Me.Out2Lan.valrevexDisableText = False
        Me.Out2Lan.valrevexDpName = "LanOutputCount"
        Me.Out2Lan.valrevexGrpIndex = 2
        '
        'lblOut2Lan
        '
        Me.lblOut2Lan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOut2Lan.Location = New System.Drawing.Point(8, 16)
        Me.lblOut2Lan.Name = "lblOut2Lan"
        Me.lblOut2Lan.Size = New System.Drawing.Size(130, 18)
        Me.lblOut2Lan.TabIndex = 139
        Me.lblOut2Lan.Text = "Output to LAN"
        Me.lblOut2Lan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOut2Lan.valrevexDpName = "LanOutputCount"
        Me.lblOut2Lan.valrevexGrpIndex = 2
        '
        'Crc8Es
        '
        Me.Crc8Es.BackColor = System.Drawing.SystemColors.Control
        Me.Crc8Es.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Crc8Es.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Crc8Es.ForeColor = System.Drawing.Color.Black
        Me.Crc8Es.FormatToType = valrevexLabel.FormatType.Int
        Me.Crc8Es.Location = New System.Drawing.Point(138, 250)
        Me.Crc8Es.Name = "Crc8Es"
        Me.Crc8Es.Size = New System.Drawing.Size(74, 18)
        Me.Crc8Es.TabIndex = 166
        Me.Crc8Es.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Crc8Es.valrevexDisableBackColor = False
        Me.Crc8Es.valrevexDisableText = False
        Me.Crc8Es.valrevexDpName = "Crc8Es"
        Me.Crc8Es.valrevexGrpIndex = 2
        '
        'JifRxOv
        '
        Me.JifRxOv.BackColor = System.Drawing.SystemColors.Control
        Me.JifRxOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JifRxOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifRxOv.ForeColor = System.Drawing.Color.Black
        Me.JifRxOv.FormatToType = valrevexLabel.FormatType.Int
        Me.JifRxOv.Location = New System.Drawing.Point(138, 142)
        Me.JifRxOv.Name = "JifRxOv"
        Me.JifRxOv.Size = New System.Drawing.Size(74, 18)
        Me.JifRxOv.TabIndex = 154
        Me.JifRxOv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JifRxOv.valrevexDisableBackColor = False
        Me.JifRxOv.valrevexDisableText = False
        Me.JifRxOv.valrevexDpName = "JifRcvOverflow"
        Me.JifRxOv.valrevexGrpIndex = 2
        '
        'JifRx
        '
        Me.JifRx.BackColor = System.Drawing.SystemColors.Control
        Me.JifRx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JifRx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifRx.ForeColor = System.Drawing.Color.Black
        Me.JifRx.FormatToType = valrevexLabel.FormatType.Int
        Me.JifRx.Location = New System.Drawing.Point(138, 124)
        Me.JifRx.Name = "JifRx"
        Me.JifRx.Size = New System.Drawing.Size(74, 18)
        Me.JifRx.TabIndex = 152
        Me.JifRx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JifRx.valrevexDisableBackColor = False
        Me.JifRx.valrevexDisableText = False
        Me.JifRx.valrevexDpName = "JifRcvCount"
        Me.JifRx.valrevexGrpIndex = 2
        '
        'lblJifRcv
        '
        Me.lblJifRcv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJifRcv.Location = New System.Drawing.Point(8, 124)
        Me.lblJifRcv.Name = "lblJifRcv"
        Me.lblJifRcv.Size = New System.Drawing.Size(130, 18)
        Me.lblJifRcv.TabIndex = 151
        Me.lblJifRcv.Text = "JIF Receive"
        Me.lblJifRcv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJifRcv.valrevexDpName = "JifRcvCount"
        Me.lblJifRcv.valrevexGrpIndex = 2
        '
        'JifTx
        '
        Me.JifTx.BackColor = System.Drawing.SystemColors.Control
        Me.JifTx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JifTx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifTx.ForeColor = System.Drawing.Color.Black
        Me.JifTx.FormatToType = valrevexLabel.FormatType.Int
        Me.JifTx.Location = New System.Drawing.Point(138, 106)
        Me.JifTx.Name = "JifTx"
        Me.JifTx.Size = New System.Drawing.Size(74, 18)
        Me.JifTx.TabIndex = 150
        Me.JifTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JifTx.valrevexDisableBackColor = False
        Me.JifTx.valrevexDisableText = False
        Me.JifTx.valrevexDpName = "JifXmtCount"
        Me.JifTx.valrevexGrpIndex = 2
        '
        'lblJifTx
        '
        Me.lblJifTx.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJifTx.Location = New System.Drawing.Point(8, 106)
        Me.lblJifTx.Name = "lblJifTx"
        Me.lblJifTx.Size = New System.Drawing.Size(130, 18)
        Me.lblJifTx.TabIndex = 149
        Me.lblJifTx.Text = "JIF Transmit"
        Me.lblJifTx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJifTx.valrevexDpName = "JifXmtCount"
        Me.lblJifTx.valrevexGrpIndex = 2
        '
        'grbEtherAlarms
        '
        Me.grbEtherAlarms.Controls.Add(Me.LanUtilOut)
        Me.grbEtherAlarms.Controls.Add(Me.LanAlarm)
        Me.grbEtherAlarms.Controls.Add(Me.lblLanAlarm)
        Me.grbEtherAlarms.Controls.Add(Me.FarId)
        Me.grbEtherAlarms.Controls.Add(Me.MaxHops)
        Me.grbEtherAlarms.Controls.Add(Me.lblMaxHops)
        Me.grbEtherAlarms.Controls.Add(Me.lblFarId)
        Me.grbEtherAlarms.Controls.Add(Me.lblCompStatus)
        Me.grbEtherAlarms.Controls.Add(Me.lblLocStatus)
        Me.grbEtherAlarms.Controls.Add(Me.lblLanOutUtil)
        Me.grbEtherAlarms.Controls.Add(Me.lblLanInUtil)
        Me.grbEtherAlarms.Controls.Add(Me.lblLanUtil)
        Me.grbEtherAlarms.Controls.Add(Me.LanUtilIn)
        Me.grbEtherAlarms.Controls.Add(Me.LanUtil)
        Me.grbEtherAlarms.Controls.Add(Me.LocStatus)
        Me.grbEtherAlarms.Controls.Add(Me.LocStatus1)
        Me.grbEtherAlarms.Controls.Add(Me.CompStatus)
        Me.grbEtherAlarms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbEtherAlarms.Location = New System.Drawing.Point(8, 142)
        Me.grbEtherAlarms.Name = "grbEtherAlarms"
        Me.grbEtherAlarms.Size = New System.Drawing.Size(250, 167)
        Me.grbEtherAlarms.TabIndex = 123
        Me.grbEtherAlarms.TabStop = False
        Me.grbEtherAlarms.Text = "Status"
        '
        'LanUtilOut
        '
        Me.LanUtilOut.BackColor = System.Drawing.SystemColors.Control
        Me.LanUtilOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanUtilOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanUtilOut.ForeColor = System.Drawing.Color.Black
    End Sub

#End Region


End Class
