Imports ValrevexControls

Partial Class CDAXv3
#Region "Properties"

#End Region

End Class
