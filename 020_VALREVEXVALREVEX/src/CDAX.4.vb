Imports VALREVEX.Layouts
Imports VALREVEX.Utilities
Imports VALREVEX.Global.clsMeb
Imports VALREVEX.ControlGlobals

<CLSCompliant(False)> Partial Public Class CDAX
    Inherits UnitBaseControl

End Class
