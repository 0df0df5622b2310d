Imports System.Windows.Forms
Imports valrevexObjects

Partial Public Class OC12b

    Inherits UnitBaseControl

End Class
