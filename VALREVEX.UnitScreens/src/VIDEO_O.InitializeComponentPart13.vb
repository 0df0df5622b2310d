Imports System
Imports System.Drawing
Imports System.Windows.Forms

Imports ValrevexControls
Imports ValrevexObjects

Partial Public Class VIDEO_O
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.lblEchoVnaSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEchoVnaSBCio1.valrevexDpName = "EchoVna"
        Me.lblEchoVnaSBCio1.valrevexGrpIndex = 4
        '
        'lblAgeSBCio1
        '
        Me.lblAgeSBCio1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeSBCio1.Location = New System.Drawing.Point(8, 39)
        Me.lblAgeSBCio1.Name = "lblAgeSBCio1"
        Me.lblAgeSBCio1.Size = New System.Drawing.Size(81, 21)
        Me.lblAgeSBCio1.TabIndex = 284
        Me.lblAgeSBCio1.Text = "Age"
        Me.lblAgeSBCio1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeSBCio1.valrevexDpName = "Age"
        Me.lblAgeSBCio1.valrevexGrpIndex = 4
        '
        'tpCIOSB2
        '
        Me.tpCIOSB2.Controls.Add(Me.grbDeglitchSetup2)
        Me.tpCIOSB2.Controls.Add(Me.grbCctSetup2)
        Me.tpCIOSB2.Controls.Add(Me.grbInterfaceSB2)
        Me.tpCIOSB2.Controls.Add(Me.grbSBPacketStatus2)
        Me.tpCIOSB2.Location = New System.Drawing.Point(4, 4)
        Me.tpCIOSB2.Name = "tpCIOSB2"
        Me.tpCIOSB2.Size = New System.Drawing.Size(456, 313)
        Me.tpCIOSB2.TabIndex = 1
        Me.tpCIOSB2.Text = "Sub Board 2"
        Me.tpCIOSB2.Visible = False
        '
        'grbDeglitchSetup2
        '
        Me.grbDeglitchSetup2.Controls.Add(Me.grbUpdatePeriodSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.XTimeSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.UpdateOnNewSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.UpdateOnPollSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.UpdatePeriodicSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.lblXTimeSB2)
        Me.grbDeglitchSetup2.Controls.Add(Me.lblUpdateOnPollSB2)
        Me.grbDeglitchSetup2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDeglitchSetup2.Location = New System.Drawing.Point(1, 40)
        Me.grbDeglitchSetup2.Name = "grbDeglitchSetup2"
        Me.grbDeglitchSetup2.Size = New System.Drawing.Size(453, 114)
        Me.grbDeglitchSetup2.TabIndex = 291
        Me.grbDeglitchSetup2.TabStop = False
        Me.grbDeglitchSetup2.Text = "Deglitch Setup"
        Me.grbDeglitchSetup2.Visible = False
        '
        'XTimeSB2
        '
        Me.XTimeSB2.BackColor = System.Drawing.SystemColors.Window
        Me.XTimeSB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XTimeSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XTimeSB2.ForeColor = System.Drawing.Color.Black
        Me.XTimeSB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.XTimeSB2.ItemHeight = 13
        Me.XTimeSB2.Location = New System.Drawing.Point(112, 19)
        Me.XTimeSB2.MaxDropDownItems = 15
        Me.XTimeSB2.Name = "XTimeSB2"
        Me.XTimeSB2.Size = New System.Drawing.Size(100, 21)
        Me.XTimeSB2.TabIndex = 233
        Me.XTimeSB2.valrevexDisableText = False
        Me.XTimeSB2.valrevexDpAdditionalValue = Nothing
        Me.XTimeSB2.valrevexDpArrayIndex = 1
        Me.XTimeSB2.valrevexDpMax = 0
        Me.XTimeSB2.valrevexDpMin = 0
        Me.XTimeSB2.valrevexDpName = "XTime"
        Me.XTimeSB2.valrevexGrpIndex = 5
        '
        'UpdateOnNewSB2
        '
        Me.UpdateOnNewSB2.BackColor = System.Drawing.SystemColors.Window
        Me.UpdateOnNewSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateOnNewSB2.ForeColor = System.Drawing.Color.Black
        Me.UpdateOnNewSB2.Location = New System.Drawing.Point(112, 70)
        Me.UpdateOnNewSB2.Name = "UpdateOnNewSB2"
        Me.UpdateOnNewSB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnNewSB2.Size = New System.Drawing.Size(80, 21)
        Me.UpdateOnNewSB2.TabIndex = 229
        Me.UpdateOnNewSB2.Text = " On New"
        Me.UpdateOnNewSB2.valrevexDisableBackColor = False
        Me.UpdateOnNewSB2.valrevexDisableText = False
        Me.UpdateOnNewSB2.valrevexDpArrayIndex = 1
        Me.UpdateOnNewSB2.valrevexDpName = "UpdateOnNew"
        Me.UpdateOnNewSB2.valrevexGrpIndex = 5
        '
        'UpdateOnPollSB2
        '
        Me.UpdateOnPollSB2.BackColor = System.Drawing.SystemColors.Window
        Me.UpdateOnPollSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateOnPollSB2.ForeColor = System.Drawing.Color.Black
        Me.UpdateOnPollSB2.Location = New System.Drawing.Point(112, 45)
        Me.UpdateOnPollSB2.Name = "UpdateOnPollSB2"
        Me.UpdateOnPollSB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateOnPollSB2.Size = New System.Drawing.Size(96, 21)
        Me.UpdateOnPollSB2.TabIndex = 227
        Me.UpdateOnPollSB2.Text = " When Polled"
        Me.UpdateOnPollSB2.valrevexDisableBackColor = False
        Me.UpdateOnPollSB2.valrevexDisableText = False
        Me.UpdateOnPollSB2.valrevexDpArrayIndex = 1
        Me.UpdateOnPollSB2.valrevexDpName = "UpdateOnPoll"
        Me.UpdateOnPollSB2.valrevexGrpIndex = 5
        '
        'UpdatePeriodicSB2
        '
        Me.UpdatePeriodicSB2.BackColor = System.Drawing.SystemColors.Window
        Me.UpdatePeriodicSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdatePeriodicSB2.ForeColor = System.Drawing.Color.Black
        Me.UpdatePeriodicSB2.Location = New System.Drawing.Point(224, 45)
        Me.UpdatePeriodicSB2.Name = "UpdatePeriodicSB2"
        Me.UpdatePeriodicSB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdatePeriodicSB2.Size = New System.Drawing.Size(96, 21)
        Me.UpdatePeriodicSB2.TabIndex = 230
        Me.UpdatePeriodicSB2.Text = " Periodically"
        Me.UpdatePeriodicSB2.valrevexDisableBackColor = False
        Me.UpdatePeriodicSB2.valrevexDisableText = False
        Me.UpdatePeriodicSB2.valrevexDpArrayIndex = 1
        Me.UpdatePeriodicSB2.valrevexDpName = "UpdatePeriodic"
        Me.UpdatePeriodicSB2.valrevexGrpIndex = 5
        '
        'pUpdatePeriodSB2
        '
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb1SB2)
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb2SB2)
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb3SB2)
        Me.pUpdatePeriodSB2.Controls.Add(Me.rb4SB2)
        Me.pUpdatePeriodSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pUpdatePeriodSB2.Location = New System.Drawing.Point(5, 8)
        Me.pUpdatePeriodSB2.Name = "pUpdatePeriodSB2"
        Me.pUpdatePeriodSB2.Size = New System.Drawing.Size(214, 36)
        Me.pUpdatePeriodSB2.TabIndex = 287
        Me.pUpdatePeriodSB2.valrevexDisableBackColor = True
        Me.pUpdatePeriodSB2.valrevexDisableText = False
        Me.pUpdatePeriodSB2.valrevexDpArrayIndex = 1
        Me.pUpdatePeriodSB2.valrevexDpName = "UpdatePeriod"
        Me.pUpdatePeriodSB2.valrevexGrpIndex = 5
        Me.pUpdatePeriodSB2.valrevexShowValueAsLabel = False
        Me.pUpdatePeriodSB2.valrevexUseOwnStatusColor = False
        '
        'rb1SB2
        '
        Me.rb1SB2.CausesValidation = False
        Me.rb1SB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb1SB2.HiddenValue = Nothing
        Me.rb1SB2.Location = New System.Drawing.Point(2, 2)
        Me.rb1SB2.Name = "rb1SB2"
        Me.rb1SB2.SetColor = System.Drawing.Color.Empty
        Me.rb1SB2.SetNoCheck = False
        Me.rb1SB2.SetReadOnly = False
        Me.rb1SB2.Size = New System.Drawing.Size(98, 15)
        Me.rb1SB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rb1SB2.TabIndex = 3
        Me.rb1SB2.Text = "4 ms"
        '
        'rb2SB2
        '
        Me.rb2SB2.CausesValidation = False
        Me.rb2SB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb2SB2.HiddenValue = Nothing
        Me.rb2SB2.Location = New System.Drawing.Point(2, 18)
        Me.rb2SB2.Name = "rb2SB2"
        Me.rb2SB2.SetColor = System.Drawing.Color.Empty
        Me.rb2SB2.SetNoCheck = False
        Me.rb2SB2.SetReadOnly = False
        Me.rb2SB2.Size = New System.Drawing.Size(98, 15)
        Me.rb2SB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rb2SB2.TabIndex = 4
        Me.rb2SB2.Text = "136 ms"
        '
        'rb3SB2
        '
        Me.rb3SB2.CausesValidation = False
        Me.rb3SB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb3SB2.HiddenValue = Nothing
        Me.rb3SB2.Location = New System.Drawing.Point(108, 2)
        Me.rb3SB2.Name = "rb3SB2"
        Me.rb3SB2.SetColor = System.Drawing.Color.Empty
        Me.rb3SB2.SetNoCheck = False
        Me.rb3SB2.SetReadOnly = False
        Me.rb3SB2.Size = New System.Drawing.Size(98, 15)
        Me.rb3SB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rb3SB2.TabIndex = 5
        Me.rb3SB2.Text = "4 sec"
        '
        'rb4SB2
        '
        Me.rb4SB2.CausesValidation = False
        Me.rb4SB2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rb4SB2.HiddenValue = Nothing
        Me.rb4SB2.Location = New System.Drawing.Point(108, 18)
        Me.rb4SB2.Name = "rb4SB2"
        Me.rb4SB2.SetColor = System.Drawing.Color.Empty
        Me.rb4SB2.SetNoCheck = False
        Me.rb4SB2.SetReadOnly = False
        Me.rb4SB2.Size = New System.Drawing.Size(98, 15)
        Me.rb4SB2.StatusColor = System.Drawing.SystemColors.Window
        Me.rb4SB2.TabIndex = 6
        Me.rb4SB2.Text = "2.3 min"
        '
        'lblXTimeSB2
        '
        Me.lblXTimeSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXTimeSB2.Location = New System.Drawing.Point(7, 19)
        Me.lblXTimeSB2.Name = "lblXTimeSB2"
        Me.lblXTimeSB2.Size = New System.Drawing.Size(121, 21)
        Me.lblXTimeSB2.TabIndex = 232
        Me.lblXTimeSB2.Text = "Deglitch Time"
        Me.lblXTimeSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXTimeSB2.valrevexDpArrayIndex = 1
        Me.lblXTimeSB2.valrevexDpName = "XTime"
        Me.lblXTimeSB2.valrevexGrpIndex = 5
        '
        'lblUpdateOnPollSB2
        '
        Me.lblUpdateOnPollSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateOnPollSB2.Location = New System.Drawing.Point(7, 44)
        Me.lblUpdateOnPollSB2.Name = "lblUpdateOnPollSB2"
        Me.lblUpdateOnPollSB2.Size = New System.Drawing.Size(121, 21)
        Me.lblUpdateOnPollSB2.TabIndex = 218
        Me.lblUpdateOnPollSB2.Text = "Updates"
        Me.lblUpdateOnPollSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUpdateOnPollSB2.valrevexDpArrayIndex = 1
        Me.lblUpdateOnPollSB2.valrevexDpName = "UpdateOnPoll"
        Me.lblUpdateOnPollSB2.valrevexGrpIndex = 5
        '
        'grbCctSetup2
        '
        Me.grbCctSetup2.Controls.Add(Me.LOSState4SB2)
        Me.grbCctSetup2.Controls.Add(Me.LOSState3SB2)
        Me.grbCctSetup2.Controls.Add(Me.LOSState2SB2)
        Me.grbCctSetup2.Controls.Add(Me.LOSState1SB2)
        Me.grbCctSetup2.Controls.Add(Me.lblLOSStateSB2)
        Me.grbCctSetup2.Controls.Add(Me.AlarmCct8)
        Me.grbCctSetup2.Controls.Add(Me.AlarmCct7)
        Me.grbCctSetup2.Controls.Add(Me.AlarmCct6)
        Me.grbCctSetup2.Controls.Add(Me.AlarmCct5)
        Me.grbCctSetup2.Controls.Add(Me.ForceInCct4SB2)
        Me.grbCctSetup2.Controls.Add(Me.ForceInCct2SB2)
        Me.grbCctSetup2.Controls.Add(Me.ForceInCct1SB2)
        Me.grbCctSetup2.Controls.Add(Me.CurrentOutput8)
        Me.grbCctSetup2.Controls.Add(Me.CurrentOutput7)
        Me.grbCctSetup2.Controls.Add(Me.CurrentOutput6)
        Me.grbCctSetup2.Controls.Add(Me.CurrentOutput5)
        Me.grbCctSetup2.Controls.Add(Me.lblCct8)
        Me.grbCctSetup2.Controls.Add(Me.CurrentInput8)
        Me.grbCctSetup2.Controls.Add(Me.lblCct7)
        Me.grbCctSetup2.Controls.Add(Me.CurrentInput7)
        Me.grbCctSetup2.Controls.Add(Me.lblCct6)
        Me.grbCctSetup2.Controls.Add(Me.CurrentInput6)
        Me.grbCctSetup2.Controls.Add(Me.lblCctSB2)
        Me.grbCctSetup2.Controls.Add(Me.lblCct5)
        Me.grbCctSetup2.Controls.Add(Me.CurrentInput5)
        Me.grbCctSetup2.Controls.Add(Me.lblAlarm2)
        Me.grbCctSetup2.Controls.Add(Me.lblCurrentOutput2)
        Me.grbCctSetup2.Controls.Add(Me.lblCurrentInput2)
        Me.grbCctSetup2.Controls.Add(Me.ForceOutCct1SB2)
        Me.grbCctSetup2.Controls.Add(Me.ForceOutCct4SB2)
        Me.grbCctSetup2.Controls.Add(Me.ForceOutCct2SB2)
        Me.grbCctSetup2.Controls.Add(Me.lblForce2)
        Me.grbCctSetup2.Controls.Add(Me.ForceInCct3SB2)
        Me.grbCctSetup2.Controls.Add(Me.ForceOutCct3SB2)
        Me.grbCctSetup2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCctSetup2.Location = New System.Drawing.Point(1, 158)
        Me.grbCctSetup2.Name = "grbCctSetup2"
        Me.grbCctSetup2.Size = New System.Drawing.Size(453, 148)
        Me.grbCctSetup2.TabIndex = 293
        Me.grbCctSetup2.TabStop = False
        Me.grbCctSetup2.Text = " Contact Circuits"
        Me.grbCctSetup2.Visible = False
        '
        'LOSState4SB2
        '
        Me.LOSState4SB2.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState4SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState4SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState4SB2.ForeColor = System.Drawing.Color.Black
        Me.LOSState4SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LOSState4SB2.ItemHeight = 13
        Me.LOSState4SB2.Location = New System.Drawing.Point(360, 120)
        Me.LOSState4SB2.MaxDropDownItems = 15
        Me.LOSState4SB2.Name = "LOSState4SB2"
        Me.LOSState4SB2.Size = New System.Drawing.Size(85, 21)
        Me.LOSState4SB2.TabIndex = 216
        Me.LOSState4SB2.valrevexDisableText = False
        Me.LOSState4SB2.valrevexDpAdditionalValue = Nothing
        Me.LOSState4SB2.valrevexDpArrayIndex = 1
        Me.LOSState4SB2.valrevexDpMax = 0
        Me.LOSState4SB2.valrevexDpMin = 0
        Me.LOSState4SB2.valrevexDpName = "LOSState4"
        Me.LOSState4SB2.valrevexGrpIndex = 5
        Me.LOSState4SB2.Visible = False
        '
        'LOSState3SB2
        '
        Me.LOSState3SB2.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState3SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState3SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState3SB2.ForeColor = System.Drawing.Color.Black
        Me.LOSState3SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LOSState3SB2.ItemHeight = 13
        Me.LOSState3SB2.Location = New System.Drawing.Point(272, 120)
        Me.LOSState3SB2.MaxDropDownItems = 15
        Me.LOSState3SB2.Name = "LOSState3SB2"
        Me.LOSState3SB2.Size = New System.Drawing.Size(85, 21)
        Me.LOSState3SB2.TabIndex = 215
        Me.LOSState3SB2.valrevexDisableText = False
        Me.LOSState3SB2.valrevexDpAdditionalValue = Nothing
        Me.LOSState3SB2.valrevexDpArrayIndex = 1
        Me.LOSState3SB2.valrevexDpMax = 0
        Me.LOSState3SB2.valrevexDpMin = 0
        Me.LOSState3SB2.valrevexDpName = "LOSState3"
        Me.LOSState3SB2.valrevexGrpIndex = 5
        Me.LOSState3SB2.Visible = False
        '
        'LOSState2SB2
        '
        Me.LOSState2SB2.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState2SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState2SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState2SB2.ForeColor = System.Drawing.Color.Black
        Me.LOSState2SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LOSState2SB2.ItemHeight = 13
        Me.LOSState2SB2.Location = New System.Drawing.Point(184, 120)
        Me.LOSState2SB2.MaxDropDownItems = 15
        Me.LOSState2SB2.Name = "LOSState2SB2"
        Me.LOSState2SB2.Size = New System.Drawing.Size(85, 21)
        Me.LOSState2SB2.TabIndex = 214
        Me.LOSState2SB2.valrevexDisableText = False
        Me.LOSState2SB2.valrevexDpAdditionalValue = Nothing
        Me.LOSState2SB2.valrevexDpArrayIndex = 1
        Me.LOSState2SB2.valrevexDpMax = 0
        Me.LOSState2SB2.valrevexDpMin = 0
        Me.LOSState2SB2.valrevexDpName = "LOSState2"
        Me.LOSState2SB2.valrevexGrpIndex = 5
        Me.LOSState2SB2.Visible = False
        '
        'LOSState1SB2
        '
        Me.LOSState1SB2.BackColor = System.Drawing.SystemColors.Window
        Me.LOSState1SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LOSState1SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LOSState1SB2.ForeColor = System.Drawing.Color.Black
        Me.LOSState1SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.LOSState1SB2.ItemHeight = 13
        Me.LOSState1SB2.Location = New System.Drawing.Point(96, 120)
        Me.LOSState1SB2.MaxDropDownItems = 15
        Me.LOSState1SB2.Name = "LOSState1SB2"
        Me.LOSState1SB2.Size = New System.Drawing.Size(85, 21)
        Me.LOSState1SB2.TabIndex = 213
        Me.LOSState1SB2.valrevexDisableText = False
        Me.LOSState1SB2.valrevexDpAdditionalValue = Nothing
        Me.LOSState1SB2.valrevexDpArrayIndex = 1
        Me.LOSState1SB2.valrevexDpMax = 0
        Me.LOSState1SB2.valrevexDpMin = 0
        Me.LOSState1SB2.valrevexDpName = "LOSState1"
        Me.LOSState1SB2.valrevexGrpIndex = 5
        Me.LOSState1SB2.Visible = False
        '
        'lblLOSStateSB2
        '
        Me.lblLOSStateSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSStateSB2.Location = New System.Drawing.Point(8, 120)
        Me.lblLOSStateSB2.Name = "lblLOSStateSB2"
        Me.lblLOSStateSB2.Size = New System.Drawing.Size(96, 21)
        Me.lblLOSStateSB2.TabIndex = 212
        Me.lblLOSStateSB2.Text = "LOS State"
        Me.lblLOSStateSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLOSStateSB2.valrevexDpName = "LOSState1"
        Me.lblLOSStateSB2.valrevexGrpIndex = 5
        Me.lblLOSStateSB2.Visible = False
        '
        'AlarmCct8
        '
        Me.AlarmCct8.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct8.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct8.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.AlarmCct8.ItemHeight = 13
        Me.AlarmCct8.Location = New System.Drawing.Point(360, 76)
        Me.AlarmCct8.MaxDropDownItems = 15
        Me.AlarmCct8.Name = "AlarmCct8"
        Me.AlarmCct8.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct8.TabIndex = 160
        Me.AlarmCct8.valrevexDisableText = False
        Me.AlarmCct8.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct8.valrevexDpArrayIndex = 1
        Me.AlarmCct8.valrevexDpMax = 0
        Me.AlarmCct8.valrevexDpMin = 0
        Me.AlarmCct8.valrevexDpName = "AlarmEnableCct4"
        Me.AlarmCct8.valrevexGrpIndex = 5
        '
        'AlarmCct7
        '
        Me.AlarmCct7.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct7.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct7.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.AlarmCct7.ItemHeight = 13
        Me.AlarmCct7.Location = New System.Drawing.Point(272, 76)
        Me.AlarmCct7.MaxDropDownItems = 15
        Me.AlarmCct7.Name = "AlarmCct7"
        Me.AlarmCct7.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct7.TabIndex = 159
        Me.AlarmCct7.valrevexDisableText = False
        Me.AlarmCct7.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct7.valrevexDpArrayIndex = 1
        Me.AlarmCct7.valrevexDpMax = 0
        Me.AlarmCct7.valrevexDpMin = 0
        Me.AlarmCct7.valrevexDpName = "AlarmEnableCct3"
        Me.AlarmCct7.valrevexGrpIndex = 5
        '
        'AlarmCct6
        '
        Me.AlarmCct6.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct6.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct6.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.AlarmCct6.ItemHeight = 13
        Me.AlarmCct6.Location = New System.Drawing.Point(184, 76)
        Me.AlarmCct6.MaxDropDownItems = 15
        Me.AlarmCct6.Name = "AlarmCct6"
        Me.AlarmCct6.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct6.TabIndex = 158
        Me.AlarmCct6.valrevexDisableText = False
        Me.AlarmCct6.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct6.valrevexDpArrayIndex = 1
        Me.AlarmCct6.valrevexDpMax = 0
        Me.AlarmCct6.valrevexDpMin = 0
        Me.AlarmCct6.valrevexDpName = "AlarmEnableCct2"
        Me.AlarmCct6.valrevexGrpIndex = 5
        '
        'AlarmCct5
        '
        Me.AlarmCct5.BackColor = System.Drawing.SystemColors.Window
        Me.AlarmCct5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AlarmCct5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmCct5.ForeColor = System.Drawing.Color.Black
        Me.AlarmCct5.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.AlarmCct5.ItemHeight = 13
        Me.AlarmCct5.Location = New System.Drawing.Point(96, 76)
        Me.AlarmCct5.MaxDropDownItems = 15
        Me.AlarmCct5.Name = "AlarmCct5"
        Me.AlarmCct5.Size = New System.Drawing.Size(85, 21)
        Me.AlarmCct5.TabIndex = 157
        Me.AlarmCct5.valrevexDisableText = False
        Me.AlarmCct5.valrevexDpAdditionalValue = Nothing
        Me.AlarmCct5.valrevexDpArrayIndex = 1
        Me.AlarmCct5.valrevexDpMax = 0
        Me.AlarmCct5.valrevexDpMin = 0
        Me.AlarmCct5.valrevexDpName = "AlarmEnableCct1"
        Me.AlarmCct5.valrevexGrpIndex = 5
        '
        'ForceInCct4SB2
        '
        Me.ForceInCct4SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct4SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct4SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct4SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct4SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceInCct4SB2.ItemHeight = 13
        Me.ForceInCct4SB2.Location = New System.Drawing.Point(360, 98)
        Me.ForceInCct4SB2.MaxDropDownItems = 15
        Me.ForceInCct4SB2.Name = "ForceInCct4SB2"
        Me.ForceInCct4SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct4SB2.TabIndex = 156
        Me.ForceInCct4SB2.valrevexDisableText = False
        Me.ForceInCct4SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct4SB2.valrevexDpArrayIndex = 1
        Me.ForceInCct4SB2.valrevexDpMax = 0
        Me.ForceInCct4SB2.valrevexDpMin = 0
        Me.ForceInCct4SB2.valrevexDpName = "ForceInCct4"
        Me.ForceInCct4SB2.valrevexGrpIndex = 5
        '
        'ForceInCct2SB2
        '
        Me.ForceInCct2SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct2SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct2SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct2SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct2SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceInCct2SB2.ItemHeight = 13
        Me.ForceInCct2SB2.Location = New System.Drawing.Point(184, 98)
        Me.ForceInCct2SB2.MaxDropDownItems = 15
        Me.ForceInCct2SB2.Name = "ForceInCct2SB2"
        Me.ForceInCct2SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct2SB2.TabIndex = 154
        Me.ForceInCct2SB2.valrevexDisableText = False
        Me.ForceInCct2SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct2SB2.valrevexDpArrayIndex = 1
        Me.ForceInCct2SB2.valrevexDpMax = 0
        Me.ForceInCct2SB2.valrevexDpMin = 0
        Me.ForceInCct2SB2.valrevexDpName = "ForceInCct2"
        Me.ForceInCct2SB2.valrevexGrpIndex = 5
        '
        'ForceInCct1SB2
        '
        Me.ForceInCct1SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceInCct1SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceInCct1SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceInCct1SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceInCct1SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceInCct1SB2.ItemHeight = 13
        Me.ForceInCct1SB2.Location = New System.Drawing.Point(96, 98)
        Me.ForceInCct1SB2.MaxDropDownItems = 15
        Me.ForceInCct1SB2.Name = "ForceInCct1SB2"
        Me.ForceInCct1SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceInCct1SB2.TabIndex = 153
        Me.ForceInCct1SB2.valrevexDisableText = False
        Me.ForceInCct1SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceInCct1SB2.valrevexDpArrayIndex = 1
        Me.ForceInCct1SB2.valrevexDpMax = 0
        Me.ForceInCct1SB2.valrevexDpMin = 0
        Me.ForceInCct1SB2.valrevexDpName = "ForceInCct1"
        Me.ForceInCct1SB2.valrevexGrpIndex = 5
        '
        'CurrentOutput8
        '
        Me.CurrentOutput8.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput8.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput8.Location = New System.Drawing.Point(360, 54)
        Me.CurrentOutput8.Name = "CurrentOutput8"
        Me.CurrentOutput8.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput8.TabIndex = 152
        Me.CurrentOutput8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput8.valrevexDisableBackColor = False
        Me.CurrentOutput8.valrevexDisableText = False
        Me.CurrentOutput8.valrevexDpArrayIndex = 1
        Me.CurrentOutput8.valrevexDpName = "CurrOutputCct4"
        Me.CurrentOutput8.valrevexGrpIndex = 5
        '
        'CurrentOutput7
        '
        Me.CurrentOutput7.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput7.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput7.Location = New System.Drawing.Point(272, 54)
        Me.CurrentOutput7.Name = "CurrentOutput7"
        Me.CurrentOutput7.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput7.TabIndex = 151
        Me.CurrentOutput7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput7.valrevexDisableBackColor = False
        Me.CurrentOutput7.valrevexDisableText = False
        Me.CurrentOutput7.valrevexDpArrayIndex = 1
        Me.CurrentOutput7.valrevexDpName = "CurrOutputCct3"
        Me.CurrentOutput7.valrevexGrpIndex = 5
        '
        'CurrentOutput6
        '
        Me.CurrentOutput6.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput6.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput6.Location = New System.Drawing.Point(184, 54)
        Me.CurrentOutput6.Name = "CurrentOutput6"
        Me.CurrentOutput6.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput6.TabIndex = 150
        Me.CurrentOutput6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput6.valrevexDisableBackColor = False
        Me.CurrentOutput6.valrevexDisableText = False
        Me.CurrentOutput6.valrevexDpArrayIndex = 1
        Me.CurrentOutput6.valrevexDpName = "CurrOutputCct2"
        Me.CurrentOutput6.valrevexGrpIndex = 5
        '
        'CurrentOutput5
        '
        Me.CurrentOutput5.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentOutput5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentOutput5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentOutput5.ForeColor = System.Drawing.Color.Black
        Me.CurrentOutput5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentOutput5.Location = New System.Drawing.Point(96, 54)
        Me.CurrentOutput5.Name = "CurrentOutput5"
        Me.CurrentOutput5.Size = New System.Drawing.Size(85, 21)
        Me.CurrentOutput5.TabIndex = 149
        Me.CurrentOutput5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentOutput5.valrevexDisableBackColor = False
        Me.CurrentOutput5.valrevexDisableText = False
        Me.CurrentOutput5.valrevexDpArrayIndex = 1
        Me.CurrentOutput5.valrevexDpName = "CurrOutputCct1"
        Me.CurrentOutput5.valrevexGrpIndex = 5
        '
        'lblCct8
        '
        Me.lblCct8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct8.Location = New System.Drawing.Point(360, 16)
        Me.lblCct8.Name = "lblCct8"
        Me.lblCct8.Size = New System.Drawing.Size(85, 16)
        Me.lblCct8.TabIndex = 148
        Me.lblCct8.Text = "8"
        Me.lblCct8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput8
        '
        Me.CurrentInput8.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput8.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput8.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput8.Location = New System.Drawing.Point(360, 32)
        Me.CurrentInput8.Name = "CurrentInput8"
        Me.CurrentInput8.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput8.TabIndex = 147
        Me.CurrentInput8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput8.valrevexDisableBackColor = False
        Me.CurrentInput8.valrevexDisableText = False
        Me.CurrentInput8.valrevexDpArrayIndex = 7
        Me.CurrentInput8.valrevexDpName = "CurrentInput"
        Me.CurrentInput8.valrevexGrpIndex = 5
        '
        'lblCct7
        '
        Me.lblCct7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct7.Location = New System.Drawing.Point(272, 16)
        Me.lblCct7.Name = "lblCct7"
        Me.lblCct7.Size = New System.Drawing.Size(85, 16)
        Me.lblCct7.TabIndex = 146
        Me.lblCct7.Text = "7"
        Me.lblCct7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput7
        '
        Me.CurrentInput7.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput7.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput7.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput7.Location = New System.Drawing.Point(272, 32)
        Me.CurrentInput7.Name = "CurrentInput7"
        Me.CurrentInput7.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput7.TabIndex = 145
        Me.CurrentInput7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput7.valrevexDisableBackColor = False
        Me.CurrentInput7.valrevexDisableText = False
        Me.CurrentInput7.valrevexDpArrayIndex = 6
        Me.CurrentInput7.valrevexDpName = "CurrentInput"
        Me.CurrentInput7.valrevexGrpIndex = 5
        '
        'lblCct6
        '
        Me.lblCct6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct6.Location = New System.Drawing.Point(184, 16)
        Me.lblCct6.Name = "lblCct6"
        Me.lblCct6.Size = New System.Drawing.Size(85, 16)
        Me.lblCct6.TabIndex = 144
        Me.lblCct6.Text = "6"
        Me.lblCct6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput6
        '
        Me.CurrentInput6.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput6.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput6.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput6.Location = New System.Drawing.Point(184, 32)
        Me.CurrentInput6.Name = "CurrentInput6"
        Me.CurrentInput6.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput6.TabIndex = 143
        Me.CurrentInput6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput6.valrevexDisableBackColor = False
        Me.CurrentInput6.valrevexDisableText = False
        Me.CurrentInput6.valrevexDpArrayIndex = 5
        Me.CurrentInput6.valrevexDpName = "CurrentInput"
        Me.CurrentInput6.valrevexGrpIndex = 5
        '
        'lblCctSB2
        '
        Me.lblCctSB2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCctSB2.Location = New System.Drawing.Point(7, 16)
        Me.lblCctSB2.Name = "lblCctSB2"
        Me.lblCctSB2.Size = New System.Drawing.Size(97, 16)
        Me.lblCctSB2.TabIndex = 142
        Me.lblCctSB2.Text = "Circuit #"
        Me.lblCctSB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCct5
        '
        Me.lblCct5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCct5.Location = New System.Drawing.Point(96, 16)
        Me.lblCct5.Name = "lblCct5"
        Me.lblCct5.Size = New System.Drawing.Size(85, 16)
        Me.lblCct5.TabIndex = 141
        Me.lblCct5.Text = "5"
        Me.lblCct5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentInput5
        '
        Me.CurrentInput5.BackColor = System.Drawing.SystemColors.Control
        Me.CurrentInput5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentInput5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentInput5.ForeColor = System.Drawing.Color.Black
        Me.CurrentInput5.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.CurrentInput5.Location = New System.Drawing.Point(96, 32)
        Me.CurrentInput5.Name = "CurrentInput5"
        Me.CurrentInput5.Size = New System.Drawing.Size(85, 21)
        Me.CurrentInput5.TabIndex = 82
        Me.CurrentInput5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CurrentInput5.valrevexDisableBackColor = False
        Me.CurrentInput5.valrevexDisableText = False
        Me.CurrentInput5.valrevexDpArrayIndex = 4
        Me.CurrentInput5.valrevexDpName = "CurrentInput"
        Me.CurrentInput5.valrevexGrpIndex = 5
        '
        'lblAlarm2
        '
        Me.lblAlarm2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarm2.Location = New System.Drawing.Point(7, 76)
        Me.lblAlarm2.Name = "lblAlarm2"
        Me.lblAlarm2.Size = New System.Drawing.Size(96, 21)
        Me.lblAlarm2.TabIndex = 73
        Me.lblAlarm2.Text = "Alarm"
        Me.lblAlarm2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlarm2.valrevexDpName = "AlarmEnableCct1"
        Me.lblAlarm2.valrevexGrpIndex = 5
        '
        'lblCurrentOutput2
        '
        Me.lblCurrentOutput2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentOutput2.Location = New System.Drawing.Point(7, 54)
        Me.lblCurrentOutput2.Name = "lblCurrentOutput2"
        Me.lblCurrentOutput2.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentOutput2.TabIndex = 72
        Me.lblCurrentOutput2.Text = "Unit Output"
        Me.lblCurrentOutput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentOutput2.valrevexDpArrayIndex = 1
        Me.lblCurrentOutput2.valrevexDpName = "CurrOutputCct1"
        Me.lblCurrentOutput2.valrevexGrpIndex = 5
        '
        'lblCurrentInput2
        '
        Me.lblCurrentInput2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentInput2.Location = New System.Drawing.Point(7, 32)
        Me.lblCurrentInput2.Name = "lblCurrentInput2"
        Me.lblCurrentInput2.Size = New System.Drawing.Size(96, 21)
        Me.lblCurrentInput2.TabIndex = 71
        Me.lblCurrentInput2.Text = "Unit Input"
        Me.lblCurrentInput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCurrentInput2.valrevexDpName = "CurrentInput"
        Me.lblCurrentInput2.valrevexGrpIndex = 5
        '
        'ForceOutCct1SB2
        '
        Me.ForceOutCct1SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct1SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct1SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct1SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct1SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct1SB2.ItemHeight = 13
        Me.ForceOutCct1SB2.Location = New System.Drawing.Point(96, 98)
        Me.ForceOutCct1SB2.MaxDropDownItems = 15
        Me.ForceOutCct1SB2.Name = "ForceOutCct1SB2"
        Me.ForceOutCct1SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct1SB2.TabIndex = 217
        Me.ForceOutCct1SB2.valrevexDisableText = False
        Me.ForceOutCct1SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct1SB2.valrevexDpArrayIndex = 1
        Me.ForceOutCct1SB2.valrevexDpMax = 0
        Me.ForceOutCct1SB2.valrevexDpMin = 0
        Me.ForceOutCct1SB2.valrevexDpName = "ForceOutCct1"
        Me.ForceOutCct1SB2.valrevexGrpIndex = 5
        '
        'ForceOutCct4SB2
        '
        Me.ForceOutCct4SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct4SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct4SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct4SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct4SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct4SB2.ItemHeight = 13
        Me.ForceOutCct4SB2.Location = New System.Drawing.Point(360, 98)
        Me.ForceOutCct4SB2.MaxDropDownItems = 15
        Me.ForceOutCct4SB2.Name = "ForceOutCct4SB2"
        Me.ForceOutCct4SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct4SB2.TabIndex = 220
        Me.ForceOutCct4SB2.valrevexDisableText = False
        Me.ForceOutCct4SB2.valrevexDpAdditionalValue = Nothing
        Me.ForceOutCct4SB2.valrevexDpArrayIndex = 1
        Me.ForceOutCct4SB2.valrevexDpMax = 0
        Me.ForceOutCct4SB2.valrevexDpMin = 0
        Me.ForceOutCct4SB2.valrevexDpName = "ForceOutCct4"
        Me.ForceOutCct4SB2.valrevexGrpIndex = 5
        '
        'ForceOutCct2SB2
        '
        Me.ForceOutCct2SB2.BackColor = System.Drawing.SystemColors.Window
        Me.ForceOutCct2SB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceOutCct2SB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceOutCct2SB2.ForeColor = System.Drawing.Color.Black
        Me.ForceOutCct2SB2.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceOutCct2SB2.ItemHeight = 13
        Me.ForceOutCct2SB2.Location = New System.Drawing.Point(184, 98)
        Me.ForceOutCct2SB2.MaxDropDownItems = 15
        Me.ForceOutCct2SB2.Name = "ForceOutCct2SB2"
        Me.ForceOutCct2SB2.Size = New System.Drawing.Size(85, 21)
        Me.ForceOutCct2SB2.TabIndex = 218
        Me.ForceOutCct2SB2.valrevexDisableText = False
        Me.ForceOutCct2SB2.valrevexDpAdditionalValue = Nothing
    End Sub

End Class
