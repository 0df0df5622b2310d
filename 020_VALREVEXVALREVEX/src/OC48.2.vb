Partial Public Class OC48
    Inherits UnitBaseControl

End Class
