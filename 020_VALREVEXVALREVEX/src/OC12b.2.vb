Partial Public Class OC12b

End Class
