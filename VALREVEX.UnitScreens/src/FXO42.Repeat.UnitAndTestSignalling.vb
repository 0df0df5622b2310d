''' <summary>
''' A unit screen for four channels, A to D. It hides its tab control while a new unit is bound, and
''' the unit's reported version decides whether the PCMcode controls or the lblulaw labels are
''' shown. Setting Unit refreshes the current tab through the same handler that tab changes use,
''' which copies the selected index into SelectedCollectionIndex. Each transmit and receive
''' test-signalling drop-down refills its list when it opens, filtered by the text of the
''' signalling-mode box with the same letter. Every handler passes exceptions to TransferError with
''' a context label instead of letting them escape.
''' </summary>
Public Class FXO42
    Inherits UnitBaseControl

    <System.CLSCompliant(False)> _
    Protected Overrides Property Unit As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As Global.VALREVEX.Service.Data.IUnit)
            ' The tab control stays hidden through loading, and Finally shows it again only for a
            ' non-null unit, even when an exception was caught.
            Try
                Me.MainTabControl.Visible = False
                Me.lblUnitName.Text = "2W FXO loading..."
                MyBase.Unit = value
                ' This Return still runs Finally, so a null unit leaves the tab control hidden.
                If value Is Nothing Then Return

                ' UnitOption is padded to two digits, so 3 gives "2W FXO (86445-03)".
                Me.lblUnitName.Text = "2W FXO (86445-" & UnitOption.ToString("00") & ")"

                Dim version As Integer
                ' If reading Version throws, version becomes -1 and the unit is handled like one
                ' below version 2.
                Try
                    version = value.Version
                Catch
                    version = -1
                End Try

                ' Units at version 2 or above get enabled, visible PCMcode controls. B to D copy A
                ' so that all four channels stay in step.
                Me.PCMcodeA.Enabled = (version >= 2)
                Me.PCMcodeB.Enabled = Me.PCMcodeA.Enabled
                Me.PCMcodeC.Enabled = Me.PCMcodeA.Enabled
                Me.PCMcodeD.Enabled = Me.PCMcodeA.Enabled

                Me.PCMcodeA.Visible = (version >= 2)
                Me.PCMcodeB.Visible = Me.PCMcodeA.Visible
                Me.PCMcodeC.Visible = Me.PCMcodeA.Visible
                Me.PCMcodeD.Visible = Me.PCMcodeA.Visible


                ' This is the complement of the PCMcode test, so each channel shows either its
                ' PCMcode control or its lblulaw label, never both.
                Me.lblulawA.Visible = (version < 2)
                Me.lblulawB.Visible = Me.lblulawA.Visible
                Me.lblulawC.Visible = Me.lblulawA.Visible
                Me.lblulawD.Visible = Me.lblulawA.Visible

                ' This is called directly with Nothing arguments, which is harmless because the
                ' handler never reads them.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                Me.MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property

    Private Sub MainTabControl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        Try
            Dim selectedIndex As Integer = Me.MainTabControl.SelectedIndex
            ' If SelectedIndex is -1, Item throws, and the Catch below handles it.
            Dim selectedTabPage As TabPage = Me.MainTabControl.TabPages.Item(selectedIndex)
            ' The page is hidden and a wait cursor is shown while SelectedCollectionIndex is
            ' assigned. On failure, the Catch restores both the cursor and the page's visibility.
            selectedTabPage.Visible = False

            Me.Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = selectedIndex
            Me.Cursor = Cursors.Default

            selectedTabPage.Visible = True

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If Me.MainTabControl.SelectedTab IsNot Nothing Then Me.MainTabControl.SelectedTab.Visible = True
            TransferError(ex, Me.Name & "MainTabControl_SelectedIndexChanged")
        End Try
    End Sub

    Private Sub XmtTestSigA_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.XmtTestSigA, Me.SignalingModeA)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigA_DropDown")
        End Try
    End Sub
    Private Sub XmtTestSigB_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.XmtTestSigB, Me.SignalingModeB)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigB_DropDown")
        End Try
    End Sub
    Private Sub XmtTestSigC_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.XmtTestSigC, Me.SignalingModeC)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigC_DropDown")
        End Try
    End Sub
    Private Sub XmtTestSigD_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.XmtTestSigD, Me.SignalingModeD)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigD_DropDown")
        End Try
    End Sub

    Private Sub RcvTestSigA_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.RcvTestSigA, Me.SignalingModeA)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigA_DropDown")
        End Try
    End Sub
    Private Sub RcvTestSigB_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.RcvTestSigB, Me.SignalingModeB)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigA_DropDown")
        End Try
    End Sub
    Private Sub RcvTestSigC_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.RcvTestSigC, Me.SignalingModeC)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigA_DropDown")
        End Try
    End Sub
    Private Sub RcvTestSigD_DropDown(sender As Object, e As System.EventArgs)
        Try
            PopulateTestSignalling(Me.RcvTestSigD, Me.SignalingModeD)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigA_DropDown")
        End Try
    End Sub
    Private Sub PopulateTestSignalling(TestSigCombo As valrevexComboBox, SignalingMode As valrevexComboBox)
        Try
            If Me.Unit Is Nothing Then Return
            ' valrevexGrpIndex is treated as 1-based: 0 or less means no group, and a value of 3
            ' looks up group 2.
            If TestSigCombo.valrevexGrpIndex <= 0 Then Return
            If SignalingMode.Text = "" Then Return
            ' The name says regex, but the value is only used as a trimmed prefix for StartsWith.
            Dim regex As String = Trim(SignalingMode.Text)
            Dim dp As Global.VALREVEX.Service.Data.IDatapoint = Global.VALREVEX.Service.Extensions.UnitExtensions.DatapointByName(Me.Unit, TestSigCombo.valrevexGrpIndex - 1, TestSigCombo.valrevexDpName)
            If dp Is Nothing Then Return
            Dim allowedValues As System.Array = dp.AllowedValues
            If allowedValues Is Nothing Then Return

            ' The old items are cleared only after the datapoint and its allowed values are found,
            ' so any early return leaves the previous list in place.
            TestSigCombo.Items.Clear()
            For index As Integer = 0 To allowedValues.Length - 1
                Dim obj As Object = allowedValues.GetValue(index)
                If obj Is Nothing Then Continue For
                Dim val As String = obj.ToString
                ' With mode text "AB", the filter keeps "AB1" and "-" but drops "B1". Null entries
                ' were already skipped above.
                If val.StartsWith(regex) OrElse val = "-" Then TestSigCombo.Items.Add(val)
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & "PopulateTestSignalling")
        End Try
    End Sub

End Class
