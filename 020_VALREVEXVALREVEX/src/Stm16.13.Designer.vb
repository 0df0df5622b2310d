<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stm16
    Inherits UnitBaseControl
End Class
