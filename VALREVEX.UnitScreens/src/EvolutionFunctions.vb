Imports Defs
Imports valrevexObjects
Imports valrevexControls
Imports System.Math
Partial Public Class Evolution


End Class
