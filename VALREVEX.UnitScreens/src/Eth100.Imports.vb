Imports valrevexControls
Imports valrevexObjects
Imports Defs


Partial Public Class Eth100
    Inherits UnitBaseControl

End Class
