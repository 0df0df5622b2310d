Imports VALREVEX.VALREVEX
Namespace Global.VALREVEX
   Partial Class LegendColor
      Inherits Control

      Protected Overrides Sub Dispose(ByVal disposing As Boolean)
         If (m_BoxBrush IsNot Nothing) Then
            m_BoxBrush.Dispose()
            m_BoxBrush = Nothing
         End If

         MyBase.Dispose(disposing)
      End Sub

   End Class
End Namespace
