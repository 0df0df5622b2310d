Partial Public Class T1NMS

End Class
