Partial Public Class JIFS

End Class
