#Region "Imports Statements"

Imports ValrevexControls
Imports Defs
Imports VALREVEX
#End Region

Partial Public Class OC48
    Inherits UnitBaseControl

End Class
