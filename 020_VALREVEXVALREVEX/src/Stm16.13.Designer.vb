Partial Class Stm16
    Inherits UnitBaseControl
End Class
