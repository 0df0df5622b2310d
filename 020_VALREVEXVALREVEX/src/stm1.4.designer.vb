Partial Class STM1
    Inherits UnitBaseControl

End Class
