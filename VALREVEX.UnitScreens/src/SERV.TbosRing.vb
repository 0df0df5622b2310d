' Refreshes the network element view whenever the TbosRingR text changes, passing True only when
' the text converts to zero.
Imports ValrevexBaseForms
Imports ValrevexBaseUnits
Imports ValrevexControls.Forms

Partial Public Class SERV
    Inherits UnitBaseControl

    Private Sub TbosRingR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbosRingR.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If TbosRingR.Text <> "" AndAlso TbosRingR.Text <> "-" Then
                ' Text that CInt cannot convert makes it throw, and the empty Catch then leaves
                ' the view unchanged.
                UpdateNetworkElementView(CInt(TbosRingR.Text) = 0)
            Else
                UpdateNetworkElementView(False)
            End If
        Catch
        End Try
    End Sub

End Class
