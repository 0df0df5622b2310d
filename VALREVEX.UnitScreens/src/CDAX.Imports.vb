Imports VALREVEX.Layouts
Imports VALREVEX.Utilities
Imports VALREVEX.Global.clsMeb
Imports VALREVEX.ControlGlobals

Partial Public Class CDAX
    Inherits UnitBaseControl

End Class
