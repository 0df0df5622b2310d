Partial Class ETHR
    Inherits UnitBaseControl

    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents rstBerAll As valrevexCheckBox
    Friend WithEvents grbSetup As System.Windows.Forms.GroupBox
	Friend WithEvents SiteId As valrevexComboBox
	Friend WithEvents LanID As valrevexComboBox
	Friend WithEvents lblLanId As valrevexHeader
	Friend WithEvents lblSiteId As valrevexHeader
	Friend WithEvents lblUnitStatus As valrevexHeader
	Friend WithEvents ValrevexLabel1 As valrevexLabel
	Friend WithEvents lblS1 As System.Windows.Forms.Label
	Friend WithEvents lblS2 As System.Windows.Forms.Label
	Friend WithEvents lblS4 As System.Windows.Forms.Label
	Friend WithEvents lblS3 As System.Windows.Forms.Label
	Friend WithEvents lblS6 As System.Windows.Forms.Label
	Friend WithEvents lblS5 As System.Windows.Forms.Label
	Friend WithEvents lblS7 As System.Windows.Forms.Label
	Friend WithEvents JvtSlot1 As valrevexCheckBox
	Friend WithEvents JvtSlot2 As valrevexCheckBox
	Friend WithEvents JvtSlot3 As valrevexCheckBox
	Friend WithEvents JvtSlot7 As valrevexCheckBox
	Friend WithEvents JvtSlot6 As valrevexCheckBox
	Friend WithEvents JvtSlot5 As valrevexCheckBox
	Friend WithEvents JvtSlot4 As valrevexCheckBox
	Friend WithEvents lblNoAssigned As System.Windows.Forms.Label
	Friend WithEvents StStatus As valrevexLabel
	Friend WithEvents lblStStatus As valrevexHeader
	Friend WithEvents IdleProbe As valrevexComboBox
	Friend WithEvents lblIdleProbe As valrevexHeader
	Friend WithEvents BrdgStatus As valrevexLabel
	Friend WithEvents lblBrdgStatus As valrevexHeader
	Friend WithEvents FarId As valrevexLabel
	Friend WithEvents lblFarId As valrevexHeader
	Friend WithEvents MaxHops As valrevexLabel
	Friend WithEvents lblMaxHops As valrevexHeader
	Friend WithEvents LanUtil As valrevexLabel
	Friend WithEvents lblLanUtil As valrevexHeader
	Friend WithEvents jvtDataTable As valrevexJvtData

End Class
