Partial Class Eth1000
    Inherits UnitBaseControl

End Class
