Partial Class Evolution
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents grbCbwPorts As System.Windows.Forms.GroupBox
    Friend WithEvents lblEnable As ValrevexControls.valrevexHeader
    Friend WithEvents lblStatus As ValrevexControls.valrevexHeader
    Friend WithEvents lblRing As ValrevexControls.valrevexHeader
    Friend WithEvents EnableL As ValrevexControls.valrevexCheckBox
    Friend WithEvents EnableR As ValrevexControls.valrevexCheckBox
    Friend WithEvents lblCbwR As System.Windows.Forms.Label
    Friend WithEvents lblCbwL As System.Windows.Forms.Label
    Friend WithEvents lblCbwPort As ValrevexControls.valrevexHeader
    Friend WithEvents tabWis As System.Windows.Forms.TabPage
    Friend WithEvents tabLanPorts As System.Windows.Forms.TabPage
    Friend WithEvents tabFirmware As System.Windows.Forms.TabPage
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents WanSignalStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblWanSignalStatus As ValrevexControls.valrevexHeader
    Friend WithEvents UnitStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblUnitStatus As ValrevexControls.valrevexHeader
    Friend WithEvents SfpTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents lblSfpTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents SfpDistance As ValrevexControls.valrevexLabel
    Friend WithEvents Wavelength As ValrevexControls.valrevexLabel
    Friend WithEvents FiberMode As ValrevexControls.valrevexLabel
    Friend WithEvents XmtLevel As ValrevexControls.valrevexLabel
    Friend WithEvents lblXmtLvl As ValrevexControls.valrevexHeader
    Friend WithEvents OpticLevelFailAt As ValrevexControls.valrevexSpinBoxText
    Friend WithEvents OpticLevelAlarmAt As ValrevexControls.valrevexSpinBoxText
    Friend WithEvents FiberRate As ValrevexControls.valrevexLabel
    Friend WithEvents lblFotId As ValrevexControls.valrevexHeader
    Friend WithEvents LaserCurrent As ValrevexControls.valrevexLabel
    Friend WithEvents OpticRcvLevel As ValrevexControls.valrevexLabel
    Friend WithEvents lblOpticRcvLevel As ValrevexControls.valrevexHeader
    Friend WithEvents lblLaserCurrent As ValrevexControls.valrevexHeader
    Friend WithEvents lblOpticLevelFail As ValrevexControls.valrevexHeader
    Friend WithEvents lblOpticLevelAlm As ValrevexControls.valrevexHeader
    Friend WithEvents lblNode As ValrevexControls.valrevexHeader
    Friend WithEvents StatusR As ValrevexControls.valrevexLabel
    Friend WithEvents CbwPortR As ValrevexControls.valrevexLabel
    Friend WithEvents NodeR As ValrevexControls.valrevexLabel
    Friend WithEvents CbwPortL As ValrevexControls.valrevexLabel
    Friend WithEvents NodeL As ValrevexControls.valrevexLabel
    Friend WithEvents RingR As ValrevexControls.valrevexLabel
    Friend WithEvents RingL As ValrevexControls.valrevexLabel
    Friend WithEvents StatusL As ValrevexControls.valrevexLabel
    Friend WithEvents grbPseudoStp As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents lblUnitTemperature As ValrevexControls.valrevexHeader
    Friend WithEvents lblLocalEuMacAddress As ValrevexControls.valrevexHeader
    Friend WithEvents PseudoStpEnable As ValrevexControls.valrevexCheckBox
    Friend WithEvents lblRemoteEuMacAddress As ValrevexControls.valrevexHeader
    Friend WithEvents lblVlanId As ValrevexControls.valrevexHeader
    Friend WithEvents lblEtherType As ValrevexControls.valrevexHeader
    Friend WithEvents TaggedEnable As ValrevexControls.valrevexCheckBox
    Friend WithEvents grbFrequencySync As System.Windows.Forms.GroupBox
    Friend WithEvents SyncFrom As ValrevexControls.valrevexComboBox
    Friend WithEvents lblSyncFrom As ValrevexControls.valrevexHeader
    Friend WithEvents grbWisDiagnostics As System.Windows.Forms.GroupBox
    Friend WithEvents StsLine As ValrevexControls.valrevexLabel
    Friend WithEvents StsSection As ValrevexControls.valrevexLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BerL As ValrevexControls.valrevexLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BerS As ValrevexControls.valrevexLabel
    Friend WithEvents CvL As ValrevexControls.valrevexLabel
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents CvS As ValrevexControls.valrevexLabel
    Friend WithEvents ValrevexComboBox1 As ValrevexControls.valrevexComboBox
    Friend WithEvents ClearCvCounters As ValrevexControls.valrevexCheckBox
    Friend WithEvents lblB3BerThreshold As ValrevexControls.valrevexHeader
    Friend WithEvents TabVts As System.Windows.Forms.TabControl
    Friend WithEvents tabStatus As System.Windows.Forms.TabPage
    Friend WithEvents tabTestSetup As System.Windows.Forms.TabPage

End Class
