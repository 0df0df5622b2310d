<System.CLSCompliant(False)> _
Partial Class CDAXv3
    Inherits UnitBaseControl
End Class
