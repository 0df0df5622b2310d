Partial Public Class ET10


End Class
