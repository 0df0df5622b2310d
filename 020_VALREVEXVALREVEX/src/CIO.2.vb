Partial Class CIO

End Class
