#Region "Imports"

Imports ValrevexControls
Imports defs

#End Region

Partial Public Class CDAXv3 : Inherits UnitBaseControl

End Class
