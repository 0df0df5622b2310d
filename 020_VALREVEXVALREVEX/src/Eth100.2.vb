Partial Public Class Eth100
End Class
