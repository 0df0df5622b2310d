Imports ValrevexObjects

Partial Public Class Evolution2
    Inherits UnitBaseControl

End Class
