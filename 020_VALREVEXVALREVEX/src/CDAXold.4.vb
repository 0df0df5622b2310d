Partial Public Class CDAXold
    Inherits UnitBaseControl

End Class
