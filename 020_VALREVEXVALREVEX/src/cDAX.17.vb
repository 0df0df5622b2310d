Imports System.Windows.Forms

Partial Public Class CDAX
    Inherits UnitBaseControl
End Class
