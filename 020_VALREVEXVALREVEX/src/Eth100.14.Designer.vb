Partial Class Eth100

End Class
