Partial Public Class valrevexTtuData
    Inherits System.Windows.Forms.UserControl

#Region "personalized component code"

#End Region


End Class
