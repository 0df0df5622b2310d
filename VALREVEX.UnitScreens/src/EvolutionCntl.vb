Imports ValrevexControls.Serialization.All
Partial Public Class Evolution
    Inherits UnitBaseControl

End Class
