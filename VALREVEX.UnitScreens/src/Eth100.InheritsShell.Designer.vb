Partial Class Eth100
    Inherits VALREVEX.UnitBaseControl

End Class
