Partial Public Class VIDEO_O
  Inherits UnitBaseControl
#Region "InitializeComponent"

  <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
    '
    'PeriodSBCio4
    '
    Me.PeriodSBCio4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PeriodSBCio4.ForeColor = System.Drawing.Color.Black
    Me.PeriodSBCio4.FormatToType = valrevexLabel.FormatType.None
    Me.PeriodSBCio4.Location = New System.Drawing.Point(96, 62)
    Me.PeriodSBCio4.Name = "PeriodSBCio4"
    Me.PeriodSBCio4.Size = New System.Drawing.Size(100, 21)
    Me.PeriodSBCio4.TabIndex = 213
    Me.PeriodSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.PeriodSBCio4.valrevexDisableBackColor = False
    Me.PeriodSBCio4.valrevexDisableText = False
    Me.PeriodSBCio4.valrevexDpArrayIndex = 5
    Me.PeriodSBCio4.valrevexDpName = "Period"
    Me.PeriodSBCio4.valrevexGrpIndex = 4
    '
    'lblPeriodSBCio4
    '
    Me.lblPeriodSBCio4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPeriodSBCio4.Location = New System.Drawing.Point(8, 62)
    Me.lblPeriodSBCio4.Name = "lblPeriodSBCio4"
    Me.lblPeriodSBCio4.Size = New System.Drawing.Size(121, 21)
    Me.lblPeriodSBCio4.TabIndex = 68
    Me.lblPeriodSBCio4.Text = "Period"
    Me.lblPeriodSBCio4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblPeriodSBCio4.valrevexDpArrayIndex = 3
    Me.lblPeriodSBCio4.valrevexDpName = "Period"
    Me.lblPeriodSBCio4.valrevexGrpIndex = 4
    '
    'LosDelaySB4
    '
    Me.LosDelaySB4.BackColor = System.Drawing.SystemColors.Window
    Me.LosDelaySB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.LosDelaySB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LosDelaySB4.ForeColor = System.Drawing.Color.Black
    Me.LosDelaySB4.FormatToType = valrevexComboBox.FormatType.None
    Me.LosDelaySB4.ItemHeight = 13
    Me.LosDelaySB4.Location = New System.Drawing.Point(328, 40)
    Me.LosDelaySB4.MaxDropDownItems = 15
    Me.LosDelaySB4.Name = "LosDelaySB4"
    Me.LosDelaySB4.Size = New System.Drawing.Size(100, 21)
    Me.LosDelaySB4.TabIndex = 288
    Me.LosDelaySB4.valrevexDisableText = False
    Me.LosDelaySB4.valrevexDpAdditionalValue = Nothing
    Me.LosDelaySB4.valrevexDpArrayIndex = 3
    Me.LosDelaySB4.valrevexDpMax = 0
    Me.LosDelaySB4.valrevexDpMin = 0
    Me.LosDelaySB4.valrevexDpName = "LosDelay"
    Me.LosDelaySB4.valrevexGrpIndex = 5
    '
    'lblLosDelaySB4
    '
    Me.lblLosDelaySB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblLosDelaySB4.Location = New System.Drawing.Point(248, 40)
    Me.lblLosDelaySB4.Name = "lblLosDelaySB4"
    Me.lblLosDelaySB4.Size = New System.Drawing.Size(96, 21)
    Me.lblLosDelaySB4.TabIndex = 69
    Me.lblLosDelaySB4.Text = "LOS @"
    Me.lblLosDelaySB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblLosDelaySB4.valrevexDpArrayIndex = 3
    Me.lblLosDelaySB4.valrevexDpName = "LosDelay"
    Me.lblLosDelaySB4.valrevexGrpIndex = 5
    '
    'LOSAlertSB4
    '
    Me.LOSAlertSB4.BackColor = System.Drawing.SystemColors.Control
    Me.LOSAlertSB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.LOSAlertSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LOSAlertSB4.ForeColor = System.Drawing.Color.Black
    Me.LOSAlertSB4.FormatToType = valrevexLabel.FormatType.None
    Me.LOSAlertSB4.Location = New System.Drawing.Point(328, 16)
    Me.LOSAlertSB4.Name = "LOSAlertSB4"
    Me.LOSAlertSB4.Size = New System.Drawing.Size(100, 21)
    Me.LOSAlertSB4.TabIndex = 287
    Me.LOSAlertSB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.LOSAlertSB4.valrevexDisableBackColor = False
    Me.LOSAlertSB4.valrevexDisableText = False
    Me.LOSAlertSB4.valrevexDpArrayIndex = 3
    Me.LOSAlertSB4.valrevexDpName = "LOSAlert"
    Me.LOSAlertSB4.valrevexGrpIndex = 5
    '
    'lblLOSAlertSB4
    '
    Me.lblLOSAlertSB4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblLOSAlertSB4.Location = New System.Drawing.Point(248, 16)
    Me.lblLOSAlertSB4.Name = "lblLOSAlertSB4"
    Me.lblLOSAlertSB4.Size = New System.Drawing.Size(88, 21)
    Me.lblLOSAlertSB4.TabIndex = 286
    Me.lblLOSAlertSB4.Text = "LOS Status"
    Me.lblLOSAlertSB4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblLOSAlertSB4.valrevexDpArrayIndex = 3
    Me.lblLOSAlertSB4.valrevexDpName = "LOSAlert"
    Me.lblLOSAlertSB4.valrevexGrpIndex = 5
    '
    'grbUpdatePeriodSB1
    '
    Me.grbUpdatePeriodSB1.Controls.Add(Me.pUpdatePeriodSB1)
    Me.grbUpdatePeriodSB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbUpdatePeriodSB1.Location = New System.Drawing.Point(224, 64)
    Me.grbUpdatePeriodSB1.Name = "grbUpdatePeriodSB1"
    Me.grbUpdatePeriodSB1.Size = New System.Drawing.Size(224, 46)
    Me.grbUpdatePeriodSB1.TabIndex = 288
    Me.grbUpdatePeriodSB1.TabStop = False
    Me.grbUpdatePeriodSB1.Visible = False
    '
    'grbUpdatePeriodSB2
    '
    Me.grbUpdatePeriodSB2.Controls.Add(Me.pUpdatePeriodSB2)
    Me.grbUpdatePeriodSB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbUpdatePeriodSB2.Location = New System.Drawing.Point(224, 64)
    Me.grbUpdatePeriodSB2.Name = "grbUpdatePeriodSB2"
    Me.grbUpdatePeriodSB2.Size = New System.Drawing.Size(224, 46)
    Me.grbUpdatePeriodSB2.TabIndex = 289
    Me.grbUpdatePeriodSB2.TabStop = False
    Me.grbUpdatePeriodSB2.Visible = False
    '
    'grbUpdatePeriodSB3
    '
    Me.grbUpdatePeriodSB3.Controls.Add(Me.pUpdatePeriodSB3)
    Me.grbUpdatePeriodSB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbUpdatePeriodSB3.Location = New System.Drawing.Point(224, 64)
    Me.grbUpdatePeriodSB3.Name = "grbUpdatePeriodSB3"
    Me.grbUpdatePeriodSB3.Size = New System.Drawing.Size(224, 46)
    Me.grbUpdatePeriodSB3.TabIndex = 290
    Me.grbUpdatePeriodSB3.TabStop = False
    Me.grbUpdatePeriodSB3.Visible = False
    '
    'grbUpdatePeriodSB4
    '
    Me.grbUpdatePeriodSB4.Controls.Add(Me.pUpdatePeriodSB4)
    Me.grbUpdatePeriodSB4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grbUpdatePeriodSB4.Location = New System.Drawing.Point(224, 64)
    Me.grbUpdatePeriodSB4.Name = "grbUpdatePeriodSB4"
    Me.grbUpdatePeriodSB4.Size = New System.Drawing.Size(224, 46)
    Me.grbUpdatePeriodSB4.TabIndex = 290
    Me.grbUpdatePeriodSB4.TabStop = False
    Me.grbUpdatePeriodSB4.Visible = False
    '
    'VIDEO_O
    '
    Me.Controls.Add(Me.MainTabControl)
    Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Name = "VIDEO_O"
    Me.Size = New System.Drawing.Size(500, 480)
    Me.Controls.SetChildIndex(Me.MainTabControl, 0)
    Me.Controls.SetChildIndex(Me.lblUnitName, 0)
    Me.Controls.SetChildIndex(Me.lblHelp, 0)
    Me.MainTabControl.ResumeLayout(False)
    Me.tpMain1.ResumeLayout(False)
    Me.grbVideoSource.ResumeLayout(False)
    Me.grbBasicSetup.ResumeLayout(False)
    CType(Me.LocalVNA, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbVideoMode.ResumeLayout(False)
    Me.pVideoMode.ResumeLayout(False)
    Me.grbVideoSignal.ResumeLayout(False)
    Me.pVideoSignal.ResumeLayout(False)
    Me.grbVNA.ResumeLayout(False)
    CType(Me.FarVNANow, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FarVNAboot, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbVideoQuality.ResumeLayout(False)
    Me.grbVideoOutputs.ResumeLayout(False)
    Me.grpAddress.ResumeLayout(False)
    CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbUnitID.ResumeLayout(False)
    Me.tpMain2.ResumeLayout(False)
    Me.grbVport.ResumeLayout(False)
    Me.grbVideoAlarms.ResumeLayout(False)
    Me.grbVideoInput.ResumeLayout(False)
    Me.grbVideoBitStream.ResumeLayout(False)
    Me.grbUnitMonitor.ResumeLayout(False)
    Me.tpAudio.ResumeLayout(False)
    Me.grbAudioStatus.ResumeLayout(False)
    Me.grbAudioQuality.ResumeLayout(False)
    Me.grbRcvAudioPackets.ResumeLayout(False)
    Me.grbFarendAgsStatus.ResumeLayout(False)
    Me.tpMB.ResumeLayout(False)
    Me.tcMB.ResumeLayout(False)
    Me.tpBasicSetupMB.ResumeLayout(False)
    Me.grbBasicSetupMB1.ResumeLayout(False)
    Me.AssignedModeTypeMB1.ResumeLayout(False)
    Me.pAssignedModeTypeMB1.ResumeLayout(False)
    CType(Me.FarVnaNumMB1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FarVnaMultMB1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbEchoMB1.ResumeLayout(False)
    CType(Me.EchoGroupMB1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbDynamicMB1.ResumeLayout(False)
    CType(Me.ESC1MB1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ESC2MB1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbBasicSetupMB2.ResumeLayout(False)
    Me.AssignedModeTypeMB2.ResumeLayout(False)
    Me.pAssignedModeTypeMB2.ResumeLayout(False)
    CType(Me.FarVnaNumMB2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FarVnaMultMB2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbEchoMB2.ResumeLayout(False)
    CType(Me.EchoGroupMB2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbDynamicMB2.ResumeLayout(False)
    CType(Me.ESC1MB2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ESC2MB2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tpDataPortsMB.ResumeLayout(False)
    Me.grbDataPortsMB.ResumeLayout(False)
    Me.tpSB.ResumeLayout(False)
    Me.tcSB.ResumeLayout(False)
    Me.tpBasicSetupSB.ResumeLayout(False)
    Me.grbBasicSetupSB1.ResumeLayout(False)
    Me.AssignedModeTypeSB1.ResumeLayout(False)
    Me.pAssignedModeTypeSB1.ResumeLayout(False)
    CType(Me.FarVnaNumSB1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FarVnaMultSB1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbEchoSB1.ResumeLayout(False)
    CType(Me.EchoGroupSB1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbDynamicSB1.ResumeLayout(False)
    CType(Me.ESC1SB1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ESC2SB1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbBasicSetupSB2.ResumeLayout(False)
    Me.AssignedModeTypeSB2.ResumeLayout(False)
    Me.pAssignedModeTypeSB2.ResumeLayout(False)
    CType(Me.FarVnaNumSB2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FarVnaMultSB2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbEchoSB2.ResumeLayout(False)
    CType(Me.EchoGroupSB2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbDynamicSB2.ResumeLayout(False)
    CType(Me.ESC1SB2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ESC2SB2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbBasicSetupSB3.ResumeLayout(False)
    Me.AssignedModeTypeSB3.ResumeLayout(False)
    Me.pAssignedModeTypeSB3.ResumeLayout(False)
    CType(Me.FarVnaNumSB3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FarVnaMultSB3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbEchoSB3.ResumeLayout(False)
    CType(Me.EchoGroupSB3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbDynamicSB3.ResumeLayout(False)
    CType(Me.ESC1SB3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ESC2SB3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbBasicSetupSB4.ResumeLayout(False)
    Me.AssignedModeTypeSB4.ResumeLayout(False)
    Me.pAssignedModeTypeSB4.ResumeLayout(False)
    CType(Me.FarVnaNumSB4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FarVnaMultSB4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbEchoSB4.ResumeLayout(False)
    CType(Me.EchoGroupSB4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grbDynamicSB4.ResumeLayout(False)
    CType(Me.ESC1SB4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ESC2SB4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tpDataPortsSB.ResumeLayout(False)
    Me.grbDataPortsSB.ResumeLayout(False)
    CType(Me.HoldTimeSB1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.HoldTimeSB2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.HoldTimeSB3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.HoldTimeSB4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tpCioSB.ResumeLayout(False)
    Me.tcCIO.ResumeLayout(False)
    Me.tpCIOSB1.ResumeLayout(False)
    Me.grbDeglitchSetup1.ResumeLayout(False)
    Me.pUpdatePeriodSB1.ResumeLayout(False)
    Me.grbInterfaceSB1.ResumeLayout(False)
    Me.grbCctSetup1.ResumeLayout(False)
    Me.grbSBPacketStatus1.ResumeLayout(False)
    Me.tpCIOSB2.ResumeLayout(False)
    Me.grbDeglitchSetup2.ResumeLayout(False)
    Me.pUpdatePeriodSB2.ResumeLayout(False)
    Me.grbCctSetup2.ResumeLayout(False)
    Me.grbInterfaceSB2.ResumeLayout(False)
    Me.grbSBPacketStatus2.ResumeLayout(False)
    Me.tpCIOSB3.ResumeLayout(False)
    Me.grbDeglitchSetup3.ResumeLayout(False)
    Me.pUpdatePeriodSB3.ResumeLayout(False)
    Me.grbCctSetup3.ResumeLayout(False)
    Me.grbInterfaceSB3.ResumeLayout(False)
    Me.grbSBPacketStatus3.ResumeLayout(False)
    Me.tpCIOSB4.ResumeLayout(False)
    Me.grbDeglitchSetup4.ResumeLayout(False)
    Me.pUpdatePeriodSB4.ResumeLayout(False)
    Me.grbCctSetup4.ResumeLayout(False)
    Me.grbInterfaceSB4.ResumeLayout(False)
    Me.grbSBPacketStatus4.ResumeLayout(False)
    Me.grbUpdatePeriodSB1.ResumeLayout(False)
    Me.grbUpdatePeriodSB2.ResumeLayout(False)
    Me.grbUpdatePeriodSB3.ResumeLayout(False)
    Me.grbUpdatePeriodSB4.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

#End Region

End Class
