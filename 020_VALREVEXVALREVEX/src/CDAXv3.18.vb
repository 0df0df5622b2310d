#Region "Imports"

Imports ValrevexControls
Imports defs

#End Region

<System.CLSCompliant(False)>
Partial Public Class CDAXv3 : Inherits UnitBaseControl

End Class
