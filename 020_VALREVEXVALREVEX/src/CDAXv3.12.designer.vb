Partial Class CDAXv3
    Inherits UnitBaseControl
End Class
