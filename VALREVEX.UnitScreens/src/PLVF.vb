Public Class PLVF

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim ctrlChild As Control
        ' After InitializeComponent; visits only children of top-level controls, not deeper ones.
        For Each ctrl As Control In Me.Controls
            For Each ctrlChild In ctrl.Controls
                AddDpControl(ctrlChild, 0)
            Next
        Next
    End Sub

End Class
