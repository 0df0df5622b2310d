Option Strict Off

Partial Public Class VM10
End Class
