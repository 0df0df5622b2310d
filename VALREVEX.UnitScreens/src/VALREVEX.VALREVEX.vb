' A unit screen control, built on UnitBaseControl, whose controls come in A to D sets. Assigning
' Unit hides the tab control while it rebuilds. It reads the unit's version, shows the PCMcode
' selectors for version 2 and later or the lblulaw labels below that, then reruns the tab
' selection handler to load the selected tab. ConfigureValidate asks before Rack, Shelf or Slot
' edits are applied. Each test-signal combo refills its list on drop-down from a datapoint's
' allowed values, filtered by the same letter's signaling-mode text, and errors go to
' TransferError.
Imports VALREVEX.Service.Extensions

Partial Public Class FXO42
    Inherits UnitBaseControl

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            ' The tab control stays hidden until Finally, which shows it only for a non-null unit,
            ' so clearing the unit leaves the tab hidden and the label reading "Unit loading...".
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                MyBase.Unit = value
                ' Return still runs the Finally block, so a null unit ends with the tab control
                ' hidden.
                If value Is Nothing Then Return
                Dim version As Integer
                ' If Version() throws, -1 is used, which falls under version < 2 and gives the
                ' older layout.
                Try
                    version = value.Version()
                Catch
                    version = -1
                End Try
                ' Example: version 2 enables and shows all four PCMcode controls and hides the
                ' labels, while version 1 or -1 does the reverse.
                PCMcodeA.Enabled = version >= 2
                PCMcodeB.Enabled = PCMcodeA.Enabled
                PCMcodeC.Enabled = PCMcodeA.Enabled
                PCMcodeD.Enabled = PCMcodeA.Enabled
                PCMcodeA.Visible = version >= 2
                PCMcodeB.Visible = PCMcodeA.Visible
                PCMcodeC.Visible = PCMcodeA.Visible
                PCMcodeD.Visible = PCMcodeA.Visible
                lblulawA.Visible = version < 2
                lblulawB.Visible = lblulawA.Visible
                lblulawC.Visible = lblulawA.Visible
                lblulawD.Visible = lblulawA.Visible
                ' Called directly with Nothing arguments so the selected tab's collection is
                ' loaded for the new unit.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As System.Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = Not (value Is Nothing)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Cancel and UpdatePhysLocation are ByRef results read by the caller.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' When this condition is false, both outputs keep the values the caller passed in.
            If UnitIsLocal = False And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg += "You will not be able to Undo last changes. Proceed?"
                ' OK sets UpdatePhysLocation and leaves Cancel unchanged, and any other answer
                ' cancels the configuration.
                If MsgBox(msg, MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On an exception, the outputs are reset so configuration goes on without a location
            ' update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Pushes the selected tab index into SelectedCollectionIndex, hiding that page and showing a
    ''' wait cursor until it finishes.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' With no tab selected the index is -1, TabPages(-1) throws, and the empty outer Catch
            ' ignores it.
            Dim index As Integer = MainTabControl.SelectedIndex
            Dim CurrentTabPage As System.Windows.Forms.TabPage = MainTabControl.TabPages(index)
            CurrentTabPage.Visible = False
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            Try
                SelectedCollectionIndex = index
            Catch ex As Exception
                TransferError(ex, Me.Name & "MainTabControl_SelectedIndexChanged")
            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
                CurrentTabPage.Visible = True
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each transmit and receive drop-down handler pairs its combo with the signaling-mode combo of
    ''' the same letter.
    ''' </summary>
    Private Sub XmtTestSigA_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles XmtTestSigA.DropDown
        Try
            PopulateTestSignalling(XmtTestSigA, SignalingModeA)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigA_DropDown")
        End Try
    End Sub

    Private Sub XmtTestSigB_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmtTestSigB.DropDown
        Try
            PopulateTestSignalling(XmtTestSigB, SignalingModeB)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigB_DropDown")
        End Try
    End Sub

    Private Sub XmtTestSigC_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmtTestSigC.DropDown
        Try
            PopulateTestSignalling(XmtTestSigC, SignalingModeC)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigC_DropDown")
        End Try
    End Sub

    Private Sub XmtTestSigD_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmtTestSigD.DropDown
        Try
            PopulateTestSignalling(XmtTestSigD, SignalingModeD)
        Catch ex As Exception
            TransferError(ex, Me.Name & "XmtTestSigD_DropDown")
        End Try
    End Sub

    Private Sub RcvTestSigA_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RcvTestSigA.DropDown
        Try
            PopulateTestSignalling(RcvTestSigA, SignalingModeA)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigA_DropDown")
        End Try
    End Sub

    Private Sub RcvTestSigB_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RcvTestSigB.DropDown
        Try
            PopulateTestSignalling(RcvTestSigB, SignalingModeB)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigB_DropDown")
        End Try
    End Sub

    Private Sub RcvTestSigC_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RcvTestSigC.DropDown
        Try
            PopulateTestSignalling(RcvTestSigC, SignalingModeC)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigC_DropDown")
        End Try
    End Sub

    Private Sub RcvTestSigD_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RcvTestSigD.DropDown
        Try
            PopulateTestSignalling(RcvTestSigD, SignalingModeD)
        Catch ex As Exception
            TransferError(ex, Me.Name & "RcvTestSigD_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds TestSigCombo's items from its datapoint's allowed values, keeping those that start
    ''' with the signaling-mode text plus "-".
    ''' </summary>
    Private Sub PopulateTestSignalling(ByVal TestSigCombo As valrevexComboBox, ByVal SignalingMode As valrevexComboBox)
        Try
            If Unit Is Nothing Then Return
            ' The group index must be at least 1, because 1 is subtracted to get the datapoint
            ' group.
            If TestSigCombo.valrevexGrpIndex <= 0 Then Return
            If SignalingMode.Text = "" Then Return

            ' Whitespace-only mode text passes the check above but trims to "", and every value
            ' starts with "", so all allowed values are kept.
            Dim ListFirstK As String = Trim(SignalingMode.Text)


            Dim dp As Global.VALREVEX.Service.Data.IDatapoint
            ' valrevexGrpIndex counts from 1, so the datapoint group is one less. A combo with
            ' group index 1 reads group 0.
            dp = Unit.DatapointByName(TestSigCombo.valrevexGrpIndex - 1, TestSigCombo.valrevexDpName)
            If dp Is Nothing Then
                Exit Sub
            End If

            Dim allowedValues As Array
            allowedValues = dp.AllowedValues
            If allowedValues Is Nothing Then
                Exit Sub
            End If

            ' Items are cleared only after the datapoint and its values are found, so an early
            ' exit keeps the old list.
            TestSigCombo.Items.Clear()

            Dim i As Integer
            For i = 0 To allowedValues.Length - 1
                Dim obj As Object
                obj = allowedValues.GetValue(i)
                If Not obj Is Nothing Then
                    Dim StrValue As String = obj.ToString
                    ' Example: prefix "AB" with allowed values "AB1", "CD1" and "-" gives the list
                    ' "AB1" and "-".
                    If StrValue.StartsWith(ListFirstK) OrElse StrValue = "-" Then
                        TestSigCombo.Items.Add(StrValue)
                    End If
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & "PopulateTestSignalling")
        End Try

    End Sub


End Class
