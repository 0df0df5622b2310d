Imports VALREVEX

Public Class ORDW

    Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
        For Each b As Control In Me.Controls
            ' Only direct children of top-level controls get registered, not the top-level ones.
            For Each c As Control In b.Controls
                AddDpControl(c, 0)
            Next
        Next
    End Sub

End Class
