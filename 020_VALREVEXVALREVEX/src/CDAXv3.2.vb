Imports VALREVEX.Logger

<System.CLSCompliant(False)> _
Partial Public Class CDAXv3
    Inherits UnitBaseControl
End Class
