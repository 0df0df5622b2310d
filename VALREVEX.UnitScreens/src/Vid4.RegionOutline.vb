Partial Public Class Vid4
    Inherits UnitBaseControl

#Region "Startup and Display"

#End Region

#Region "Config Screen Changes"

#End Region

End Class
