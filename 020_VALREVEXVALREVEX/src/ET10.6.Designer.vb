Partial Class ET10
    Inherits UnitBaseControl

End Class
