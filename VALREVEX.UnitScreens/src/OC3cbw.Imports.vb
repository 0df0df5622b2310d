Option Explicit On

Imports ValrevexControls
Imports Defs

Partial Public Class OC3cbw
    Inherits UnitBaseControl

End Class
