Partial Public Class CDAX
    Inherits UnitBaseControl

End Class
