Partial Class VM40
    Inherits VALREVEX.VALREVEX.UnitBaseControl

End Class
