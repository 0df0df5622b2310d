Partial Class SERV2
    Inherits UnitBaseControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents TabStatus As System.Windows.Forms.TabPage
    Friend WithEvents grbStatusServiceUnit As System.Windows.Forms.GroupBox
    Friend WithEvents grbStatusNode As System.Windows.Forms.GroupBox
    Friend WithEvents grbStatusNMS As System.Windows.Forms.GroupBox
    Friend WithEvents grbSetupOverhead As System.Windows.Forms.GroupBox
    Friend WithEvents grbSetupNode As System.Windows.Forms.GroupBox
    Friend WithEvents grbSetupServiceUnit As System.Windows.Forms.GroupBox
    Friend WithEvents TabSetup As System.Windows.Forms.TabPage
    Friend WithEvents SentinelAlarm As ValrevexControls.valrevexLabel
    Friend WithEvents lblSentinelAlarm As ValrevexControls.valrevexHeader
    Friend WithEvents lblUnitStatus As ValrevexControls.valrevexHeader
    Friend WithEvents VoltRef As ValrevexControls.valrevexLabel
    Friend WithEvents UnitTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents LocalStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblVoltRef As ValrevexControls.valrevexHeader
    Friend WithEvents lblLocalStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblUnitTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents PacketRate As ValrevexControls.valrevexLabel
    Friend WithEvents PBOC As ValrevexControls.valrevexLabel
    Friend WithEvents RcvErrors As ValrevexControls.valrevexLabel
    Friend WithEvents RcvPackets As ValrevexControls.valrevexLabel
    Friend WithEvents XmtPackets As ValrevexControls.valrevexLabel
    Friend WithEvents lblPacketRate As ValrevexControls.valrevexHeader
    Friend WithEvents lblPBOC As ValrevexControls.valrevexHeader
    Friend WithEvents lblRcvErrors As ValrevexControls.valrevexHeader
    Friend WithEvents lblRcvPackets As ValrevexControls.valrevexHeader
    Friend WithEvents lblXmtPackets As ValrevexControls.valrevexHeader
    Friend WithEvents ShelfPower As ValrevexControls.valrevexLabel
    Friend WithEvents lblShelfPower As ValrevexControls.valrevexHeader
    Friend WithEvents ChanAlarmStatusRight As ValrevexControls.valrevexLabel
    Friend WithEvents JIFAlarmStatusRight As ValrevexControls.valrevexLabel
    Friend WithEvents JmuxAlarmStatusRight As ValrevexControls.valrevexLabel
    Friend WithEvents SyncAlarmStatusRight As ValrevexControls.valrevexLabel
    Friend WithEvents ChanAlarmStatusLeft As ValrevexControls.valrevexLabel
    Friend WithEvents JIFAlarmStatusLeft As ValrevexControls.valrevexLabel
    Friend WithEvents JmuxAlarmStatusLeft As ValrevexControls.valrevexLabel
    Friend WithEvents SyncAlarmStatusLeft As ValrevexControls.valrevexLabel
    Friend WithEvents lblSyncAlarmStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblJIFAlarmStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblChanAlarmStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblJmuxAlarmStatus As ValrevexControls.valrevexHeader
    Friend WithEvents OverheadAlloc As ValrevexControls.valrevexOverheadAlloc
    Friend WithEvents OpticRate As ValrevexControls.valrevexComboBox
    Friend WithEvents SentinelMode As ValrevexControls.valrevexComboBox
    Friend WithEvents lblOpticRate As ValrevexControls.valrevexHeader
    Friend WithEvents lblSentinelMode As ValrevexControls.valrevexHeader
    Friend WithEvents MaxHops As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents Ring As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents Node As ValrevexControls.valrevexSpinBoxInt
    Friend WithEvents lblNode As ValrevexControls.valrevexHeader
    Friend WithEvents lblMaxHops As ValrevexControls.valrevexHeader
    Friend WithEvents lblRing As ValrevexControls.valrevexHeader
    Friend WithEvents SyncRight As ValrevexControls.valrevexCheckBox
    Friend WithEvents JmuxRight As ValrevexControls.valrevexCheckBox
    Friend WithEvents SyncLeft As ValrevexControls.valrevexCheckBox
    Friend WithEvents JmuxLeft As ValrevexControls.valrevexCheckBox
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents lblRightNode As System.Windows.Forms.Label
    Friend WithEvents lblLeftNode As System.Windows.Forms.Label
    Friend WithEvents AckButton As ValrevexControls.valrevexCheckBox
    Friend WithEvents lblBorder As System.Windows.Forms.Label
    Friend WithEvents RearEtherPortIP As ValrevexControls.valrevexLabel
    Friend WithEvents FrontEtherPortIP As ValrevexControls.valrevexLabel
    Friend WithEvents lblRearEtherPortIP As ValrevexControls.valrevexHeader
    Friend WithEvents blbFrontEtherPortIP As ValrevexControls.valrevexHeader
    Friend WithEvents NodeNameSNMP As ValrevexControls.valrevexTextBox
    Friend WithEvents lblNodeNameSNMP As ValrevexControls.valrevexHeader
    Friend WithEvents grbInputContacts As System.Windows.Forms.GroupBox
    Friend WithEvents Alias1 As ValrevexControls.valrevexTextBox
    Friend WithEvents DeclaredState1 As ValrevexControls.valrevexLabel
    Friend WithEvents ExtInput1 As ValrevexControls.valrevexLabel
    Friend WithEvents lblInputContact1 As System.Windows.Forms.Label
    Friend WithEvents NMSAlert1 As ValrevexControls.valrevexCheckBox
    Friend WithEvents Invert1 As ValrevexControls.valrevexCheckBox
    Friend WithEvents lblInvert As ValrevexControls.valrevexHeader
    Friend WithEvents lblNMSAlert As ValrevexControls.valrevexHeader
    Friend WithEvents lblDeclaredState As ValrevexControls.valrevexHeader
    Friend WithEvents lblExtInput As ValrevexControls.valrevexHeader
    Friend WithEvents lblAlias As ValrevexControls.valrevexHeader
    Friend WithEvents NMSAlert4 As ValrevexControls.valrevexCheckBox
    Friend WithEvents Invert4 As ValrevexControls.valrevexCheckBox
    Friend WithEvents DeclaredState4 As ValrevexControls.valrevexLabel
    Friend WithEvents ExtInput4 As ValrevexControls.valrevexLabel
    Friend WithEvents lblInputContact4 As System.Windows.Forms.Label
    Friend WithEvents Alias4 As ValrevexControls.valrevexTextBox
    Friend WithEvents NMSAlert3 As ValrevexControls.valrevexCheckBox
    Friend WithEvents Invert3 As ValrevexControls.valrevexCheckBox
End Class
