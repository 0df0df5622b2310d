Imports ValrevexControls
Imports ValrevexDefs
Imports ValrevexObjects

<System.CLSCompliant(False)> _
Partial Public Class CDAXold
    Inherits UnitBaseControl

End Class
