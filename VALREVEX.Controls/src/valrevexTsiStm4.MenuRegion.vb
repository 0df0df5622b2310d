#Region "TSI-SON4"
#Region "TSI-STM4"
Partial Public Class valrevexTsiStm4
  Inherits System.Windows.Forms.UserControl
  Implements DatapointCustomControl

#Region "Menu"

#End Region

End Class
#End Region
#End Region
