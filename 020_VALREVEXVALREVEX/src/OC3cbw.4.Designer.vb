Imports ValrevexControls

Partial Public Class OC3cbw
    Inherits UnitBaseControl

End Class
