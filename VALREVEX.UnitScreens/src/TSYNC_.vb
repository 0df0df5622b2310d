Public Class TSYNC_

#Region "Constructor"

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Count the main tabbed controls
        ' Set the number of collections we need for our map
        SetCollectionsNumber(Me.MainTabControl.TabPages.Count)

        ' run through our panels and add controls to their definition collection
        Dim nPanel = 0
        For Each tp As TabPage In Me.MainTabControl.TabPages
            For Each c As Control In tp.Controls
                ' Only children of each tab's containers are registered; controls placed directly
                ' on a tab are skipped.
                For Each c1 As Control In c.Controls
                    AddDpControl(c1, nPanel)
                Next
            Next
            ' Panel index follows tab order.
            nPanel += 1
        Next

        ' Add any initialization after the InitializeComponent() call.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    End Sub

#End Region

End Class
