Imports ValrevexControls

Partial Class SERV2S
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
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
    Friend WithEvents SentinelAlarm As valrevexLabel
    Friend WithEvents lblSentinelAlarm As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents VoltRef As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents LocalStatus As valrevexLabel
    Friend WithEvents lblVoltRef As valrevexHeader
    Friend WithEvents lblLocalStatus As valrevexHeader
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents NmsLeftPacketRate As valrevexLabel
    Friend WithEvents NmsLeftPBOC As valrevexLabel
    Friend WithEvents NmsLeftRcvErrors As valrevexLabel
    Friend WithEvents NmsLeftRcvPackets As valrevexLabel
    Friend WithEvents NmsLeftXmtPackets As valrevexLabel
    Friend WithEvents lblNmsPacketRate As valrevexHeader
    Friend WithEvents lblNmsPBOC As valrevexHeader
    Friend WithEvents lblNmsRcvErrors As valrevexHeader
    Friend WithEvents lblNmsRcvPackets As valrevexHeader
    Friend WithEvents lblNmsXmtPackets As valrevexHeader
    Friend WithEvents ShelfPower As valrevexLabel
    Friend WithEvents lblShelfPower As valrevexHeader
    Friend WithEvents ChanAlarmStatusRight As valrevexLabel
    Friend WithEvents JIFAlarmStatusRight As valrevexLabel
    Friend WithEvents JmuxAlarmStatusRight As valrevexLabel
    Friend WithEvents SyncAlarmStatusRight As valrevexLabel
    Friend WithEvents ChanAlarmStatusLeft As valrevexLabel
    Friend WithEvents JIFAlarmStatusLeft As valrevexLabel
    Friend WithEvents JmuxAlarmStatusLeft As valrevexLabel
    Friend WithEvents SyncAlarmStatusLeft As valrevexLabel
    Friend WithEvents lblSyncAlarmStatus As valrevexHeader
    Friend WithEvents lblJIFAlarmStatus As valrevexHeader
    Friend WithEvents lblChanAlarmStatus As valrevexHeader
    Friend WithEvents lblJmuxAlarmStatus As valrevexHeader
    Friend WithEvents OverheadAllocS As valrevexOverheadAllocS
    Friend WithEvents OpticRate As valrevexComboBox
    Friend WithEvents SentinelMode As valrevexComboBox
    Friend WithEvents lblOpticRate As valrevexHeader
    Friend WithEvents lblSentinelMode As valrevexHeader
    Friend WithEvents MaxHops As valrevexSpinBoxInt
    Friend WithEvents Ring As valrevexSpinBoxInt
    Friend WithEvents Node As valrevexSpinBoxInt
    Friend WithEvents lblNode As valrevexHeader
    Friend WithEvents lblMaxHops As valrevexHeader 'number node which we have to pass throught before reaching us
    Friend WithEvents lblRing As valrevexHeader
    Friend WithEvents SyncRight As valrevexCheckBox
    Friend WithEvents JmuxRight As valrevexCheckBox
    Friend WithEvents SyncLeft As valrevexCheckBox
    Friend WithEvents JmuxLeft As valrevexCheckBox
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents lblRightNode As System.Windows.Forms.Label
    Friend WithEvents lblLeftNode As System.Windows.Forms.Label
    Friend WithEvents AckButton As valrevexCheckBox
    Friend WithEvents lblBorder As System.Windows.Forms.Label
    Friend WithEvents SyncStatus As valrevexLabel
    Friend WithEvents lblSecurityConfig As valrevexHeader
    Friend WithEvents NodeNameSNMP As valrevexTextBox
    Friend WithEvents lblNodeNameSNMP As valrevexHeader
    Friend WithEvents grbInputContacts As System.Windows.Forms.GroupBox
    Friend WithEvents Alias1 As valrevexTextBox
    Friend WithEvents DeclaredState1 As valrevexLabel
    Friend WithEvents ExtInput1 As valrevexLabel
    Friend WithEvents lblInputContact1 As System.Windows.Forms.Label
    Friend WithEvents NMSAlert1 As valrevexCheckBox
    Friend WithEvents Invert1 As valrevexCheckBox
    Friend WithEvents lblInvert As valrevexHeader
    Friend WithEvents lblNMSAlert As valrevexHeader
    Friend WithEvents lblDeclaredState As valrevexHeader
    Friend WithEvents lblExtInput As valrevexHeader
    Friend WithEvents lblAlias As valrevexHeader
    Friend WithEvents NMSAlert4 As valrevexCheckBox
    Friend WithEvents Invert4 As valrevexCheckBox
    Friend WithEvents DeclaredState4 As valrevexLabel
    Friend WithEvents ExtInput4 As valrevexLabel
    Friend WithEvents lblInputContact4 As System.Windows.Forms.Label
End Class
