Partial Public Class VIDEO_I
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()

        '
        'PeriodSBCio4
        '
        Me.PeriodSBCio4.formatToType = valrevexLabel.FormatType.None
        Me.PeriodSBCio4.Location = New System.Drawing.Point(144, 56)
        ' a valrevexLabel, as PeriodSBCio1-3, has no Maximum/Minimum/Value:
        'Me.PeriodSBCio4.Maximum = CType(2000, Long)
        'Me.PeriodSBCio4.Minimum = CType(1, Long)
        Me.PeriodSBCio4.Name = "PeriodSBCio4"
        Me.PeriodSBCio4.Size = New System.Drawing.Size(76, 21)
        Me.PeriodSBCio4.TabIndex = 69
        Me.PeriodSBCio4.Text = "50"
        'Me.PeriodSBCio4.Value = CType(1, Long)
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
        'VIDEO_I
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "VIDEO_I"
        Me.Size = New System.Drawing.Size(500, 486)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.tpMain1.ResumeLayout(False)
        Me.grbVideoSource.ResumeLayout(False)
        Me.grbBasicSetup.ResumeLayout(False)
        CType(Me.LocalVNA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbVideoMode.ResumeLayout(False)
        ' valrevexRadioGroupBox is a Panel, not ISupportInitialize (no BeginInit is called for it either):
        'CType(Me.pVideoMode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pVideoMode.ResumeLayout(False)
        Me.grbVideoSignal.ResumeLayout(False)
        'CType(Me.pVideoSignal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pVideoSignal.ResumeLayout(False)
        Me.grbVideoQuality.ResumeLayout(False)
        Me.grbVideoOutputs.ResumeLayout(False)
        Me.grbUnitLocation.ResumeLayout(False)
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbUnitID.ResumeLayout(False)
        Me.grbLine1.ResumeLayout(False)
        Me.grbLine2.ResumeLayout(False)
        Me.tpMain2.ResumeLayout(False)
        Me.grbVideoAlarms.ResumeLayout(False)
        Me.grbVideoInput.ResumeLayout(False)
        Me.grbMotion.ResumeLayout(False)
        CType(Me.MotionThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MotionMessageDestType.ResumeLayout(False)
        'CType(Me.pMotionMessageDestType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pMotionMessageDestType.ResumeLayout(False)
        CType(Me.MotionMessageVnaNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotionMessageVnaBrdc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbVport.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.tpAudio.ResumeLayout(False)
        Me.grbAudioMode.ResumeLayout(False)
        Me.grbAudioQuality.ResumeLayout(False)
        Me.grbAgcStatus.ResumeLayout(False)
        Me.grbXmtAudioPackets.ResumeLayout(False)
        Me.tpMB.ResumeLayout(False)
        Me.tcMB.ResumeLayout(False)
        Me.tpBasicSetupMB.ResumeLayout(False)
        Me.grbBasicSetupMB1.ResumeLayout(False)
        Me.AssignedModeTypeMB1.ResumeLayout(False)
        'CType(Me.pAssignedModeTypeMB1, System.ComponentModel.ISupportInitialize).EndInit()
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
        'CType(Me.pAssignedModeTypeMB2, System.ComponentModel.ISupportInitialize).EndInit()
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
        'CType(Me.pAssignedModeTypeSB1, System.ComponentModel.ISupportInitialize).EndInit()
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
        'CType(Me.pAssignedModeTypeSB2, System.ComponentModel.ISupportInitialize).EndInit()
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
        'CType(Me.pAssignedModeTypeSB3, System.ComponentModel.ISupportInitialize).EndInit()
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
        'CType(Me.pAssignedModeTypeSB4, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.grbUpdatePeriodSB1.ResumeLayout(False)
        Me.pUpdatePeriodSB1.ResumeLayout(False)
        Me.grbInterfaceSB1.ResumeLayout(False)
        Me.grbCctSetup1.ResumeLayout(False)
        Me.grbSBPacketStatus1.ResumeLayout(False)
        Me.tpCIOSB2.ResumeLayout(False)
        Me.grbDeglitchSetup2.ResumeLayout(False)
        Me.grbUpdatePeriodSB2.ResumeLayout(False)
        Me.pUpdatePeriodSB2.ResumeLayout(False)
        Me.grbCctSetup2.ResumeLayout(False)
        Me.grbInterfaceSB2.ResumeLayout(False)
        Me.grbSBPacketStatus2.ResumeLayout(False)
        Me.tpCIOSB3.ResumeLayout(False)
        Me.grbDeglitchSetup3.ResumeLayout(False)
        Me.grbUpdatePeriodSB3.ResumeLayout(False)
        Me.pUpdatePeriodSB3.ResumeLayout(False)
        Me.grbCctSetup3.ResumeLayout(False)
        Me.grbInterfaceSB3.ResumeLayout(False)
        Me.grbSBPacketStatus3.ResumeLayout(False)
        Me.tpCIOSB4.ResumeLayout(False)
        Me.grbDeglitchSetup4.ResumeLayout(False)
        Me.grbUpdatePeriodSB4.ResumeLayout(False)
        Me.pUpdatePeriodSB4.ResumeLayout(False)
        Me.grbCctSetup4.ResumeLayout(False)
        Me.grbInterfaceSB4.ResumeLayout(False)
        Me.grbSBPacketStatus4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
