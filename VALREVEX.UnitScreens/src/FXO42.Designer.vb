Partial Class FXO42
  Inherits UnitBaseControl

  'UserControl overrides dispose to clean up the component list.
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
  Friend WithEvents lblSlot As valrevexHeader
  Friend WithEvents lblShelf As valrevexHeader
  Friend WithEvents lblRack As valrevexHeader
  Friend WithEvents grbSignalMonitor As System.Windows.Forms.GroupBox
  Friend WithEvents Rack As valrevexSpinBoxInt
  Friend WithEvents Slot As valrevexSpinBoxInt
  Friend WithEvents Shelf As valrevexSpinBoxInt
  Friend WithEvents UnitTemperature As valrevexLabel
  Friend WithEvents lblUnitTemperature As valrevexHeader
  Friend WithEvents lblUnitStatus As valrevexHeader
  Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
  Friend WithEvents Line1 As System.Windows.Forms.TabPage
  Friend WithEvents Line2 As System.Windows.Forms.TabPage
  Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
  Friend WithEvents grbSignalSetup As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents XmtSigStatusA As valrevexLabel
  Friend WithEvents RcvSigStatusA As valrevexLabel
  Friend WithEvents ChannelA As valrevexComboBox
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents XmtSigStatusB As valrevexLabel
  Friend WithEvents RcvSigStatusB As valrevexLabel
  Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
  Friend WithEvents XmtTestSigB As valrevexComboBox
  Friend WithEvents RcvTestSigB As valrevexComboBox
  Friend WithEvents AccessB As valrevexComboBox
  Friend WithEvents LoopbackB As valrevexComboBox
  Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
  Friend WithEvents ChannelB As valrevexComboBox
  Friend WithEvents SignalingModeA As valrevexComboBox
  Friend WithEvents SignalingModeB As valrevexComboBox
  Friend WithEvents CommonPanel As System.Windows.Forms.Panel
  Friend WithEvents UnitStatus As valrevexLabel
  Friend WithEvents lblXmtSigStatusA As valrevexHeader
  Friend WithEvents lblRcvSigStatusA As valrevexHeader
  Friend WithEvents lblChannelA As valrevexHeader
  Friend WithEvents lblXmtSigStatusB As valrevexHeader
  Friend WithEvents lblRcvSigStatusB As valrevexHeader
  Friend WithEvents lblXmtTestSigB As valrevexHeader
  Friend WithEvents lblRcvTestSigB As valrevexHeader
  Friend WithEvents lblAccessB As valrevexHeader
  Friend WithEvents lblLoopbackB As valrevexHeader
  Friend WithEvents lblSignalingModeB As valrevexHeader
  Friend WithEvents lblChannelB As valrevexHeader
  Friend WithEvents grbTestSetup As System.Windows.Forms.GroupBox
  Friend WithEvents XmtTestSigA As valrevexComboBox
  Friend WithEvents lblXmtTestSigA As valrevexHeader
  Friend WithEvents RcvTestSigA As valrevexComboBox
  Friend WithEvents lblRcvTestSigA As valrevexHeader
  Friend WithEvents AccessA As valrevexComboBox
  Friend WithEvents LoopbackA As valrevexComboBox
  Friend WithEvents lblAccessA As valrevexHeader
  Friend WithEvents lblLoopbackA As valrevexHeader
  Friend WithEvents grbVFSetup As System.Windows.Forms.GroupBox
  Friend WithEvents ImpedanceA As valrevexComboBox
  Friend WithEvents lblImpedanceA As valrevexHeader
  Friend WithEvents RcvLevelA As valrevexSpinBoxDec
  Friend WithEvents XmtLevelA As valrevexSpinBoxDec
  Friend WithEvents lblRcvLevelA As valrevexHeader
  Friend WithEvents lblXmtLevelA As valrevexHeader
  Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
  Friend WithEvents ImpedanceB As valrevexComboBox
  Friend WithEvents lblImpedanceB As valrevexHeader
  Friend WithEvents RcvLevelB As valrevexSpinBoxDec
  Friend WithEvents XmtLevelB As valrevexSpinBoxDec
  Friend WithEvents lblRcvLevelB As valrevexHeader
  Friend WithEvents lblXmtLevelB As valrevexHeader
  Friend WithEvents Line3 As System.Windows.Forms.TabPage
  Friend WithEvents Line4 As System.Windows.Forms.TabPage
  Friend WithEvents lblSignalingModeA As valrevexHeader
  Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
  Friend WithEvents ImpedanceC As valrevexComboBox
  Friend WithEvents lblImpedanceC As valrevexHeader
  Friend WithEvents RcvLevelC As valrevexSpinBoxDec
  Friend WithEvents XmtLevelC As valrevexSpinBoxDec
  Friend WithEvents lblRcvLevelC As valrevexHeader
  Friend WithEvents lblXmtLevelC As valrevexHeader
  Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
  Friend WithEvents XmtSigStatusC As valrevexLabel
  Friend WithEvents lblXmtSigStatusC As valrevexHeader
  Friend WithEvents RcvSigStatusC As valrevexLabel
  Friend WithEvents lblRcvSigStatusC As valrevexHeader
  Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
  Friend WithEvents XmtTestSigC As valrevexComboBox
  Friend WithEvents lblXmtTestSigC As valrevexHeader
  Friend WithEvents RcvTestSigC As valrevexComboBox
  Friend WithEvents lblRcvTestSigC As valrevexHeader
  Friend WithEvents AccessC As valrevexComboBox
  Friend WithEvents LoopbackC As valrevexComboBox
  Friend WithEvents lblAccessC As valrevexHeader
  Friend WithEvents lblLoopbackC As valrevexHeader
  Friend WithEvents lblulawA As valrevexHeader
  Friend WithEvents PCMcodeA As valrevexComboBox
  Friend WithEvents lblPCMcodeA As valrevexHeader
  Friend WithEvents lblulawB As valrevexHeader
  Friend WithEvents PCMcodeB As valrevexComboBox
  Friend WithEvents lblPCMcodeB As valrevexHeader
  Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
  Friend WithEvents SignalingModeC As valrevexComboBox
  Friend WithEvents lblSignalingModeC As valrevexHeader
  Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
  Friend WithEvents lblulawC As valrevexHeader
  Friend WithEvents PCMcodeC As valrevexComboBox
  Friend WithEvents lblPCMcodeC As valrevexHeader
  Friend WithEvents ChannelC As valrevexComboBox
  Friend WithEvents lblChannelC As valrevexHeader
  Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
  Friend WithEvents ImpedanceD As valrevexComboBox
  Friend WithEvents lblImpedanceD As valrevexHeader
  Friend WithEvents RcvLevelD As valrevexSpinBoxDec
  Friend WithEvents XmtLevelD As valrevexSpinBoxDec
  Friend WithEvents lblRcvLevelD As valrevexHeader
  Friend WithEvents lblXmtLevelD As valrevexHeader
  Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
  Friend WithEvents XmtSigStatusD As valrevexLabel
  Friend WithEvents lblXmtSigStatusD As valrevexHeader
  Friend WithEvents RcvSigStatusD As valrevexLabel
  Friend WithEvents lblRcvSigStatusD As valrevexHeader
  Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
  Friend WithEvents XmtTestSigD As valrevexComboBox
  Friend WithEvents lblXmtTestSigD As valrevexHeader
  Friend WithEvents RcvTestSigD As valrevexComboBox
  Friend WithEvents lblRcvTestSigD As valrevexHeader
  Friend WithEvents AccessD As valrevexComboBox
  Friend WithEvents LoopbackD As valrevexComboBox
  Friend WithEvents lblAccessD As valrevexHeader
  Friend WithEvents lblLoopbackD As valrevexHeader
  Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
  Friend WithEvents SignalingModeD As valrevexComboBox
  Friend WithEvents lblSignalingModeD As valrevexHeader
  Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
  Friend WithEvents lblulawD As valrevexHeader
  Friend WithEvents PCMcodeD As valrevexComboBox
  Friend WithEvents lblPCMcodeD As valrevexHeader
  Friend WithEvents ChannelD As valrevexComboBox
  Friend WithEvents lblChannelD As valrevexHeader

End Class
