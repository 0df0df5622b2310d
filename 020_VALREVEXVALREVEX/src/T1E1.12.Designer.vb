<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class T1E1
    Inherits UnitBaseControl

    Friend WithEvents MySlot As valrevexSpinBoxInt
End Class
