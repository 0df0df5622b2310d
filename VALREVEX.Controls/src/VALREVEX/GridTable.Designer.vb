Imports VALREVEX.VALREVEX
Namespace Global.VALREVEX
Partial Class GridTable
   Inherits GridBase

   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      If (m_BrushSelected IsNot Nothing) Then
         m_BrushSelected.Dispose()
         m_BrushSelected = Nothing
      End If
      If (m_BoldFont IsNot Nothing) Then
         m_BoldFont.Dispose()
         m_BoldFont = Nothing
      End If
      MyBase.Dispose(disposing)
   End Sub

End Class
End Namespace
