Partial Class Eth100

#Region "Windows 窗体设计器生成的代码 "

	Friend WithEvents Port2 As System.Windows.Forms.RadioButton
	Friend WithEvents Port4 As System.Windows.Forms.RadioButton
	Friend WithEvents Port3 As System.Windows.Forms.RadioButton
	Friend WithEvents Port8 As System.Windows.Forms.RadioButton
	Friend WithEvents Port7 As System.Windows.Forms.RadioButton
	Friend WithEvents Port6 As System.Windows.Forms.RadioButton
	Friend WithEvents Port5 As System.Windows.Forms.RadioButton
	Friend WithEvents AlmEnable8 As ValrevexControls.valrevexCheckBox
	Friend WithEvents AlmEnable7 As ValrevexControls.valrevexCheckBox
	Friend WithEvents AlmEnable6 As ValrevexControls.valrevexCheckBox
	Friend WithEvents AlmEnable5 As ValrevexControls.valrevexCheckBox
	Friend WithEvents AlmEnable4 As ValrevexControls.valrevexCheckBox
	Friend WithEvents AlmEnable3 As ValrevexControls.valrevexCheckBox
	Friend WithEvents AlmEnable2 As ValrevexControls.valrevexCheckBox
	Friend WithEvents AlmEnable1 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned8 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned7 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned6 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned5 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned4 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned3 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned2 As ValrevexControls.valrevexCheckBox
	Friend WithEvents Assigned1 As ValrevexControls.valrevexCheckBox
	Friend WithEvents DropUseOutPk As ValrevexControls.valrevexLabel
	Friend WithEvents DropUseOutAv As ValrevexControls.valrevexLabel
	Friend WithEvents lblDrop As System.Windows.Forms.Label
	Friend WithEvents lblTestR As System.Windows.Forms.Label
	Friend WithEvents lblTestL As System.Windows.Forms.Label
	Friend WithEvents XmtH4L As ValrevexControls.valrevexComboBox
	Friend WithEvents XmtH4R As ValrevexControls.valrevexComboBox
	Friend WithEvents lblAssigned As ValrevexControls.valrevexHeader
	Friend WithEvents lblAlmEnable As ValrevexControls.valrevexHeader
	Friend WithEvents PortStatus As ValrevexControls.valrevexHeader
	Friend WithEvents lblVLanId As ValrevexControls.valrevexHeader
	Friend WithEvents lblSlotStatusL As ValrevexControls.valrevexHeader
	Friend WithEvents lblSlotStatusR As ValrevexControls.valrevexHeader
	Friend WithEvents lblF2L As ValrevexControls.valrevexHeader
	Friend WithEvents lblF2R As ValrevexControls.valrevexHeader
	Friend WithEvents lblRcvH4L As ValrevexControls.valrevexHeader
	Friend WithEvents lblRcvH4R As ValrevexControls.valrevexHeader
	Friend WithEvents lblLocBerL As ValrevexControls.valrevexHeader
	Friend WithEvents lblLocBerR As ValrevexControls.valrevexHeader
	Friend WithEvents lblLocCvL As ValrevexControls.valrevexHeader
	Friend WithEvents lblLocCvR As ValrevexControls.valrevexHeader
	Friend WithEvents lblFarBerL As ValrevexControls.valrevexHeader
	Friend WithEvents lblFarCvL As ValrevexControls.valrevexHeader
	Friend WithEvents lblFarBerR As ValrevexControls.valrevexHeader
	Friend WithEvents lblFarCvR As ValrevexControls.valrevexHeader
	Friend WithEvents DropUseInPk As ValrevexControls.valrevexLabel
	Friend WithEvents DropUseInAv As ValrevexControls.valrevexLabel
	Friend WithEvents NumSlots As ValrevexControls.valrevexComboBox
	Friend WithEvents btnUsageOutMode As System.Windows.Forms.CheckBox
	Friend WithEvents btnUsageInMode As System.Windows.Forms.CheckBox
	Friend WithEvents RcvF2L5 As ValrevexControls.valrevexLabel
	Friend WithEvents RcvF2L1 As ValrevexControls.valrevexLabel
	Friend WithEvents RcvF2L3 As ValrevexControls.valrevexLabel
	Friend WithEvents RcvF2L2 As ValrevexControls.valrevexLabel
	Friend WithEvents RcvF2L6 As ValrevexControls.valrevexLabel
	Friend WithEvents RcvF2L4 As ValrevexControls.valrevexLabel
#End Region


End Class
