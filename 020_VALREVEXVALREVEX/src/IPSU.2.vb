Partial Class IPSU
End Class
