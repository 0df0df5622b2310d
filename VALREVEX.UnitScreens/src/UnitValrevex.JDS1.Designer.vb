Imports ValrevexControls
Imports valrevexObjects
Partial Class JDS1
    Inherits UnitBaseControl

    Friend WithEvents Shelf As valrevexSpinBoxInt

    Friend WithEvents Rack As valrevexSpinBoxInt

    Friend WithEvents grbMon As System.Windows.Forms.GroupBox
    Friend WithEvents grbLabel As System.Windows.Forms.GroupBox
    Friend WithEvents V5Label As valrevexComboBox
    Friend WithEvents lblVtLabel As valrevexHeader
    Friend WithEvents rstBerAll As valrevexCheckBox
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents grbDs1Setup As System.Windows.Forms.GroupBox
    Friend WithEvents grbDs1Test As System.Windows.Forms.GroupBox
    Friend WithEvents OpModeQ As valrevexComboBox
    Friend WithEvents OpModeR As valrevexComboBox
    Friend WithEvents OpModeS As valrevexComboBox
    Friend WithEvents lblOpMode As valrevexHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grbInputMon As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ds1AlmEnableQ As valrevexComboBox
    Friend WithEvents Ds1AlmEnableR As valrevexComboBox
    Friend WithEvents Ds1AlmEnableS As valrevexComboBox
    Friend WithEvents ClrBpvQ As valrevexCheckBox
    Friend WithEvents BpvQ As valrevexLabel
    Friend WithEvents Ds1StatusQ As valrevexLabel
    Friend WithEvents clrBpvR As ValrevexControls.valrevexCheckBox
    Friend WithEvents BpvR As ValrevexControls.valrevexLabel
    Friend WithEvents DS1StatusR As ValrevexControls.valrevexLabel
    Friend WithEvents clrBpvAll As ValrevexControls.valrevexCheckBox
    Friend WithEvents clrBpvS As ValrevexControls.valrevexCheckBox
    Friend WithEvents BpvS As ValrevexControls.valrevexLabel
    Friend WithEvents DS1StatusS As ValrevexControls.valrevexLabel
    Friend WithEvents lblBpvCount As valrevexHeader
    Friend WithEvents lblLosStatus As valrevexHeader
    Friend WithEvents lblDs1AlmEnable As valrevexHeader
    Friend WithEvents Lbo1S As System.Windows.Forms.Label
    Friend WithEvents Lbo1Q As System.Windows.Forms.Label
    Friend WithEvents Lbo1R As System.Windows.Forms.Label
    Friend WithEvents lblNoAssigned As System.Windows.Forms.Label
    Friend WithEvents SlotS As valrevexComboBox
    Friend WithEvents SlotR As valrevexComboBox
    Friend WithEvents SlotQ As valrevexComboBox
    Friend WithEvents jvtDataTable As valrevexJvtData
End Class
