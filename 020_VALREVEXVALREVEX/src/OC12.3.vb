Partial Public Class OC12

End Class
