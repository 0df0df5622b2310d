Imports VALREVEX.DEFS.Enumerations.STM1
Imports VALREVEX.DEFS.Enumerations.STM16
Imports VALREVEX.DEFS.Enumerations

Partial Public Class STM1
    Inherits UnitBaseControl

End Class
