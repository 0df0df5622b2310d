Partial Class VM10
    Inherits UnitBaseControl

End Class
