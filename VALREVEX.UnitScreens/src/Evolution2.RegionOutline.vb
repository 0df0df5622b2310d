#Region " Evolution class "

Partial Public Class Evolution2

    Inherits UnitBaseControl


End Class

#End Region
