' Its constructor only calls InitializeComponent and adds no behavior.
Imports VALREVEX.VALREVEX
Namespace Global.VALREVEX

Partial Friend Class CustomControl1

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

End Namespace
