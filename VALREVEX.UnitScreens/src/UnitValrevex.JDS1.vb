Option Strict Off
Option Explicit On
Imports System.Math
Imports ValrevexControls
Imports ValrevexControls.HelpFunctions
Imports Defs
Imports Defs.TTimeInterval
Imports valrevexObjects
Partial Public Class JDS1
    Inherits UnitBaseControl

End Class
