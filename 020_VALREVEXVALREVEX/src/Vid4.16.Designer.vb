Partial Class Vid4
    Inherits UnitBaseControl

End Class
