#Region "Imports"

Imports valrevexObjects

#End Region

Partial Public Class valrevexTsiStm4
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

End Class
