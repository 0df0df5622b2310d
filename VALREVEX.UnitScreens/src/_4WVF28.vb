' Fills a channel list with "-" followed by "1" to "24", calls SetCollectionsNumber with the tab
' count, and then passes nested controls from every tab page to AddDpControl along with that tab's
' index.
Partial Public Class _4WVF28
    Inherits UnitBaseControl
    Dim m_IsSdh As Boolean = False
    Dim ValidChannelsArray(24) As String

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Index 0 holds "-", so the 25-entry array ends at "24".
        ValidChannelsArray(0) = "-"
        For i As Integer = 1 To 24
            ValidChannelsArray(i) = i.ToString
        Next

        ' Called before any AddDpControl call, with one collection per tab.
        Me.SetCollectionsNumber(Me.MainTabControl.TabPages.Count)
        Dim tabIndex As Integer = 0
        For Each tp As TabPage In Me.MainTabControl.TabPages
            For Each containerControls As Control In tp.Controls
                ' Only controls one to four levels inside each container reach AddDpControl; the
                ' containers themselves and deeper controls are skipped.
                For Each ctrl As Control In containerControls.Controls
                    AddDpControl(ctrl, tabIndex)
                    For Each ctrl2 As Control In ctrl.Controls
                        AddDpControl(ctrl2, tabIndex)
                        For Each ctrl3 As Control In ctrl2.Controls
                            AddDpControl(ctrl3, tabIndex)
                            For Each ctrl4 As Control In ctrl3.Controls
                                AddDpControl(ctrl4, tabIndex)
                            Next
                        Next
                    Next
                Next
            Next
            ' Controls on the third tab get index 2.
            tabIndex += 1
        Next
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub
End Class
