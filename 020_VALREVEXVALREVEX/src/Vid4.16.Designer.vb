Partial Class Vid4
    Inherits Global.VALREVEX.DotNet.UnitBaseControl

End Class
