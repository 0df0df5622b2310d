Partial Class valrevexTextBox

    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            RemoveHandler TextChanged, AddressOf valrevexTextChanged
            Me.ContextMenu = Nothing
            If cMenu IsNot Nothing Then
                cMenu.Dispose()
                cMenu = Nothing
            End If

            If (components IsNot Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

End Class
