Partial Class Evolution2
    Inherits UnitBaseControl

    'UserControl переопределяет метод Dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents grbCbwPorts As System.Windows.Forms.GroupBox
    Friend WithEvents lblEnable As valrevexHeader
    Friend WithEvents lblStatus As valrevexHeader
    Friend WithEvents lblRing As valrevexHeader
    Friend WithEvents EnableL As valrevexCheckBox
    Friend WithEvents EnableR As valrevexCheckBox
    Friend WithEvents lblCbwR As System.Windows.Forms.Label
    Friend WithEvents lblCbwL As System.Windows.Forms.Label
    Friend WithEvents lblCbwPort As valrevexHeader
    Friend WithEvents tabWis As System.Windows.Forms.TabPage
    Friend WithEvents tabEthernet As System.Windows.Forms.TabPage
    Friend WithEvents tabFirmware As System.Windows.Forms.TabPage
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents WanSignalStatus As valrevexLabel
    Friend WithEvents lblWanSignalStatus As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents SfpTemperature As valrevexLabel
    Friend WithEvents lblSfpTemperature As valrevexHeader
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents SfpDistance As valrevexLabel
    Friend WithEvents Wavelength As valrevexLabel
    Friend WithEvents FiberType As valrevexLabel
    Friend WithEvents XmtLevel As valrevexLabel
    Friend WithEvents lblXmtLvl As valrevexHeader
    Friend WithEvents OpticLevelFailAt As valrevexSpinBoxText
    Friend WithEvents OpticLevelAlarmAt As valrevexSpinBoxText
    Friend WithEvents FiberRate As valrevexLabel
    Friend WithEvents lblFotId As valrevexHeader
    Friend WithEvents LaserCurrent As valrevexLabel
    Friend WithEvents OpticRcvLevel As valrevexLabel
    Friend WithEvents lblOpticRcvLevel As valrevexHeader
    Friend WithEvents lblLaserCurrent As valrevexHeader
    Friend WithEvents lblOpticLevelFail As valrevexHeader
    Friend WithEvents lblOpticLevelAlm As valrevexHeader
    Friend WithEvents lblNode As valrevexHeader
    Friend WithEvents StatusR As valrevexLabel
    Friend WithEvents CbwPortR As valrevexLabel
    Friend WithEvents NodeR As valrevexLabel
    Friend WithEvents CbwPortL As valrevexLabel
    Friend WithEvents NodeL As valrevexLabel
    Friend WithEvents RingR As valrevexLabel
    Friend WithEvents RingL As valrevexLabel
    Friend WithEvents StatusL As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents grbFrequencySync As System.Windows.Forms.GroupBox
    Friend WithEvents SyncFrom As valrevexComboBox
    Friend WithEvents lblSyncFrom As valrevexHeader
    Friend WithEvents grbWisDiagnostics As System.Windows.Forms.GroupBox
    Friend WithEvents StsLine As valrevexLabel
    Friend WithEvents StsSection As valrevexLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BerL As valrevexLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BerS As valrevexLabel
    Friend WithEvents CvL As valrevexLabel
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents CvS As valrevexLabel
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
    Friend WithEvents ClearCvCounters As valrevexCheckBox
    Friend WithEvents lblB3BerThreshold As valrevexHeader
    Friend WithEvents TabVts As System.Windows.Forms.TabControl
    Friend WithEvents tabStatus As System.Windows.Forms.TabPage
    Friend WithEvents tabTestSetup As System.Windows.Forms.TabPage
    Friend WithEvents WanStatus2 As valrevexLabel
    Friend WithEvents WanStatus1 As valrevexLabel
    Friend WithEvents lblWanStatusCol1 As System.Windows.Forms.Label
    Friend WithEvents CbwStatus2 As valrevexLabel
    Friend WithEvents lblVtStatus2 As Label
    ' Controls InitializeComponent creates that had no field:
    Friend WithEvents lblCbwStatusCol2 As System.Windows.Forms.Label
    Friend WithEvents CbwStatus15 As valrevexLabel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents lblCbwRangeStatusRight As System.Windows.Forms.Label
    Friend WithEvents lblCbwRangeStatusLeft As System.Windows.Forms.Label
    Friend WithEvents lblVtTestCol3 As System.Windows.Forms.Label
    Friend WithEvents lblCbwTestCol3 As System.Windows.Forms.Label
    Friend WithEvents lblVt29 As System.Windows.Forms.Label
    Friend WithEvents lblVt30 As System.Windows.Forms.Label
    Friend WithEvents lblVt33 As System.Windows.Forms.Label
    Friend WithEvents lblVt39 As System.Windows.Forms.Label
    Friend WithEvents lblVt31 As System.Windows.Forms.Label
    Friend WithEvents lblVt37 As System.Windows.Forms.Label
    Friend WithEvents lblVt34 As System.Windows.Forms.Label
    Friend WithEvents lblVt40 As System.Windows.Forms.Label
    Friend WithEvents lblVt35 As System.Windows.Forms.Label
    Friend WithEvents lblVt41 As System.Windows.Forms.Label
    Friend WithEvents lblVt32 As System.Windows.Forms.Label
    Friend WithEvents lblVt38 As System.Windows.Forms.Label
    Friend WithEvents lblVt36 As System.Windows.Forms.Label
    Friend WithEvents lblVt42 As System.Windows.Forms.Label
    Friend WithEvents lblWanTestCol3 As System.Windows.Forms.Label
    Friend WithEvents lblCbwTestCol4 As System.Windows.Forms.Label
    Friend WithEvents lblWanTestCol4 As System.Windows.Forms.Label
    Friend WithEvents lblVtTestCol4 As System.Windows.Forms.Label
    Friend WithEvents lblVt43 As System.Windows.Forms.Label
    Friend WithEvents lblVt44 As System.Windows.Forms.Label
    Friend WithEvents lblVt47 As System.Windows.Forms.Label
    Friend WithEvents lblVt53 As System.Windows.Forms.Label
    Friend WithEvents lblVt45 As System.Windows.Forms.Label
    Friend WithEvents lblVt51 As System.Windows.Forms.Label
    Friend WithEvents lblVt48 As System.Windows.Forms.Label
    Friend WithEvents lblVt54 As System.Windows.Forms.Label
    Friend WithEvents lblVt49 As System.Windows.Forms.Label
    Friend WithEvents lblVt55 As System.Windows.Forms.Label
    Friend WithEvents lblVt46 As System.Windows.Forms.Label
    Friend WithEvents lblVt52 As System.Windows.Forms.Label
    Friend WithEvents lblVt50 As System.Windows.Forms.Label
    Friend WithEvents lblVt56 As System.Windows.Forms.Label
    Friend WithEvents lblWanTestCol1 As System.Windows.Forms.Label
    Friend WithEvents lblVt13 As System.Windows.Forms.Label
    Friend WithEvents lblVt4 As System.Windows.Forms.Label
    Friend WithEvents lblVt10 As System.Windows.Forms.Label
    Friend WithEvents lblVt8 As System.Windows.Forms.Label
    Friend WithEvents lblVt14 As System.Windows.Forms.Label
    Friend WithEvents lblVtTestCol1 As System.Windows.Forms.Label
    Friend WithEvents lblCbwTestCol2 As System.Windows.Forms.Label
    Friend WithEvents lblVt15 As System.Windows.Forms.Label
    Friend WithEvents lblVt16 As System.Windows.Forms.Label
    Friend WithEvents lblVt19 As System.Windows.Forms.Label
    Friend WithEvents lblVt25 As System.Windows.Forms.Label
    Friend WithEvents lblVt17 As System.Windows.Forms.Label
    Friend WithEvents lblVt23 As System.Windows.Forms.Label
    Friend WithEvents lblVt20 As System.Windows.Forms.Label
    Friend WithEvents lblVt26 As System.Windows.Forms.Label
    Friend WithEvents lblVt21 As System.Windows.Forms.Label
    Friend WithEvents lblVt27 As System.Windows.Forms.Label
    Friend WithEvents lblVt18 As System.Windows.Forms.Label
    Friend WithEvents lblVt24 As System.Windows.Forms.Label
    Friend WithEvents lblVt22 As System.Windows.Forms.Label
    Friend WithEvents lblVt28 As System.Windows.Forms.Label
    Friend WithEvents lblWanTestCol2 As System.Windows.Forms.Label
    Friend WithEvents lblVtTestCol2 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents lblCbwRangeTestRight As System.Windows.Forms.Label
    Friend WithEvents lblCbwRangeTestLeft As System.Windows.Forms.Label
End Class
