Partial Public Class ETHR
    Inherits UnitBaseControl

    <DebuggerStepThrough()> _
     Private Sub InitializeComponentPart3()
        Me.lblFCnt.TextAlign = ContentAlignment.MiddleCenter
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
        Me.lblLCnt.Text = "CV"
        Me.lblLCnt.TextAlign = ContentAlignment.MiddleCenter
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
        Me.lblFBer.TextAlign = ContentAlignment.MiddleCenter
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
        Me.lblLBer.TextAlign = ContentAlignment.MiddleCenter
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
        Me.lblRTest.TextAlign = ContentAlignment.MiddleCenter
        Me.lblRTest.valrevexDpName = "JvtRcvByte"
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
        Me.lblXTest.TextAlign = ContentAlignment.MiddleCenter
        Me.lblXTest.valrevexDpName = "JvtXmtTest1"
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
        Me.lblJvtStatus.TextAlign = ContentAlignment.MiddleCenter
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
        Me.lblJvtVt.TextAlign = ContentAlignment.MiddleCenter
        Me.lblJvtVt.valrevexDpName = "JvtVt"
        Me.lblJvtVt.valrevexGrpIndex = 1
        '
        'lblJvtSlot
        '
        Me.lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlot.Location = New System.Drawing.Point(4, 26)
        Me.lblJvtSlot.Name = "lblJvtSlot"
        Me.lblJvtSlot.Size = New System.Drawing.Size(66, 16)
        Me.lblJvtSlot.TabIndex = 2
        Me.lblJvtSlot.Text = "Slot Assign"
        Me.lblJvtSlot.TextAlign = ContentAlignment.MiddleCenter
        Me.lblJvtSlot.valrevexDpName = "JvtSlot"
        Me.lblJvtSlot.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.lblTemperature)
        Me.grbMonitor.Controls.Add(Me.ValrevexLabel1)
        Me.grbMonitor.Controls.Add(Me.Temperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMonitor.Location = New System.Drawing.Point(264, 247)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(223, 66)
        Me.grbMonitor.TabIndex = 99
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = "Unit Monitor"
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(8, 37)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(88, 21)
        Me.lblTemperature.TabIndex = 102
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.ValrevexLabel1.Location = New System.Drawing.Point(96, 16)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(119, 21)
        Me.ValrevexLabel1.TabIndex = 101
        Me.ValrevexLabel1.TextAlign = ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Temperature.Location = New System.Drawing.Point(96, 37)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(119, 21)
        Me.Temperature.TabIndex = 103
        Me.Temperature.TextAlign = ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(88, 21)
        Me.lblUnitStatus.TabIndex = 100
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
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
        Me.TabEther.ToolTipText = "Ethernet Port Information"
        Me.TabEther.Visible = False
        '
        'grbFrameCount
        '
        Me.grbFrameCount.Controls.Add(Me.lblMacOv)
        Me.grbFrameCount.Controls.Add(Me.lblBypassOv)
        Me.grbFrameCount.Controls.Add(Me.lblJifRcvOvSec)
        Me.grbFrameCount.Controls.Add(Me.lbljrov)
        Me.grbFrameCount.Controls.Add(Me.lblbl2j)
        Me.grbFrameCount.Controls.Add(Me.lblbj2l)
        Me.grbFrameCount.Controls.Add(Me.lblmacaddrov)
        Me.grbFrameCount.Controls.Add(Me.lbltxbypov)
        Me.grbFrameCount.Controls.Add(Me.lbltxbypass)
        Me.grbFrameCount.Controls.Add(Me.lblipbad)
        Me.grbFrameCount.Controls.Add(Me.lblcrc8)
        Me.grbFrameCount.Controls.Add(Me.lblipov)
        Me.grbFrameCount.Controls.Add(Me.lbliplan)
        Me.grbFrameCount.Controls.Add(Me.lblopov)
        Me.grbFrameCount.Controls.Add(Me.lbloplan)
        Me.grbFrameCount.Controls.Add(Me.lbljrx)
        Me.grbFrameCount.Controls.Add(Me.lblCrc8Es)
        Me.grbFrameCount.Controls.Add(Me.lbljtx)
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
        Me.grbFrameCount.Controls.Add(Me.Relative)
        Me.grbFrameCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbFrameCount.Location = New System.Drawing.Point(248, 8)
        Me.grbFrameCount.Name = "grbFrameCount"
        Me.grbFrameCount.Size = New System.Drawing.Size(224, 302)
        Me.grbFrameCount.TabIndex = 128
        Me.grbFrameCount.TabStop = False
        Me.grbFrameCount.Text = "Frame Counts"
        '
        'lblJifRcvOvSec
        '
        Me.lblJifRcvOvSec.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJifRcvOvSec.Location = New System.Drawing.Point(8, 142)
        Me.lblJifRcvOvSec.Name = "lblJifRcvOvSec"
        Me.lblJifRcvOvSec.Size = New System.Drawing.Size(130, 18)
        Me.lblJifRcvOvSec.TabIndex = 150
        Me.lblJifRcvOvSec.Text = "JIF Rcv Overflow (sec)"
        Me.lblJifRcvOvSec.TextAlign = ContentAlignment.MiddleLeft
        Me.lblJifRcvOvSec.valrevexDpName = "JifRcvOverflow"
        Me.lblJifRcvOvSec.valrevexGrpIndex = 2
        '
        'lbljrov
        '
        Me.lbljrov.BackColor = System.Drawing.SystemColors.Control
        Me.lbljrov.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljrov.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbljrov.Location = New System.Drawing.Point(138, 142)
        Me.lbljrov.Name = "lbljrov"
        Me.lbljrov.Size = New System.Drawing.Size(78, 18)
        Me.lbljrov.TabIndex = 152
        Me.lbljrov.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblbl2j
        '
        Me.lblbl2j.BackColor = System.Drawing.SystemColors.Control
        Me.lblbl2j.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbl2j.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblbl2j.Location = New System.Drawing.Point(138, 232)
        Me.lblbl2j.Name = "lblbl2j"
        Me.lblbl2j.Size = New System.Drawing.Size(78, 18)
        Me.lblbl2j.TabIndex = 167
        Me.lblbl2j.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblbj2l
        '
        Me.lblbj2l.BackColor = System.Drawing.SystemColors.Control
        Me.lblbj2l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbj2l.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblbj2l.Location = New System.Drawing.Point(138, 214)
        Me.lblbj2l.Name = "lblbj2l"
        Me.lblbj2l.Size = New System.Drawing.Size(78, 18)
        Me.lblbj2l.TabIndex = 164
        Me.lblbj2l.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblmacaddrov
        '
        Me.lblmacaddrov.BackColor = System.Drawing.SystemColors.Control
        Me.lblmacaddrov.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblmacaddrov.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblmacaddrov.Location = New System.Drawing.Point(138, 196)
        Me.lblmacaddrov.Name = "lblmacaddrov"
        Me.lblmacaddrov.Size = New System.Drawing.Size(78, 18)
        Me.lblmacaddrov.TabIndex = 161
        Me.lblmacaddrov.TextAlign = ContentAlignment.MiddleCenter
        '
        'lbltxbypov
        '
        Me.lbltxbypov.BackColor = System.Drawing.SystemColors.Control
        Me.lbltxbypov.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbltxbypov.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbltxbypov.Location = New System.Drawing.Point(138, 178)
        Me.lbltxbypov.Name = "lbltxbypov"
        Me.lbltxbypov.Size = New System.Drawing.Size(78, 18)
        Me.lbltxbypov.TabIndex = 158
        Me.lbltxbypov.TextAlign = ContentAlignment.MiddleCenter
        '
        'lbltxbypass
        '
        Me.lbltxbypass.BackColor = System.Drawing.SystemColors.Control
        Me.lbltxbypass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbltxbypass.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbltxbypass.Location = New System.Drawing.Point(138, 160)
        Me.lbltxbypass.Name = "lbltxbypass"
        Me.lbltxbypass.Size = New System.Drawing.Size(78, 18)
        Me.lbltxbypass.TabIndex = 155
        Me.lbltxbypass.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblipbad
        '
        Me.lblipbad.BackColor = System.Drawing.SystemColors.Control
        Me.lblipbad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblipbad.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblipbad.Location = New System.Drawing.Point(138, 88)
        Me.lblipbad.Name = "lblipbad"
        Me.lblipbad.Size = New System.Drawing.Size(78, 18)
        Me.lblipbad.TabIndex = 143
        Me.lblipbad.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblcrc8
        '
        Me.lblcrc8.BackColor = System.Drawing.SystemColors.Control
        Me.lblcrc8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcrc8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblcrc8.Location = New System.Drawing.Point(138, 250)
        Me.lblcrc8.Name = "lblcrc8"
        Me.lblcrc8.Size = New System.Drawing.Size(78, 18)
        Me.lblcrc8.TabIndex = 169
        Me.lblcrc8.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblipov
        '
        Me.lblipov.BackColor = System.Drawing.SystemColors.Control
        Me.lblipov.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblipov.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblipov.Location = New System.Drawing.Point(138, 70)
        Me.lblipov.Name = "lblipov"
        Me.lblipov.Size = New System.Drawing.Size(78, 18)
        Me.lblipov.TabIndex = 140
        Me.lblipov.TextAlign = ContentAlignment.MiddleCenter
        '
        'lbliplan
        '
        Me.lbliplan.BackColor = System.Drawing.SystemColors.Control
        Me.lbliplan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbliplan.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbliplan.Location = New System.Drawing.Point(138, 52)
        Me.lbliplan.Name = "lbliplan"
        Me.lbliplan.Size = New System.Drawing.Size(78, 18)
        Me.lbliplan.TabIndex = 137
        Me.lbliplan.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblopov
        '
        Me.lblopov.BackColor = System.Drawing.SystemColors.Control
        Me.lblopov.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblopov.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblopov.Location = New System.Drawing.Point(138, 34)
        Me.lblopov.Name = "lblopov"
        Me.lblopov.Size = New System.Drawing.Size(78, 18)
        Me.lblopov.TabIndex = 134
        Me.lblopov.TextAlign = ContentAlignment.MiddleCenter
        '
        'lbloplan
        '
        Me.lbloplan.BackColor = System.Drawing.SystemColors.Control
        Me.lbloplan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbloplan.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbloplan.Location = New System.Drawing.Point(138, 16)
        Me.lbloplan.Name = "lbloplan"
        Me.lbloplan.Size = New System.Drawing.Size(78, 18)
        Me.lbloplan.TabIndex = 131
        Me.lbloplan.TextAlign = ContentAlignment.MiddleCenter
        '
        'lbljrx
        '
        Me.lbljrx.BackColor = System.Drawing.SystemColors.Control
        Me.lbljrx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljrx.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbljrx.Location = New System.Drawing.Point(138, 124)
        Me.lbljrx.Name = "lbljrx"
        Me.lbljrx.Size = New System.Drawing.Size(78, 18)
        Me.lbljrx.TabIndex = 149
        Me.lbljrx.TextAlign = ContentAlignment.MiddleCenter
        '
        'lblMacOv
        '
        Me.lblMacOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacOv.Location = New System.Drawing.Point(8, 196)
        Me.lblMacOv.Name = "lblMacOv"
        Me.lblMacOv.Size = New System.Drawing.Size(128, 18)
        Me.lblMacOv.TabIndex = 159
        Me.lblMacOv.Text = "MAC Address Overflow"
        Me.lblMacOv.TextAlign = ContentAlignment.MiddleLeft
        Me.lblMacOv.valrevexDpName = "MacOverflow"
        Me.lblMacOv.valrevexGrpIndex = 2
        '
        'lblBypassOv
        '
        Me.lblBypassOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypassOv.Location = New System.Drawing.Point(8, 178)
        Me.lblBypassOv.Name = "lblBypassOv"
        Me.lblBypassOv.Size = New System.Drawing.Size(128, 18)
        Me.lblBypassOv.TabIndex = 156
        Me.lblBypassOv.Text = "Bypass Overflow (sec)"
        Me.lblBypassOv.TextAlign = ContentAlignment.MiddleLeft
        Me.lblBypassOv.valrevexDpName = "BypassXmtOverflow"
        Me.lblBypassOv.valrevexGrpIndex = 2
        '
        'lblCrc8Es
        '
        Me.lblCrc8Es.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrc8Es.Location = New System.Drawing.Point(8, 250)
        Me.lblCrc8Es.Name = "lblCrc8Es"
        Me.lblCrc8Es.Size = New System.Drawing.Size(128, 18)
        Me.lblCrc8Es.TabIndex = 168
        Me.lblCrc8Es.Text = "CRC8 Errored Seconds"
        Me.lblCrc8Es.TextAlign = ContentAlignment.MiddleLeft
        Me.lblCrc8Es.valrevexDpName = "Crc8Es"
        Me.lblCrc8Es.valrevexGrpIndex = 2
        '
        'lbljtx
        '
        Me.lbljtx.BackColor = System.Drawing.SystemColors.Control
        Me.lbljtx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbljtx.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbljtx.Location = New System.Drawing.Point(138, 106)
        Me.lbljtx.Name = "lbljtx"
        Me.lbljtx.Size = New System.Drawing.Size(78, 18)
        Me.lbljtx.TabIndex = 146
        Me.lbljtx.TextAlign = ContentAlignment.MiddleCenter
        '
        'Lan2Jif
        '
        Me.Lan2Jif.BackColor = System.Drawing.SystemColors.Control
        Me.Lan2Jif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lan2Jif.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lan2Jif.ForeColor = System.Drawing.Color.Black
        Me.Lan2Jif.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Lan2Jif.Location = New System.Drawing.Point(110, 232)
        Me.Lan2Jif.Name = "Lan2Jif"
        Me.Lan2Jif.Size = New System.Drawing.Size(10, 18)
        Me.Lan2Jif.TabIndex = 166
        Me.Lan2Jif.TextAlign = ContentAlignment.MiddleCenter
        Me.Lan2Jif.valrevexDisableBackColor = False
        Me.Lan2Jif.valrevexDisableText = False
        Me.Lan2Jif.valrevexDpName = "BridgeLan2Jif"
        Me.Lan2Jif.valrevexGrpIndex = 2
        Me.Lan2Jif.Visible = False
        '
        'lblLan2Jif
        '
        Me.lblLan2Jif.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLan2Jif.Location = New System.Drawing.Point(8, 232)
        Me.lblLan2Jif.Name = "lblLan2Jif"
        Me.lblLan2Jif.Size = New System.Drawing.Size(128, 18)
        Me.lblLan2Jif.TabIndex = 165
        Me.lblLan2Jif.Text = "Bridge LAN to JIF"
        Me.lblLan2Jif.TextAlign = ContentAlignment.MiddleLeft
        Me.lblLan2Jif.valrevexDpName = "BridgeLan2Jif"
        Me.lblLan2Jif.valrevexGrpIndex = 2
        '
        'Jif2Lan
        '
        Me.Jif2Lan.BackColor = System.Drawing.SystemColors.Control
        Me.Jif2Lan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Jif2Lan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jif2Lan.ForeColor = System.Drawing.Color.Black
        Me.Jif2Lan.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Jif2Lan.Location = New System.Drawing.Point(110, 214)
        Me.Jif2Lan.Name = "Jif2Lan"
        Me.Jif2Lan.Size = New System.Drawing.Size(10, 18)
        Me.Jif2Lan.TabIndex = 163
        Me.Jif2Lan.TextAlign = ContentAlignment.MiddleCenter
        Me.Jif2Lan.valrevexDisableBackColor = False
        Me.Jif2Lan.valrevexDisableText = False
        Me.Jif2Lan.valrevexDpName = "BridgeJif2Lan"
        Me.Jif2Lan.valrevexGrpIndex = 2
        Me.Jif2Lan.Visible = False
        '
        'MacOv
        '
        Me.MacOv.BackColor = System.Drawing.SystemColors.Control
        Me.MacOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MacOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacOv.ForeColor = System.Drawing.Color.Black
        Me.MacOv.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.MacOv.Location = New System.Drawing.Point(110, 196)
        Me.MacOv.Name = "MacOv"
        Me.MacOv.Size = New System.Drawing.Size(10, 18)
        Me.MacOv.TabIndex = 160
        Me.MacOv.TextAlign = ContentAlignment.MiddleCenter
        Me.MacOv.valrevexDisableBackColor = False
        Me.MacOv.valrevexDisableText = False
        Me.MacOv.valrevexDpName = "MacOverflow"
        Me.MacOv.valrevexGrpIndex = 2
        Me.MacOv.Visible = False
        '
        'BypassOv
        '
        Me.BypassOv.BackColor = System.Drawing.SystemColors.Control
        Me.BypassOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BypassOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BypassOv.ForeColor = System.Drawing.Color.Black
        Me.BypassOv.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.BypassOv.Location = New System.Drawing.Point(110, 178)
        Me.BypassOv.Name = "BypassOv"
        Me.BypassOv.Size = New System.Drawing.Size(10, 18)
        Me.BypassOv.TabIndex = 157
        Me.BypassOv.TextAlign = ContentAlignment.MiddleCenter
        Me.BypassOv.valrevexDisableBackColor = False
        Me.BypassOv.valrevexDisableText = False
        Me.BypassOv.valrevexDpName = "BypassXmtOverflow"
        Me.BypassOv.valrevexGrpIndex = 2
        Me.BypassOv.Visible = False
        '
        'lblJif2Lan
        '
        Me.lblJif2Lan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJif2Lan.Location = New System.Drawing.Point(8, 214)
        Me.lblJif2Lan.Name = "lblJif2Lan"
        Me.lblJif2Lan.Size = New System.Drawing.Size(128, 18)
        Me.lblJif2Lan.TabIndex = 162
        Me.lblJif2Lan.Text = "Bridge JIF to LAN"
        Me.lblJif2Lan.TextAlign = ContentAlignment.MiddleLeft
        Me.lblJif2Lan.valrevexDpName = "BridgeJif2Lan"
        Me.lblJif2Lan.valrevexGrpIndex = 2
        '
        'Bypass
        '
        Me.Bypass.BackColor = System.Drawing.SystemColors.Control
        Me.Bypass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Bypass.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bypass.ForeColor = System.Drawing.Color.Black
        Me.Bypass.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Bypass.Location = New System.Drawing.Point(110, 160)
        Me.Bypass.Name = "Bypass"
        Me.Bypass.Size = New System.Drawing.Size(10, 18)
        Me.Bypass.TabIndex = 154
        Me.Bypass.TextAlign = ContentAlignment.MiddleCenter
        Me.Bypass.valrevexDisableBackColor = False
        Me.Bypass.valrevexDisableText = False
        Me.Bypass.valrevexDpName = "BypassXmt"
        Me.Bypass.valrevexGrpIndex = 2
        Me.Bypass.Visible = False
        '
        'lblBypass
        '
        Me.lblBypass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypass.Location = New System.Drawing.Point(8, 160)
        Me.lblBypass.Name = "lblBypass"
        Me.lblBypass.Size = New System.Drawing.Size(128, 18)
        Me.lblBypass.TabIndex = 153
        Me.lblBypass.Text = "Bypass Transmit"
        Me.lblBypass.TextAlign = ContentAlignment.MiddleLeft
        Me.lblBypass.valrevexDpName = "BypassXmt"
        Me.lblBypass.valrevexGrpIndex = 2
        '
        'InputBad
        '
        Me.InputBad.BackColor = System.Drawing.SystemColors.Control
        Me.InputBad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputBad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBad.ForeColor = System.Drawing.Color.Black
        Me.InputBad.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.InputBad.Location = New System.Drawing.Point(110, 88)
        Me.InputBad.Name = "InputBad"
        Me.InputBad.Size = New System.Drawing.Size(10, 18)
        Me.InputBad.TabIndex = 142
        Me.InputBad.TextAlign = ContentAlignment.MiddleCenter
        Me.InputBad.valrevexDisableBackColor = False
        Me.InputBad.valrevexDisableText = False
        Me.InputBad.valrevexDpName = "LanInputBad"
        Me.InputBad.valrevexGrpIndex = 2
        Me.InputBad.Visible = False
        '
        'lblInputBad
        '
        Me.lblInputBad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputBad.Location = New System.Drawing.Point(8, 88)
        Me.lblInputBad.Name = "lblInputBad"
        Me.lblInputBad.Size = New System.Drawing.Size(128, 18)
        Me.lblInputBad.TabIndex = 141
        Me.lblInputBad.Text = "Input Bad"
        Me.lblInputBad.TextAlign = ContentAlignment.MiddleLeft
        Me.lblInputBad.valrevexDpName = "LanInputBad"
        Me.lblInputBad.valrevexGrpIndex = 2
        '
        'InFromLanOv
        '
        Me.InFromLanOv.BackColor = System.Drawing.SystemColors.Control
        Me.InFromLanOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InFromLanOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFromLanOv.ForeColor = System.Drawing.Color.Black
        Me.InFromLanOv.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.InFromLanOv.Location = New System.Drawing.Point(110, 70)
        Me.InFromLanOv.Name = "InFromLanOv"
        Me.InFromLanOv.Size = New System.Drawing.Size(10, 18)
        Me.InFromLanOv.TabIndex = 139
        Me.InFromLanOv.TextAlign = ContentAlignment.MiddleCenter
        Me.InFromLanOv.valrevexDisableBackColor = False
        Me.InFromLanOv.valrevexDisableText = False
        Me.InFromLanOv.valrevexDpName = "LanInputOverflow"
        Me.InFromLanOv.valrevexGrpIndex = 2
        Me.InFromLanOv.Visible = False
        '
        'InFromLan
        '
        Me.InFromLan.BackColor = System.Drawing.SystemColors.Control
        Me.InFromLan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InFromLan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFromLan.ForeColor = System.Drawing.Color.Black
        Me.InFromLan.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.InFromLan.Location = New System.Drawing.Point(110, 52)
        Me.InFromLan.Name = "InFromLan"
        Me.InFromLan.Size = New System.Drawing.Size(10, 18)
        Me.InFromLan.TabIndex = 136
        Me.InFromLan.TextAlign = ContentAlignment.MiddleCenter
        Me.InFromLan.valrevexDisableBackColor = False
        Me.InFromLan.valrevexDisableText = False
        Me.InFromLan.valrevexDpName = "LanInputCount"
        Me.InFromLan.valrevexGrpIndex = 2
        Me.InFromLan.Visible = False
        '
        'Out2LanOv
        '
        Me.Out2LanOv.BackColor = System.Drawing.SystemColors.Control
        Me.Out2LanOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Out2LanOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out2LanOv.ForeColor = System.Drawing.Color.Black
        Me.Out2LanOv.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Out2LanOv.Location = New System.Drawing.Point(110, 34)
        Me.Out2LanOv.Name = "Out2LanOv"
        Me.Out2LanOv.Size = New System.Drawing.Size(10, 18)
        Me.Out2LanOv.TabIndex = 133
        Me.Out2LanOv.TextAlign = ContentAlignment.MiddleCenter
        Me.Out2LanOv.valrevexDisableBackColor = False
        Me.Out2LanOv.valrevexDisableText = False
        Me.Out2LanOv.valrevexDpName = "LanOutputOverflow"
        Me.Out2LanOv.valrevexGrpIndex = 2
        Me.Out2LanOv.Visible = False
        '
        'lblInFromLanOv
        '
        Me.lblInFromLanOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInFromLanOv.Location = New System.Drawing.Point(8, 70)
        Me.lblInFromLanOv.Name = "lblInFromLanOv"
        Me.lblInFromLanOv.Size = New System.Drawing.Size(128, 18)
        Me.lblInFromLanOv.TabIndex = 138
        Me.lblInFromLanOv.Text = "Input Overflow"
        Me.lblInFromLanOv.TextAlign = ContentAlignment.MiddleLeft
        Me.lblInFromLanOv.valrevexDpName = "LanInputOverflow"
        Me.lblInFromLanOv.valrevexGrpIndex = 2
        '
        'lblInFromLan
        '
        Me.lblInFromLan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInFromLan.Location = New System.Drawing.Point(8, 52)
        Me.lblInFromLan.Name = "lblInFromLan"
        Me.lblInFromLan.Size = New System.Drawing.Size(128, 18)
        Me.lblInFromLan.TabIndex = 135
        Me.lblInFromLan.Text = "Input from LAN"
        Me.lblInFromLan.TextAlign = ContentAlignment.MiddleLeft
        Me.lblInFromLan.valrevexDpName = "LanInputCount"
        Me.lblInFromLan.valrevexGrpIndex = 2
        '
        'lblOut2LanOv
        '
        Me.lblOut2LanOv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOut2LanOv.Location = New System.Drawing.Point(8, 34)
        Me.lblOut2LanOv.Name = "lblOut2LanOv"
        Me.lblOut2LanOv.Size = New System.Drawing.Size(128, 18)
        Me.lblOut2LanOv.TabIndex = 132
        Me.lblOut2LanOv.Text = "Output Overflow"
        Me.lblOut2LanOv.TextAlign = ContentAlignment.MiddleLeft
        Me.lblOut2LanOv.valrevexDpName = "LanOutputOverflow"
        Me.lblOut2LanOv.valrevexGrpIndex = 2
        '
        'Out2Lan
        '
        Me.Out2Lan.BackColor = System.Drawing.SystemColors.Control
        Me.Out2Lan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Out2Lan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out2Lan.ForeColor = System.Drawing.Color.Black
        Me.Out2Lan.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Out2Lan.Location = New System.Drawing.Point(110, 16)
        Me.Out2Lan.Name = "Out2Lan"
        Me.Out2Lan.Size = New System.Drawing.Size(10, 18)
        Me.Out2Lan.TabIndex = 130
        Me.Out2Lan.TextAlign = ContentAlignment.MiddleCenter
        Me.Out2Lan.valrevexDisableBackColor = False
        Me.Out2Lan.valrevexDisableText = False
        Me.Out2Lan.valrevexDpName = "LanOutputCount"
        Me.Out2Lan.valrevexGrpIndex = 2
        Me.Out2Lan.Visible = False
        '
        'lblOut2Lan
        '
        Me.lblOut2Lan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOut2Lan.Location = New System.Drawing.Point(8, 16)
        Me.lblOut2Lan.Name = "lblOut2Lan"
        Me.lblOut2Lan.Size = New System.Drawing.Size(128, 18)
        Me.lblOut2Lan.TabIndex = 129
        Me.lblOut2Lan.Text = "Output to LAN"
        Me.lblOut2Lan.TextAlign = ContentAlignment.MiddleLeft
        Me.lblOut2Lan.valrevexDpName = "LanOutputCount"
        Me.lblOut2Lan.valrevexGrpIndex = 2
        '
        'Crc8Es
        '
        Me.Crc8Es.BackColor = System.Drawing.SystemColors.Control
        Me.Crc8Es.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Crc8Es.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Crc8Es.ForeColor = System.Drawing.Color.Black
        Me.Crc8Es.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Crc8Es.Location = New System.Drawing.Point(110, 250)
        Me.Crc8Es.Name = "Crc8Es"
        Me.Crc8Es.Size = New System.Drawing.Size(10, 18)
        Me.Crc8Es.TabIndex = 281
        Me.Crc8Es.TextAlign = ContentAlignment.MiddleCenter
        Me.Crc8Es.valrevexDisableBackColor = False
        Me.Crc8Es.valrevexDisableText = False
        Me.Crc8Es.valrevexDpName = "Crc8Es"
        Me.Crc8Es.valrevexGrpIndex = 2
        Me.Crc8Es.Visible = False
        '
        'JifRxOv
        '
        Me.JifRxOv.BackColor = System.Drawing.SystemColors.Control
        Me.JifRxOv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JifRxOv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifRxOv.ForeColor = System.Drawing.Color.Black
        Me.JifRxOv.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.JifRxOv.Location = New System.Drawing.Point(110, 142)
        Me.JifRxOv.Name = "JifRxOv"
        Me.JifRxOv.Size = New System.Drawing.Size(10, 18)
        Me.JifRxOv.TabIndex = 151
        Me.JifRxOv.TextAlign = ContentAlignment.MiddleCenter
        Me.JifRxOv.valrevexDisableBackColor = False
        Me.JifRxOv.valrevexDisableText = False
        Me.JifRxOv.valrevexDpName = "JifRcvOverflow"
        Me.JifRxOv.valrevexGrpIndex = 2
        Me.JifRxOv.Visible = False
        '
        'JifRx
        '
        Me.JifRx.BackColor = System.Drawing.SystemColors.Control
        Me.JifRx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JifRx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifRx.ForeColor = System.Drawing.Color.Black
        Me.JifRx.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.JifRx.Location = New System.Drawing.Point(110, 124)
        Me.JifRx.Name = "JifRx"
        Me.JifRx.Size = New System.Drawing.Size(10, 18)
        Me.JifRx.TabIndex = 148
        Me.JifRx.TextAlign = ContentAlignment.MiddleCenter
        Me.JifRx.valrevexDisableBackColor = False
        Me.JifRx.valrevexDisableText = False
        Me.JifRx.valrevexDpName = "JifRcvCount"
        Me.JifRx.valrevexGrpIndex = 2
        Me.JifRx.Visible = False
        '
        'lblJifRcv
        '
        Me.lblJifRcv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJifRcv.Location = New System.Drawing.Point(8, 124)
        Me.lblJifRcv.Name = "lblJifRcv"
        Me.lblJifRcv.Size = New System.Drawing.Size(128, 18)
        Me.lblJifRcv.TabIndex = 147
        Me.lblJifRcv.Text = "JIF Receive"
        Me.lblJifRcv.TextAlign = ContentAlignment.MiddleLeft
        Me.lblJifRcv.valrevexDpName = "JifRcvCount"
        Me.lblJifRcv.valrevexGrpIndex = 2
        '
        'JifTx
        '
        Me.JifTx.BackColor = System.Drawing.SystemColors.Control
        Me.JifTx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JifTx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifTx.ForeColor = System.Drawing.Color.Black
        Me.JifTx.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.JifTx.Location = New System.Drawing.Point(110, 106)
        Me.JifTx.Name = "JifTx"
        Me.JifTx.Size = New System.Drawing.Size(10, 18)
        Me.JifTx.TabIndex = 145
        Me.JifTx.TextAlign = ContentAlignment.MiddleCenter
        Me.JifTx.valrevexDisableBackColor = False
        Me.JifTx.valrevexDisableText = False
        Me.JifTx.valrevexDpName = "JifXmtCount"
        Me.JifTx.valrevexGrpIndex = 2
        Me.JifTx.Visible = False
        '
        'lblJifTx
        '
        Me.lblJifTx.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJifTx.Location = New System.Drawing.Point(8, 106)
        Me.lblJifTx.Name = "lblJifTx"
        Me.lblJifTx.Size = New System.Drawing.Size(128, 18)
        Me.lblJifTx.TabIndex = 144
        Me.lblJifTx.Text = "JIF Transmit"
        Me.lblJifTx.TextAlign = ContentAlignment.MiddleLeft
        Me.lblJifTx.valrevexDpName = "JifXmtCount"
        Me.lblJifTx.valrevexGrpIndex = 2
        '
        'Relative
        '
        Me.Relative.Appearance = System.Windows.Forms.Appearance.Button
        Me.Relative.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Relative.Location = New System.Drawing.Point(45, 272)
        Me.Relative.Name = "Relative"
        Me.Relative.Size = New System.Drawing.Size(124, 24)
        Me.Relative.TabIndex = 170
        Me.Relative.Text = "Zero Reference On"
        Me.Relative.TextAlign = ContentAlignment.MiddleCenter
        '
        'grbEtherAlarms
        '
        Me.grbEtherAlarms.Controls.Add(Me.LanUtil)
        Me.grbEtherAlarms.Controls.Add(Me.lblLanUtil)
        Me.grbEtherAlarms.Controls.Add(Me.MaxHops)
        Me.grbEtherAlarms.Controls.Add(Me.lblMaxHops)
        Me.grbEtherAlarms.Controls.Add(Me.FarId)
        Me.grbEtherAlarms.Controls.Add(Me.lblFarId)
        Me.grbEtherAlarms.Controls.Add(Me.BrdgStatus)
        Me.grbEtherAlarms.Controls.Add(Me.lblBrdgStatus)
        Me.grbEtherAlarms.Controls.Add(Me.IdleProbe)
        Me.grbEtherAlarms.Controls.Add(Me.lblIdleProbe)
        Me.grbEtherAlarms.Controls.Add(Me.CompLinkALm)
        Me.grbEtherAlarms.Controls.Add(Me.lblCompLinkAlm)
        Me.grbEtherAlarms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbEtherAlarms.Location = New System.Drawing.Point(8, 163)
        Me.grbEtherAlarms.Name = "grbEtherAlarms"
        Me.grbEtherAlarms.Size = New System.Drawing.Size(232, 146)
        Me.grbEtherAlarms.TabIndex = 115
        Me.grbEtherAlarms.TabStop = False
        Me.grbEtherAlarms.Text = "Status"
        '
        'LanUtil
        '
        Me.LanUtil.BackColor = System.Drawing.SystemColors.Control
        Me.LanUtil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanUtil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanUtil.ForeColor = System.Drawing.Color.Black
        Me.LanUtil.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LanUtil.Location = New System.Drawing.Point(120, 118)
        Me.LanUtil.Name = "LanUtil"
        Me.LanUtil.Size = New System.Drawing.Size(104, 21)
        Me.LanUtil.TabIndex = 127
    End Sub
End Class
