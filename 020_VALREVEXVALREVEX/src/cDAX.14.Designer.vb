Partial Class CDAX
    Inherits UnitBaseControl

End Class
