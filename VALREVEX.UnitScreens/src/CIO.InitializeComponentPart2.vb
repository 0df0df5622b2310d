Partial Public Class CIO : Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 17)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(130, 21)
        Me.lblRack.TabIndex = 37
        Me.lblRack.Text = "Rack Number"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbBC96Setup
        '
        Me.grbBC96Setup.Controls.Add(Me.XmtBC96)
        Me.grbBC96Setup.Controls.Add(Me.lblXmtBC96)
        Me.grbBC96Setup.Controls.Add(Me.ActualBC96)
        Me.grbBC96Setup.Controls.Add(Me.RcvBC96)
        Me.grbBC96Setup.Controls.Add(Me.lblRcvBC96)
        Me.grbBC96Setup.Controls.Add(Me.AIS)
        Me.grbBC96Setup.Controls.Add(Me.lblActualBC96)
        Me.grbBC96Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBC96Setup.Location = New System.Drawing.Point(250, 10)
        Me.grbBC96Setup.Name = "grbBC96Setup"
        Me.grbBC96Setup.Size = New System.Drawing.Size(230, 88)
        Me.grbBC96Setup.TabIndex = 4
        Me.grbBC96Setup.TabStop = False
        Me.grbBC96Setup.Text = " BC96 Address"
        '
        'XmtBC96
        '
        Me.XmtBC96.BackColor = System.Drawing.SystemColors.Window
        Me.XmtBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtBC96.ForeColor = System.Drawing.Color.Black
        Me.XmtBC96.Location = New System.Drawing.Point(142, 16)
        Me.XmtBC96.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtBC96.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtBC96.Name = "XmtBC96"
        Me.XmtBC96.Size = New System.Drawing.Size(80, 21)
        Me.XmtBC96.TabIndex = 6
        Me.XmtBC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtBC96.valrevexDpMax = 4095
        Me.XmtBC96.valrevexDpMin = 1
        Me.XmtBC96.valrevexDpName = "XmtBC96Address"
        Me.XmtBC96.valrevexGrpIndex = 1
        '
        'lblXmtBC96
        '
        Me.lblXmtBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtBC96.Location = New System.Drawing.Point(7, 17)
        Me.lblXmtBC96.Name = "lblXmtBC96"
        Me.lblXmtBC96.Size = New System.Drawing.Size(185, 21)
        Me.lblXmtBC96.TabIndex = 5
        Me.lblXmtBC96.Text = "Transmit Address"
        Me.lblXmtBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtBC96.valrevexDpName = "XmtBC96Address"
        Me.lblXmtBC96.valrevexGrpIndex = 1
        '
        'ActualBC96
        '
        Me.ActualBC96.BackColor = System.Drawing.SystemColors.Control
        Me.ActualBC96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActualBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualBC96.ForeColor = System.Drawing.Color.Black
        Me.ActualBC96.FormatToType = valrevexLabel.FormatType.None
        Me.ActualBC96.Location = New System.Drawing.Point(142, 60)
        Me.ActualBC96.Name = "ActualBC96"
        Me.ActualBC96.Size = New System.Drawing.Size(80, 21)
        Me.ActualBC96.TabIndex = 10
        Me.ActualBC96.Text = "-"
        Me.ActualBC96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActualBC96.valrevexDisableBackColor = False
        Me.ActualBC96.valrevexDisableText = False
        Me.ActualBC96.valrevexDpName = "RcvBC96Address"
        Me.ActualBC96.valrevexGrpIndex = 1
        '
        'RcvBC96
        '
        Me.RcvBC96.BackColor = System.Drawing.SystemColors.Window
        Me.RcvBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvBC96.ForeColor = System.Drawing.Color.Black
        Me.RcvBC96.Location = New System.Drawing.Point(142, 38)
        Me.RcvBC96.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvBC96.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvBC96.Name = "RcvBC96"
        Me.RcvBC96.Size = New System.Drawing.Size(80, 21)
        Me.RcvBC96.TabIndex = 8
        Me.RcvBC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvBC96.valrevexDpMax = 4095
        Me.RcvBC96.valrevexDpMin = 1
        Me.RcvBC96.valrevexDpName = "ExpBC96Address"
        Me.RcvBC96.valrevexGrpIndex = 1
        '
        'lblRcvBC96
        '
        Me.lblRcvBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvBC96.Location = New System.Drawing.Point(7, 39)
        Me.lblRcvBC96.Name = "lblRcvBC96"
        Me.lblRcvBC96.Size = New System.Drawing.Size(185, 21)
        Me.lblRcvBC96.TabIndex = 7
        Me.lblRcvBC96.Text = "Expected Address"
        Me.lblRcvBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvBC96.valrevexDpName = "ExpBC96Address"
        Me.lblRcvBC96.valrevexGrpIndex = 1
        '
        'AIS
        '
        Me.AIS.BackColor = System.Drawing.SystemColors.Control
        Me.AIS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AIS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIS.ForeColor = System.Drawing.Color.Black
        Me.AIS.FormatToType = valrevexLabel.FormatType.None
        Me.AIS.Location = New System.Drawing.Point(142, 60)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(80, 21)
        Me.AIS.TabIndex = 24
        Me.AIS.Text = "-"
        Me.AIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AIS.valrevexDisableBackColor = False
        Me.AIS.valrevexDisableText = False
        Me.AIS.valrevexDpName = "AIS"
        Me.AIS.valrevexGrpIndex = 1
        Me.AIS.Visible = False
        '
        'lblActualBC96
        '
        Me.lblActualBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActualBC96.Location = New System.Drawing.Point(8, 61)
        Me.lblActualBC96.Name = "lblActualBC96"
        Me.lblActualBC96.Size = New System.Drawing.Size(185, 21)
        Me.lblActualBC96.TabIndex = 9
        Me.lblActualBC96.Text = "Received Address"
        Me.lblActualBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblActualBC96.valrevexDpName = "RcvBC96Address"
        Me.lblActualBC96.valrevexGrpIndex = 1
        '
        'grbStatusNMS
        '
        Me.grbStatusNMS.Controls.Add(Me.UnitTemperature)
        Me.grbStatusNMS.Controls.Add(Me.TestMode)
        Me.grbStatusNMS.Controls.Add(Me.UnitAlarm)
        Me.grbStatusNMS.Controls.Add(Me.lblUnitTemperature)
        Me.grbStatusNMS.Controls.Add(Me.lblTestMode)
        Me.grbStatusNMS.Controls.Add(Me.lblUnitAlarm)
        Me.grbStatusNMS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatusNMS.Location = New System.Drawing.Point(240, 244)
        Me.grbStatusNMS.Name = "grbStatusNMS"
        Me.grbStatusNMS.Size = New System.Drawing.Size(240, 89)
        Me.grbStatusNMS.TabIndex = 43
        Me.grbStatusNMS.TabStop = False
        Me.grbStatusNMS.Text = " Unit Monitor"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(104, 62)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(128, 22)
        Me.UnitTemperature.TabIndex = 49
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'TestMode
        '
        Me.TestMode.BackColor = System.Drawing.SystemColors.Control
        Me.TestMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestMode.ForeColor = System.Drawing.Color.Black
        Me.TestMode.FormatToType = valrevexLabel.FormatType.None
        Me.TestMode.Location = New System.Drawing.Point(104, 39)
        Me.TestMode.Name = "TestMode"
        Me.TestMode.Size = New System.Drawing.Size(128, 22)
        Me.TestMode.TabIndex = 47
        Me.TestMode.Text = "-"
        Me.TestMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestMode.valrevexDisableBackColor = False
        Me.TestMode.valrevexDisableText = False
        Me.TestMode.valrevexDpName = "TestMode"
        Me.TestMode.valrevexGrpIndex = 1
        '
        'UnitAlarm
        '
        Me.UnitAlarm.BackColor = System.Drawing.SystemColors.Control
        Me.UnitAlarm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitAlarm.ForeColor = System.Drawing.Color.Black
        Me.UnitAlarm.FormatToType = valrevexLabel.FormatType.None
        Me.UnitAlarm.Location = New System.Drawing.Point(104, 17)
        Me.UnitAlarm.Name = "UnitAlarm"
        Me.UnitAlarm.Size = New System.Drawing.Size(128, 21)
        Me.UnitAlarm.TabIndex = 45
        Me.UnitAlarm.Text = "-"
        Me.UnitAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitAlarm.valrevexDisableBackColor = False
        Me.UnitAlarm.valrevexDisableText = False
        Me.UnitAlarm.valrevexDpName = "UnitStatus"
        Me.UnitAlarm.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 63)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(95, 21)
        Me.lblUnitTemperature.TabIndex = 48
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblTestMode
        '
        Me.lblTestMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestMode.Location = New System.Drawing.Point(7, 40)
        Me.lblTestMode.Name = "lblTestMode"
        Me.lblTestMode.Size = New System.Drawing.Size(95, 21)
        Me.lblTestMode.TabIndex = 46
        Me.lblTestMode.Text = "Test Mode"
        Me.lblTestMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTestMode.valrevexDpName = "TestMode"
        Me.lblTestMode.valrevexGrpIndex = 1
        '
        'lblUnitAlarm
        '
        Me.lblUnitAlarm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitAlarm.Location = New System.Drawing.Point(7, 17)
        Me.lblUnitAlarm.Name = "lblUnitAlarm"
        Me.lblUnitAlarm.Size = New System.Drawing.Size(95, 21)
        Me.lblUnitAlarm.TabIndex = 44
        Me.lblUnitAlarm.Text = "Unit Status"
        Me.lblUnitAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitAlarm.valrevexDpName = "UnitStatus"
        Me.lblUnitAlarm.valrevexGrpIndex = 1
        '
        'TabCIn
        '
        Me.TabCIn.Controls.Add(Me.grbSwitchIO)
        Me.TabCIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabCIn.Location = New System.Drawing.Point(4, 23)
        Me.TabCIn.Name = "TabCIn"
        Me.TabCIn.Size = New System.Drawing.Size(492, 377)
        Me.TabCIn.TabIndex = 2
        Me.TabCIn.Text = "Contact In"
        Me.TabCIn.Visible = False
        '
        'grbSwitchIO
        '
        Me.grbSwitchIO.Controls.Add(Me.lblSep3)
        Me.grbSwitchIO.Controls.Add(Me.lblSep0)
        Me.grbSwitchIO.Controls.Add(Me.lblSep2)
        Me.grbSwitchIO.Controls.Add(Me.lblSep1)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable2)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable3)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable4)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable5)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable6)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable7)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable8)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable9)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable10)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable11)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable12)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable13)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable14)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable15)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable16)
        Me.grbSwitchIO.Controls.Add(Me.AlertEnable1)
        Me.grbSwitchIO.Controls.Add(Me.CctMode2)
        Me.grbSwitchIO.Controls.Add(Me.CctMode3)
        Me.grbSwitchIO.Controls.Add(Me.CctMode4)
        Me.grbSwitchIO.Controls.Add(Me.CctMode5)
        Me.grbSwitchIO.Controls.Add(Me.CctMode6)
        Me.grbSwitchIO.Controls.Add(Me.CctMode7)
        Me.grbSwitchIO.Controls.Add(Me.CctMode8)
        Me.grbSwitchIO.Controls.Add(Me.CctMode9)
        Me.grbSwitchIO.Controls.Add(Me.CctMode10)
        Me.grbSwitchIO.Controls.Add(Me.CctMode11)
        Me.grbSwitchIO.Controls.Add(Me.CctMode12)
        Me.grbSwitchIO.Controls.Add(Me.CctMode13)
        Me.grbSwitchIO.Controls.Add(Me.CctMode14)
        Me.grbSwitchIO.Controls.Add(Me.CctMode15)
        Me.grbSwitchIO.Controls.Add(Me.CctMode16)
        Me.grbSwitchIO.Controls.Add(Me.CctMode1)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay16)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay15)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay14)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay13)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay12)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay11)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay10)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay9)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay8)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay7)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay6)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay5)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay4)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay3)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay2)
        Me.grbSwitchIO.Controls.Add(Me.CctDelay1)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus3)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus4)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus5)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus6)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus7)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus8)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus9)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus10)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus11)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus12)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus13)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus14)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus15)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus16)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus2)
        Me.grbSwitchIO.Controls.Add(Me.InputStatus1)
        Me.grbSwitchIO.Controls.Add(Me.lblXmtStatus)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus3)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus4)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus5)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus6)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus7)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus8)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus9)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus10)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus11)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus12)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus13)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus14)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus15)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus16)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus2)
        Me.grbSwitchIO.Controls.Add(Me.XmtStatus1)
        Me.grbSwitchIO.Controls.Add(Me.lblForeignAlarm)
        Me.grbSwitchIO.Controls.Add(Me.CctForce16)
        Me.grbSwitchIO.Controls.Add(Me.CctForce15)
        Me.grbSwitchIO.Controls.Add(Me.CctForce14)
        Me.grbSwitchIO.Controls.Add(Me.CctForce13)
        Me.grbSwitchIO.Controls.Add(Me.CctForce12)
        Me.grbSwitchIO.Controls.Add(Me.CctForce11)
        Me.grbSwitchIO.Controls.Add(Me.CctForce10)
        Me.grbSwitchIO.Controls.Add(Me.CctForce9)
        Me.grbSwitchIO.Controls.Add(Me.CctForce8)
        Me.grbSwitchIO.Controls.Add(Me.CctForce7)
        Me.grbSwitchIO.Controls.Add(Me.CctForce6)
        Me.grbSwitchIO.Controls.Add(Me.CctForce5)
        Me.grbSwitchIO.Controls.Add(Me.CctForce4)
        Me.grbSwitchIO.Controls.Add(Me.CctForce3)
        Me.grbSwitchIO.Controls.Add(Me.CctForce2)
        Me.grbSwitchIO.Controls.Add(Me.CctForce1)
        Me.grbSwitchIO.Controls.Add(Me.lblCctForce)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput3)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput4)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput5)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput6)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput7)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput8)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput9)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput10)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput11)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput12)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput13)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput14)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput15)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput16)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput2)
        Me.grbSwitchIO.Controls.Add(Me.ExtInput1)
        Me.grbSwitchIO.Controls.Add(Me.lblExtInput)
        Me.grbSwitchIO.Controls.Add(Me.lblInput2)
        Me.grbSwitchIO.Controls.Add(Me.lblInput3)
        Me.grbSwitchIO.Controls.Add(Me.lblInput4)
        Me.grbSwitchIO.Controls.Add(Me.lblInput5)
        Me.grbSwitchIO.Controls.Add(Me.lblInput6)
        Me.grbSwitchIO.Controls.Add(Me.lblInput7)
        Me.grbSwitchIO.Controls.Add(Me.lblInput8)
        Me.grbSwitchIO.Controls.Add(Me.lblInput9)
        Me.grbSwitchIO.Controls.Add(Me.lblInput10)
        Me.grbSwitchIO.Controls.Add(Me.lblInput11)
        Me.grbSwitchIO.Controls.Add(Me.lblInput12)
        Me.grbSwitchIO.Controls.Add(Me.lblInput13)
        Me.grbSwitchIO.Controls.Add(Me.lblInput14)
        Me.grbSwitchIO.Controls.Add(Me.lblInput15)
        Me.grbSwitchIO.Controls.Add(Me.lblInput16)
        Me.grbSwitchIO.Controls.Add(Me.lblInput1)
        Me.grbSwitchIO.Controls.Add(Me.lblSW)
        Me.grbSwitchIO.Controls.Add(Me.lblInputStatus)
        Me.grbSwitchIO.Controls.Add(Me.lblCctMode)
        Me.grbSwitchIO.Controls.Add(Me.lblCctDelay)
        Me.grbSwitchIO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSwitchIO.Location = New System.Drawing.Point(1, -4)
        Me.grbSwitchIO.Name = "grbSwitchIO"
        Me.grbSwitchIO.Size = New System.Drawing.Size(490, 382)
        Me.grbSwitchIO.TabIndex = 50
        Me.grbSwitchIO.TabStop = False
        '
        'lblSep3
        '
        Me.lblSep3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep3.Location = New System.Drawing.Point(0, 290)
        Me.lblSep3.Name = "lblSep3"
        Me.lblSep3.Size = New System.Drawing.Size(490, 2)
        Me.lblSep3.TabIndex = 158
        '
        'lblSep0
        '
        Me.lblSep0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep0.Location = New System.Drawing.Point(0, 25)
        Me.lblSep0.Name = "lblSep0"
        Me.lblSep0.Size = New System.Drawing.Size(490, 2)
        Me.lblSep0.TabIndex = 59
        '
        'lblSep2
        '
        Me.lblSep2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep2.Location = New System.Drawing.Point(0, 202)
        Me.lblSep2.Name = "lblSep2"
        Me.lblSep2.Size = New System.Drawing.Size(490, 2)
        Me.lblSep2.TabIndex = 125
        '
        'lblSep1
        '
        Me.lblSep1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSep1.Location = New System.Drawing.Point(0, 114)
        Me.lblSep1.Name = "lblSep1"
        Me.lblSep1.Size = New System.Drawing.Size(490, 2)
        Me.lblSep1.TabIndex = 92
        '
        'AlertEnable2
        '
        Me.AlertEnable2.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable2.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable2.Location = New System.Drawing.Point(458, 50)
        Me.AlertEnable2.Name = "AlertEnable2"
        Me.AlertEnable2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable2.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable2.TabIndex = 75
        Me.AlertEnable2.UseVisualStyleBackColor = False
        Me.AlertEnable2.valrevexDisableBackColor = False
        Me.AlertEnable2.valrevexDisableText = True
        Me.AlertEnable2.valrevexDpArrayIndex = 1
        Me.AlertEnable2.valrevexDpName = "Alert Enabled"
        Me.AlertEnable2.valrevexGrpIndex = 1
        '
        'AlertEnable3
        '
        Me.AlertEnable3.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable3.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable3.Location = New System.Drawing.Point(458, 71)
        Me.AlertEnable3.Name = "AlertEnable3"
        Me.AlertEnable3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable3.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable3.TabIndex = 83
        Me.AlertEnable3.UseVisualStyleBackColor = False
        Me.AlertEnable3.valrevexDisableBackColor = False
        Me.AlertEnable3.valrevexDisableText = True
        Me.AlertEnable3.valrevexDpArrayIndex = 2
        Me.AlertEnable3.valrevexDpName = "Alert Enabled"
        Me.AlertEnable3.valrevexGrpIndex = 1
        '
        'AlertEnable4
        '
        Me.AlertEnable4.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable4.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable4.Location = New System.Drawing.Point(458, 92)
        Me.AlertEnable4.Name = "AlertEnable4"
        Me.AlertEnable4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable4.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable4.TabIndex = 91
        Me.AlertEnable4.UseVisualStyleBackColor = False
        Me.AlertEnable4.valrevexDisableBackColor = False
        Me.AlertEnable4.valrevexDisableText = True
        Me.AlertEnable4.valrevexDpArrayIndex = 3
        Me.AlertEnable4.valrevexDpName = "Alert Enabled"
        Me.AlertEnable4.valrevexGrpIndex = 1
        '
        'AlertEnable5
        '
        Me.AlertEnable5.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable5.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable5.Location = New System.Drawing.Point(458, 117)
        Me.AlertEnable5.Name = "AlertEnable5"
        Me.AlertEnable5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable5.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable5.TabIndex = 100
        Me.AlertEnable5.UseVisualStyleBackColor = False
        Me.AlertEnable5.valrevexDisableBackColor = False
        Me.AlertEnable5.valrevexDisableText = True
        Me.AlertEnable5.valrevexDpArrayIndex = 4
        Me.AlertEnable5.valrevexDpName = "Alert Enabled"
        Me.AlertEnable5.valrevexGrpIndex = 1
        '
        'AlertEnable6
        '
        Me.AlertEnable6.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable6.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable6.Location = New System.Drawing.Point(458, 138)
        Me.AlertEnable6.Name = "AlertEnable6"
        Me.AlertEnable6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable6.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable6.TabIndex = 108
        Me.AlertEnable6.UseVisualStyleBackColor = False
        Me.AlertEnable6.valrevexDisableBackColor = False
        Me.AlertEnable6.valrevexDisableText = True
        Me.AlertEnable6.valrevexDpArrayIndex = 5
        Me.AlertEnable6.valrevexDpName = "Alert Enabled"
        Me.AlertEnable6.valrevexGrpIndex = 1
        '
        'AlertEnable7
        '
        Me.AlertEnable7.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable7.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable7.Location = New System.Drawing.Point(458, 159)
        Me.AlertEnable7.Name = "AlertEnable7"
        Me.AlertEnable7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable7.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable7.TabIndex = 116
        Me.AlertEnable7.UseVisualStyleBackColor = False
        Me.AlertEnable7.valrevexDisableBackColor = False
        Me.AlertEnable7.valrevexDisableText = True
        Me.AlertEnable7.valrevexDpArrayIndex = 6
        Me.AlertEnable7.valrevexDpName = "Alert Enabled"
        Me.AlertEnable7.valrevexGrpIndex = 1
        '
        'AlertEnable8
        '
        Me.AlertEnable8.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable8.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable8.Location = New System.Drawing.Point(458, 180)
        Me.AlertEnable8.Name = "AlertEnable8"
        Me.AlertEnable8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable8.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable8.TabIndex = 124
        Me.AlertEnable8.UseVisualStyleBackColor = False
        Me.AlertEnable8.valrevexDisableBackColor = False
        Me.AlertEnable8.valrevexDisableText = True
        Me.AlertEnable8.valrevexDpArrayIndex = 7
        Me.AlertEnable8.valrevexDpName = "Alert Enabled"
        Me.AlertEnable8.valrevexGrpIndex = 1
        '
        'AlertEnable9
        '
        Me.AlertEnable9.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable9.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable9.Location = New System.Drawing.Point(458, 205)
        Me.AlertEnable9.Name = "AlertEnable9"
        Me.AlertEnable9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable9.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable9.TabIndex = 133
        Me.AlertEnable9.UseVisualStyleBackColor = False
        Me.AlertEnable9.valrevexDisableBackColor = False
        Me.AlertEnable9.valrevexDisableText = True
        Me.AlertEnable9.valrevexDpArrayIndex = 8
        Me.AlertEnable9.valrevexDpName = "Alert Enabled"
        Me.AlertEnable9.valrevexGrpIndex = 1
        '
        'AlertEnable10
        '
        Me.AlertEnable10.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable10.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable10.Location = New System.Drawing.Point(458, 226)
        Me.AlertEnable10.Name = "AlertEnable10"
        Me.AlertEnable10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable10.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable10.TabIndex = 141
        Me.AlertEnable10.UseVisualStyleBackColor = False
        Me.AlertEnable10.valrevexDisableBackColor = False
        Me.AlertEnable10.valrevexDisableText = True
        Me.AlertEnable10.valrevexDpArrayIndex = 9
        Me.AlertEnable10.valrevexDpName = "Alert Enabled"
        Me.AlertEnable10.valrevexGrpIndex = 1
        '
        'AlertEnable11
        '
        Me.AlertEnable11.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable11.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable11.Location = New System.Drawing.Point(458, 247)
        Me.AlertEnable11.Name = "AlertEnable11"
        Me.AlertEnable11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable11.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable11.TabIndex = 149
        Me.AlertEnable11.UseVisualStyleBackColor = False
        Me.AlertEnable11.valrevexDisableBackColor = False
        Me.AlertEnable11.valrevexDisableText = True
        Me.AlertEnable11.valrevexDpArrayIndex = 10
        Me.AlertEnable11.valrevexDpName = "Alert Enabled"
        Me.AlertEnable11.valrevexGrpIndex = 1
        '
        'AlertEnable12
        '
        Me.AlertEnable12.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable12.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable12.Location = New System.Drawing.Point(458, 268)
        Me.AlertEnable12.Name = "AlertEnable12"
        Me.AlertEnable12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable12.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable12.TabIndex = 157
        Me.AlertEnable12.UseVisualStyleBackColor = False
        Me.AlertEnable12.valrevexDisableBackColor = False
        Me.AlertEnable12.valrevexDisableText = True
        Me.AlertEnable12.valrevexDpArrayIndex = 11
        Me.AlertEnable12.valrevexDpName = "Alert Enabled"
        Me.AlertEnable12.valrevexGrpIndex = 1
        '
        'AlertEnable13
        '
        Me.AlertEnable13.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable13.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable13.Location = New System.Drawing.Point(458, 293)
        Me.AlertEnable13.Name = "AlertEnable13"
        Me.AlertEnable13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable13.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable13.TabIndex = 166
        Me.AlertEnable13.UseVisualStyleBackColor = False
        Me.AlertEnable13.valrevexDisableBackColor = False
        Me.AlertEnable13.valrevexDisableText = True
        Me.AlertEnable13.valrevexDpArrayIndex = 12
        Me.AlertEnable13.valrevexDpName = "Alert Enabled"
        Me.AlertEnable13.valrevexGrpIndex = 1
        '
        'AlertEnable14
        '
        Me.AlertEnable14.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable14.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable14.Location = New System.Drawing.Point(458, 314)
        Me.AlertEnable14.Name = "AlertEnable14"
        Me.AlertEnable14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable14.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable14.TabIndex = 174
        Me.AlertEnable14.UseVisualStyleBackColor = False
        Me.AlertEnable14.valrevexDisableBackColor = False
        Me.AlertEnable14.valrevexDisableText = True
        Me.AlertEnable14.valrevexDpArrayIndex = 13
        Me.AlertEnable14.valrevexDpName = "Alert Enabled"
        Me.AlertEnable14.valrevexGrpIndex = 1
        '
        'AlertEnable15
        '
        Me.AlertEnable15.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable15.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable15.Location = New System.Drawing.Point(458, 335)
        Me.AlertEnable15.Name = "AlertEnable15"
        Me.AlertEnable15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable15.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable15.TabIndex = 182
        Me.AlertEnable15.UseVisualStyleBackColor = False
        Me.AlertEnable15.valrevexDisableBackColor = False
        Me.AlertEnable15.valrevexDisableText = True
        Me.AlertEnable15.valrevexDpArrayIndex = 14
        Me.AlertEnable15.valrevexDpName = "Alert Enabled"
        Me.AlertEnable15.valrevexGrpIndex = 1
        '
        'AlertEnable16
        '
        Me.AlertEnable16.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable16.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable16.Location = New System.Drawing.Point(458, 356)
        Me.AlertEnable16.Name = "AlertEnable16"
        Me.AlertEnable16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable16.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable16.TabIndex = 190
        Me.AlertEnable16.UseVisualStyleBackColor = False
        Me.AlertEnable16.valrevexDisableBackColor = False
        Me.AlertEnable16.valrevexDisableText = True
        Me.AlertEnable16.valrevexDpArrayIndex = 15
        Me.AlertEnable16.valrevexDpName = "Alert Enabled"
        Me.AlertEnable16.valrevexGrpIndex = 1
        '
        'AlertEnable1
        '
        Me.AlertEnable1.BackColor = System.Drawing.SystemColors.Control
        Me.AlertEnable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlertEnable1.ForeColor = System.Drawing.Color.Black
        Me.AlertEnable1.Location = New System.Drawing.Point(458, 29)
        Me.AlertEnable1.Name = "AlertEnable1"
        Me.AlertEnable1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AlertEnable1.Size = New System.Drawing.Size(16, 21)
        Me.AlertEnable1.TabIndex = 67
        Me.AlertEnable1.UseVisualStyleBackColor = False
        Me.AlertEnable1.valrevexDisableBackColor = False
        Me.AlertEnable1.valrevexDisableText = True
        Me.AlertEnable1.valrevexDpName = "Alert Enabled"
        Me.AlertEnable1.valrevexGrpIndex = 1
        '
        'CctMode2
        '
        Me.CctMode2.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode2.ForeColor = System.Drawing.Color.Black
        Me.CctMode2.Location = New System.Drawing.Point(207, 50)
        Me.CctMode2.Name = "CctMode2"
        Me.CctMode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode2.Size = New System.Drawing.Size(16, 21)
        Me.CctMode2.TabIndex = 71
        Me.CctMode2.UseVisualStyleBackColor = False
        Me.CctMode2.valrevexDisableBackColor = False
        Me.CctMode2.valrevexDisableText = True
        Me.CctMode2.valrevexDpArrayIndex = 1
        Me.CctMode2.valrevexDpName = "Cct Mode"
        Me.CctMode2.valrevexGrpIndex = 1
        '
        'CctMode3
        '
        Me.CctMode3.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode3.ForeColor = System.Drawing.Color.Black
        Me.CctMode3.Location = New System.Drawing.Point(207, 71)
        Me.CctMode3.Name = "CctMode3"
        Me.CctMode3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode3.Size = New System.Drawing.Size(16, 21)
        Me.CctMode3.TabIndex = 79
        Me.CctMode3.UseVisualStyleBackColor = False
        Me.CctMode3.valrevexDisableBackColor = False
        Me.CctMode3.valrevexDisableText = True
        Me.CctMode3.valrevexDpArrayIndex = 2
        Me.CctMode3.valrevexDpName = "Cct Mode"
        Me.CctMode3.valrevexGrpIndex = 1
        '
        'CctMode4
        '
        Me.CctMode4.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode4.ForeColor = System.Drawing.Color.Black
        Me.CctMode4.Location = New System.Drawing.Point(207, 92)
        Me.CctMode4.Name = "CctMode4"
        Me.CctMode4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode4.Size = New System.Drawing.Size(16, 21)
        Me.CctMode4.TabIndex = 87
        Me.CctMode4.UseVisualStyleBackColor = False
        Me.CctMode4.valrevexDisableBackColor = False
        Me.CctMode4.valrevexDisableText = True
        Me.CctMode4.valrevexDpArrayIndex = 3
        Me.CctMode4.valrevexDpName = "Cct Mode"
        Me.CctMode4.valrevexGrpIndex = 1
        '
        'CctMode5
        '
        Me.CctMode5.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode5.ForeColor = System.Drawing.Color.Black
        Me.CctMode5.Location = New System.Drawing.Point(207, 117)
        Me.CctMode5.Name = "CctMode5"
        Me.CctMode5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode5.Size = New System.Drawing.Size(16, 21)
        Me.CctMode5.TabIndex = 96
        Me.CctMode5.UseVisualStyleBackColor = False
        Me.CctMode5.valrevexDisableBackColor = False
        Me.CctMode5.valrevexDisableText = True
        Me.CctMode5.valrevexDpArrayIndex = 4
        Me.CctMode5.valrevexDpName = "Cct Mode"
        Me.CctMode5.valrevexGrpIndex = 1
        '
        'CctMode6
        '
        Me.CctMode6.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode6.ForeColor = System.Drawing.Color.Black
        Me.CctMode6.Location = New System.Drawing.Point(207, 138)
        Me.CctMode6.Name = "CctMode6"
        Me.CctMode6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode6.Size = New System.Drawing.Size(16, 21)
        Me.CctMode6.TabIndex = 104
        Me.CctMode6.UseVisualStyleBackColor = False
        Me.CctMode6.valrevexDisableBackColor = False
        Me.CctMode6.valrevexDisableText = True
        Me.CctMode6.valrevexDpArrayIndex = 5
        Me.CctMode6.valrevexDpName = "Cct Mode"
        Me.CctMode6.valrevexGrpIndex = 1
        '
        'CctMode7
        '
        Me.CctMode7.BackColor = System.Drawing.SystemColors.Control
        Me.CctMode7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CctMode7.ForeColor = System.Drawing.Color.Black
        Me.CctMode7.Location = New System.Drawing.Point(207, 159)
        Me.CctMode7.Name = "CctMode7"
        Me.CctMode7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CctMode7.Size = New System.Drawing.Size(16, 21)
        Me.CctMode7.TabIndex = 112
        Me.CctMode7.UseVisualStyleBackColor = False
        Me.CctMode7.valrevexDisableBackColor = False
        Me.CctMode7.valrevexDisableText = True
        Me.CctMode7.valrevexDpArrayIndex = 6
        Me.CctMode7.valrevexDpName = "Cct Mode"
        Me.CctMode7.valrevexGrpIndex = 1
    End Sub

End Class
