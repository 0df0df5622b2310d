Partial Class Evolution
    Inherits UnitBaseControl

End Class
