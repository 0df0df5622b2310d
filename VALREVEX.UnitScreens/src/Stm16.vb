Partial Public Class Stm16
End Class
