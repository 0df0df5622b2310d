Imports VALREVEX.Logger

Partial Public Class CDAXv3
    Inherits UnitBaseControl
End Class
