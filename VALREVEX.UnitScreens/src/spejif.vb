Public Class spejif
    Inherits UnitBaseControl


    Sub New()
        InitializeComponent()
        Me.SetCollectionsNumber(Me.tabMain.TabPages.Count)

        Dim index As Integer = 0
        For Each tab As TabPage In tabMain.TabPages
            For Each ctrl As Control In tab.Controls
                ' Only enabled controls one level inside each tab's containers are registered;
                ' controls placed directly on a tab page or nested deeper get no data.
                For Each iCtrl As Control In ctrl.Controls
                    If iCtrl.Enabled Then
                        AddDpControl(iCtrl, index)
                    End If
                Next
            Next
            ' Collection index follows tab order, so reordering tabs changes which data set each
            ' tab selects.
            index += 1
        Next

        AddHandler tabMain.SelectedIndexChanged, AddressOf tab_SelectedIndexChanged
    End Sub

#Region "Tab Control Collections' Switching Management"
    Private Sub tab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim index As Integer = Me.tabMain.SelectedIndex
        Dim selectedTab As Windows.Forms.TabPage = Me.tabMain.TabPages.Item(index)

        Try
            'The following code works correctly for disabling the update of TabPages
            '(which needs to be updated when hidden with the selected collection)

            'Disable the Tab Page to Stop Updating Controls
            selectedTab.Visible = False

            'Activate the Wait Cursor
            Me.Cursor = Cursors.WaitCursor

            'Change to the new Selected Tab
            Me.SelectedCollectionIndex = index

            'Change the Mouse back to normal
            Me.Cursor = Cursors.Default

            'Now its safe to enable that tab group
            selectedTab.Visible = True
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            selectedTab.Visible = True
            TransferError(ex, Me.Name & "tab_SelectedIndexChanged")
        End Try
        Me.lblHelp.Text = ""
    End Sub
#End Region

End Class
