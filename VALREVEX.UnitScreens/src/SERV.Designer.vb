Partial Class SERV
    Inherits UnitBaseControl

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
    Friend WithEvents ModemLockout As valrevexLabel
    Friend WithEvents lblModemLockout As valrevexHeader
    Friend WithEvents VoltRef As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents SUAlarm As valrevexLabel
    Friend WithEvents lblVoltRef As valrevexHeader
    Friend WithEvents lblSUAlarm As valrevexHeader
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents PacketRate As valrevexLabel
    Friend WithEvents PBOC As valrevexLabel
    Friend WithEvents RcvErrors As valrevexLabel
    Friend WithEvents RcvPackets As valrevexLabel
    Friend WithEvents XmtPackets As valrevexLabel
    Friend WithEvents lblPacketRate As valrevexHeader
    Friend WithEvents lblPBOC As valrevexHeader
    Friend WithEvents lblRcvErrors As valrevexHeader
    Friend WithEvents lblRcvPackets As valrevexHeader
    Friend WithEvents lblXmtPackets As valrevexHeader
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
    Friend WithEvents OverheadAlloc As valrevexOverheadAlloc
    Friend WithEvents OpticRate As valrevexComboBox
    Friend WithEvents SentinelMode As valrevexComboBox
    Friend WithEvents lblOpticRate As valrevexHeader
    Friend WithEvents lblSentinelMode As valrevexHeader
    Friend WithEvents MaxHops As valrevexSpinBoxInt
    Friend WithEvents Ring As valrevexSpinBoxInt
    Friend WithEvents Node As valrevexSpinBoxInt
    Friend WithEvents lblNode As valrevexHeader
    Friend WithEvents lblMaxHops As valrevexHeader
    Friend WithEvents lblRing As valrevexHeader
    Friend WithEvents SyncRight As valrevexCheckBox
    Friend WithEvents JmuxRight As valrevexCheckBox
    Friend WithEvents SyncLeft As valrevexCheckBox
    Friend WithEvents JmuxLeft As valrevexCheckBox
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents lblRightNode As System.Windows.Forms.Label
    Friend WithEvents lblLeftNode As System.Windows.Forms.Label
    Friend WithEvents tabTbosIn As System.Windows.Forms.TabControl
    Friend WithEvents tabNetSetup As System.Windows.Forms.TabPage
    Friend WithEvents TabTbos As System.Windows.Forms.TabPage
    Friend WithEvents grbTbos As System.Windows.Forms.GroupBox
    Friend WithEvents grbNetworkSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblElement10 As System.Windows.Forms.Label
    Friend WithEvents lblElement11 As System.Windows.Forms.Label
    Friend WithEvents lblElement12 As System.Windows.Forms.Label
    Friend WithEvents lblElement13 As System.Windows.Forms.Label
    Friend WithEvents lblElement14 As System.Windows.Forms.Label
    Friend WithEvents lblElement15 As System.Windows.Forms.Label
    Friend WithEvents lblElement16 As System.Windows.Forms.Label
    Friend WithEvents lblElement09 As System.Windows.Forms.Label
    Friend WithEvents lblElement02 As System.Windows.Forms.Label
    Friend WithEvents lblElement03 As System.Windows.Forms.Label
    Friend WithEvents lblElement04 As System.Windows.Forms.Label
    Friend WithEvents lblElement05 As System.Windows.Forms.Label
    Friend WithEvents lblElement06 As System.Windows.Forms.Label
    Friend WithEvents lblElement07 As System.Windows.Forms.Label
    Friend WithEvents lblElement08 As System.Windows.Forms.Label
    Friend WithEvents lblElement01 As System.Windows.Forms.Label
    Friend WithEvents TbosRate As valrevexComboBox
    Friend WithEvents lblTbosRate As valrevexHeader
    Friend WithEvents lblElement1 As System.Windows.Forms.Label
    Friend WithEvents lblTbosNode2 As valrevexHeader
    Friend WithEvents lblTbosRing2 As valrevexHeader
    Friend WithEvents TbosRing7 As valrevexSpinBoxInt
    Friend WithEvents TbosRing6 As valrevexSpinBoxInt
    Friend WithEvents TbosRing5 As valrevexSpinBoxInt
End Class
