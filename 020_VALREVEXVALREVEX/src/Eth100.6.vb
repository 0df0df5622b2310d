Option Explicit On

Partial Public Class Eth100

End Class
