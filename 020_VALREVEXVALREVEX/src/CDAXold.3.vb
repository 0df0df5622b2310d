<CLSCompliant(False)> _
Partial Public Class CDAXold
    Inherits UnitBaseControl

End Class
