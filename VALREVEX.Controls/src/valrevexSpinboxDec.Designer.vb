Partial Public Class valrevexSpinBoxDec
    Inherits NumericUpDown

    Private components As System.ComponentModel.IContainer

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not (cMenu Is Nothing) Then
                cMenu.Dispose()
                cMenu = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#End Region

End Class
