Imports ValrevexControls
Imports ValrevexDefs
Imports ValrevexObjects

Partial Public Class CDAXold
    Inherits UnitBaseControl

End Class
