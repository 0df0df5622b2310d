Partial Public Class OC12
    Inherits UnitBaseControl

End Class
