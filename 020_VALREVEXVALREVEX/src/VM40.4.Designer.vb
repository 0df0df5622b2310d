Partial Class VM40
    Inherits UnitBaseControl

End Class
