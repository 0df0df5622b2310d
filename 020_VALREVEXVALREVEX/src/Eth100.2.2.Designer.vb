Partial Class Eth100
    Inherits UnitBaseControl

End Class
