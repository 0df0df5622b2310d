''' <summary>
''' TorveMex: CDAX GUI
''' </summary>
<CLSCompliant(False)>
Partial Public Class CDAX
End Class
