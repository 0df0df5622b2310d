Partial Public Class VIDEO_I

End Class
