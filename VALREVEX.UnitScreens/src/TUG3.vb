''' <summary>
''' Lays out a tabbed unit screen in which each tab page maps to a collection index. The constructor
''' registers each page's enabled controls under that page's position. Changing tabs sets
''' SelectedCollectionIndex to the new page while that page is hidden and the cursor shows wait.
''' </summary>
Public Class TUG3
    Inherits UnitBaseControl

#Region "Class Variable"

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This instruction should be added by user. 
        SetCollectionsNumber(tabMain.TabPages.Count)

        Dim intIdx As Int32 = 0
        Dim tp As TabPage
        Dim ctr As Control, ctr2 As Control
        For Each tp In tabMain.TabPages
            For Each ctr In tp.Controls
                ' Only controls nested one container below the page are registered; controls
                ' placed directly on a page are skipped.
                For Each ctr2 In ctr.Controls
                    If ctr2.Enabled = True Then AddDpControl(ctr2, intIdx)
                Next
            Next
            ' The index advances once per page, so the first page's controls go to collection 0.
            intIdx += 1
        Next

        AddHandler tabMain.SelectedIndexChanged, AddressOf tab_SelectedIndexChanged
    End Sub

#End Region

#Region "Events"

    Private Sub tab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim loc_tab_page As TabPage = Nothing
        Try
            Dim loc_current_tab_page As Integer = tabMain.SelectedIndex

            loc_tab_page = tabMain.TabPages(loc_current_tab_page)
            ' The page stays hidden while the collection switches, and the Finally block shows it
            ' again even if the switch throws.
            loc_tab_page.Visible = False

            Me.Cursor = Windows.Forms.Cursors.WaitCursor

            SelectedCollectionIndex = loc_current_tab_page

            ' This runs only when the switch above succeeds.
            lblHelp.Text = ""
        Catch ex As Exception
            TransferError(ex, Me.Name & "tab_SelectedIndexChanged")
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
            If loc_tab_page IsNot Nothing Then loc_tab_page.Visible = True
        End Try
    End Sub

#End Region

End Class
