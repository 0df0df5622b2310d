Imports MonitorPuntaPunta.mppDefs
Imports MonitorPuntaPunta.mppObjects
Imports VALREVEX.VALREVEX.valrevexLib


Partial Public Class VM40
    Inherits UnitBaseControl

End Class
