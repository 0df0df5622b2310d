Partial Public Class Eth100
    Inherits UnitBaseControl

End Class
