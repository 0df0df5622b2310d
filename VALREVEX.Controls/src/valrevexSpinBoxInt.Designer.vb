Partial Class valrevexSpinBoxInt
    Inherits NumericUpDown

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            RemoveHandler ValueChanged, AddressOf valrevexValueChanged
            If cMenu IsNot Nothing Then
                cMenu.Dispose()
                cMenu = Nothing
            End If
            If (Not (components) Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

End Class
