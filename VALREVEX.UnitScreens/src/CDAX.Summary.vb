''' <summary>
''' TorveMex: CDAX GUI
''' </summary>
Partial Public Class CDAX
End Class
