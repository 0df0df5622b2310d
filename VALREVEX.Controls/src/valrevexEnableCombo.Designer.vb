Partial Class valrevexEnableCombo
    Inherits System.Windows.Forms.ComboBox

#Region " Windows Form Designer generated code "
    '***************************************************************************
    'valrevexEnableCombo
    '***************************************************************************
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        'Required by the Windows Form Designer
    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
