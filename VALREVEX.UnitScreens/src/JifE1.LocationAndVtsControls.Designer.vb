Partial Public Class JifE1
    Inherits UnitBaseControl

    Friend WithEvents Vts2 As valrevexLabel
    Friend WithEvents Vts1 As valrevexLabel
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblNoAssigned As System.Windows.Forms.Label
    Friend WithEvents lblVts As valrevexHeader
    Friend WithEvents VtsQ As System.Windows.Forms.Label
    Friend WithEvents VtsR As System.Windows.Forms.Label
    Friend WithEvents VtsS As System.Windows.Forms.Label
    Friend WithEvents Vvt1 As valrevexLabel
    Friend WithEvents Vvt2 As valrevexLabel
    Friend WithEvents Vvt3 As valrevexLabel
    Friend WithEvents Vvt4 As valrevexLabel
    Friend WithEvents Vvt5 As valrevexLabel
    Friend WithEvents Vvt6 As valrevexLabel
    Friend WithEvents Vvt7 As valrevexLabel
    Friend WithEvents JvtData2 As valrevexJvtData
    Friend WithEvents JvtData3 As valrevexJvtData
    Friend WithEvents JvtData4 As valrevexJvtData
    Friend WithEvents JvtData5 As valrevexJvtData
    Friend WithEvents JvtData6 As valrevexJvtData
    Friend WithEvents jvtData1 As valrevexJvtData
    Friend WithEvents JvtData7 As valrevexJvtData
    Friend WithEvents SlotS As valrevexComboBox
    Friend WithEvents SlotR As valrevexComboBox
    Friend WithEvents SlotQ As valrevexComboBox
    Friend WithEvents ValidSlots As valrevexComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents jvs As valrevexComboBox
    Friend WithEvents jvr As valrevexComboBox
    Friend WithEvents jvq As valrevexComboBox
    Friend WithEvents jsq As valrevexComboBox
    Friend WithEvents jsr As valrevexComboBox
    Friend WithEvents jss As valrevexComboBox
End Class
