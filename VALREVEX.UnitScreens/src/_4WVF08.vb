' Screen for one unit, built on UnitBaseControl, whose tab pages each hold their own set of
' datapoint controls. The constructor registers the controls of each tab under that tab's position
' and wires tab changes to SelectedCollectionIndex, so only the visible tab's collection is
' active. Assigning a Unit stores its Sdh flag and refreshes the current tab. The remaining
' handlers enable or disable dependent fields, fill the hook-pattern lists from a datapoint's
' allowed values filtered by tag, and ask the user to confirm Rack, Shelf or Slot edits before
' configuring.
Imports VALREVEX

Imports VALREVEX.Service.Extensions

Public Class _4WVF08
    Inherits UnitBaseControl

    ' Used to check if unit supports SDH
    Private m_IsSdh As Boolean = False


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' Position of the tab page being scanned, raised once per page, so controls on the first
        ' tab go to collection 0 and those on the second to collection 1, matching SelectedIndex
        ' later.
        Dim nIndex = 0
        'Find all controls named with a valrevexDpName, a.k.a Datapoint controls
        For Each MainTabPage As TabPage In Me.MainTabControl.TabPages
            'All controls in the tab pages
            For Each groupControl As Control In MainTabPage.Controls
                'All controls in these controls
                For Each childControl As Control In groupControl.Controls
                    'Finally, start adding all the controls to the datapoint collection
                    ' if they have a valrevexDpName property and the Unit controls a datapoint named by it.
                    Me.AddDpControl(childControl, nIndex)

                    ' Only two levels below each group control are scanned, the children and their
                    ' direct children.
                    For Each sub_control As Control In childControl.Controls
                        Me.AddDpControl(sub_control, nIndex)
                    Next
                Next
            Next
            nIndex = nIndex + 1
        Next

        ' Attached after every control is registered, so a tab change switches to a collection
        ' that is already filled.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    End Sub

#Region " Property Accessors "

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            Try
                Me.lblUnitName.Text = "Unit loading..."
                MyBase.Unit = value
                ' Returning here still runs the Finally block, which hides the tab control when no
                ' unit is set.
                If value Is Nothing Then Return

                m_IsSdh = Unit.Sdh


                ' Called directly to activate the selected tab's collection for the new unit; the
                ' handler does not use its sender or event arguments.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' Runs on success, early return and exception alike, so the tabs stay visible for
                ' any non-null unit even if loading failed.
                Me.MainTabControl.Visible = Not (value Is Nothing)
            End Try
        End Set
    End Property

    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)

        Try

            ' And binds tighter than OrElse, so the local-unit check applies only to the Rack
            ' edit: the test is (Not UnitIsLocal And Rack.IsEdited) OrElse Shelf.IsEdited OrElse
            ' Slot.IsEdited. When none of these hold, neither ByRef flag is changed.
            If Not UnitIsLocal And Rack.IsEdited OrElse _
            Shelf.IsEdited OrElse _
            Slot.IsEdited Then

                Dim strMquestion As String

                strMquestion = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                strMquestion &= "This will cause the unit view to reload at the end of configuration and Undo " & _
                                "function will not be available for all previous configurations for this unit in this " & _
                                "session. "
                strMquestion &= "You will not be able to Undo last changes. " & _
                                "Proceed?"

                ' OK keeps the configuration and asks for the physical location update; Cancel
                ' sets Cancel and clears UpdatePhysLocation.
                If MsgBox(strMquestion, _
                   MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, _
                  "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then

                    UpdatePhysLocation = True
                Else

                    Cancel = True
                    UpdatePhysLocation = False
                End If

            End If

        Catch ex As Exception

            ' On any error both flags are forced to False, whatever the caller passed in.
            Cancel = False
            UpdatePhysLocation = False
        End Try

    End Sub

#End Region

#Region " Control Event Handlers "

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'We hide the control and re-show to refresh datapoints only shown on this tab
            Dim index As Integer = MainTabControl.SelectedIndex
            ' With no tab selected, SelectedIndex is -1 and this lookup throws, which is caught
            ' and reported below.
            Dim TP As TabPage = MainTabControl.TabPages(index)

            ' The page is hidden while the collection switches and shown again afterwards, so its
            ' datapoints are redrawn for the new collection.
            TP.Visible = False
            Me.Cursor = Cursors.WaitCursor
            Me.SelectedCollectionIndex = index
            Me.Cursor = Cursors.Default
            TP.Visible = True

        Catch ex As Exception
            TransferError(ex, Me.Name & "MainTabControl_SelectedIndexChanged")
        End Try
    End Sub

    Private Sub Addressable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Addressable1.CheckedChanged
        Try
            ' The three address labels follow the checkbox, and the three address fields get the
            ' opposite DisableText value.
            Dim IsChecked As Boolean = Addressable1.Checked
            lblXmtAddress1.Enabled = IsChecked
            lblRcvAddress1.Enabled = IsChecked
            lblExpAddress1.Enabled = IsChecked
            XmtAddress1.valrevexDisableText = Not (IsChecked)
            RcvAddress1.valrevexDisableText = Not (IsChecked)
            ExpAddress1.valrevexDisableText = Not (IsChecked)
        Catch ex As Exception
            TransferError(ex, Me.Name & "Addressable_CheckedChanged")
        End Try
    End Sub


    Private Sub PopulateHookPattern(ByVal HookPattern As valrevexComboBox)
        Try

            ' The guards below run before Items.Clear, so on any early exit the list keeps its
            ' earlier items.
            If Unit Is Nothing Then Exit Sub
            ' valrevexGrpIndex is 1-based, while DatapointByName takes a 0-based group. For
            ' example, 1 becomes group 0.
            If HookPattern.valrevexGrpIndex <= 0 Then Exit Sub

            If HookPattern.Text = "" Then Exit Sub

            ' Find the datapoint
            Dim dp As Global.VALREVEX.Service.Data.IDatapoint = _
                        Unit.DatapointByName( _
                              HookPattern.valrevexGrpIndex - 1, _
                              HookPattern.valrevexDpName)

            If Not dp Is Nothing Then
                ' Get the values
                Dim values As Array = dp.AllowedValues
                Dim tags As Array = dp.AllowedTags

                ' Both arrays are read by the same index i, so tags needs at least as many entries
                ' as values; a shorter tags array throws inside the loop and is reported by the
                ' Catch.
                If values Is Nothing Or tags Is Nothing Then Exit Sub

                ' The list is rebuilt on every dropdown, so it follows the current m_IsSdh value.
                HookPattern.Items.Clear()
                If m_IsSdh Then
                    For i As Integer = 0 To values.GetUpperBound(0)
                        ' SDH units keep only values whose tag is 1, 6, 11 or 16. For tags {2, 3,
                        ' 7} no value is kept.
                        Select Case CInt(tags.GetValue(i))
                            Case 1, 6, 11, 16
                                ' EURO
                            Case Else
                                Continue For
                        End Select

                        HookPattern.Items.Add(values.GetValue(i))
                    Next
                Else
                    ' Remove EURO
                    For i As Integer = 0 To values.GetUpperBound(0)
                        Dim iTag = CInt(tags.GetValue(i))

                        ' Non-SDH units keep every value except the one tagged 3. For tags {2, 3,
                        ' 7} the values tagged 2 and 7 are kept.
                        Select Case iTag
                            Case 3
                            Case Else
                                HookPattern.Items.Add(values.GetValue(i))
                        End Select
                    Next


                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & "PopulateHookPattern")
        End Try
    End Sub

    ''' <summary>
    ''' Both hook-pattern lists are filled by PopulateHookPattern only when they are opened.
    ''' </summary>
    Private Sub HookPattern_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles OffHookPattern1.DropDown
        PopulateHookPattern(OffHookPattern1)
    End Sub
    Private Sub OnHookPattern1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnHookPattern1.DropDown
        PopulateHookPattern(OnHookPattern1)
    End Sub

    Private Sub SignallingType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignallingType1.TextChanged

        ' Disable OnHook/OffHook Pattern if SignallingType is PBX-Forced or USER-Forced

        Try
            If Unit Is Nothing Then Exit Sub

            ' Only SignallingType1 raises this event, so sender is always that combo box.
            Dim ct As valrevexComboBox = sender

            If ct.Text = "" Then Exit Sub

            ' A tag of 0 sets state True, which disables the six signalling labels and fields; any
            ' other tag enables them.
            Dim upd As Integer = ct.ValueTag(ct.Text)
            Dim state As Boolean = (upd = 0)


            lblOffHookPattern1.Enabled = Not (state)
            lblOnHookPattern1.Enabled = Not (state)
            lblXmtSigTestMode1.Enabled = Not (state)
            lblRcvSigTestMode1.Enabled = Not (state)
            lblE_Status1.Enabled = Not (state)
            lblM_Status1.Enabled = Not (state)

            OffHookPattern1.valrevexDisableText = state
            OnHookPattern1.valrevexDisableText = state
            XmtSigTestMode1.valrevexDisableText = state
            RcvSigTestMode1.valrevexDisableText = state
            E_Status1.valrevexDisableText = state
            M_Status1.valrevexDisableText = state

        Catch ex As Exception
            TransferError(ex, Me.Name & "SignallingType_TextChanged")
        End Try

    End Sub

#Region " OnHookPattern1_OnCbValueChanged "

    Private Sub OnHookPattern_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles OnHookPattern1.OnCbValueChanged

        Try
            ' When the new on-hook pattern equals the off-hook pattern, the control's Cancel is
            ' called, so the two patterns are not set to the same value from this side.
            If (cb.Text = OffHookPattern1.Text) Then CType(cb, DatapointCustomControl).Cancel()

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnHookPattern_OnCbValueChanged")
        End Try

    End Sub

    Private Sub OffHookPattern_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles OffHookPattern1.OnCbValueChanged

        Try
            ' Mirror of the check above for the off-hook list.
            If (cb.Text = OnHookPattern1.Text) Then CType(cb, DatapointCustomControl).Cancel()

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OffHookPattern_OnCbValueChanged")
        End Try

    End Sub

#End Region

    Private Sub Package1Version_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package1Version.TextChanged

        Try
            If Unit Is Nothing Then Exit Sub
            If Package1Version Is Nothing Then Exit Sub
            If Package1Version.Text = "" Then Exit Sub

            ' A version of "-" sets DisableText on the status field; Package1Status_TextChanged
            ' reads that flag when the status text next changes.
            Package1Status.valrevexDisableText = (Package1Version.Text = "-")

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Package1Version_TextChanged")
        End Try

    End Sub

    Private Sub Package2Version_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package2Version.TextChanged

        Try

            If Unit Is Nothing Then Exit Sub
            If Package2Version Is Nothing Then Exit Sub
            If Package2Version.Text = "" Then Exit Sub


            Package2Status.valrevexDisableText = (Package2Version.Text = "-")

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Package2Version_TextChanged")
        End Try

    End Sub

    Private Sub Package1Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package1Status.TextChanged

        Try

            If Unit Is Nothing Then Exit Sub
            If Package1Status Is Nothing Then Exit Sub
            If Package1Status.Text = "" Then Exit Sub

            Dim rebootState As Boolean

            ' Flash state
            Dim flash As Boolean = False

            rebootState = True

            ' A disabled status always shows BootPackage1 disabled and hides Reboot1.
            If Package1Status.valrevexDisableText Then
                flash = True
                rebootState = False
            Else
                Dim statusTag As Integer = Package1Status.ValueTag(Package1Status.Text)
                ' Tag 1 shows Reboot1 enabled and hides BootPackage1. A tag above 2 shows
                ' BootPackage1 disabled, and any other tag shows it enabled. For tag 3, flash is
                ' True and rebootState is False.
                flash = (statusTag > 2)
                rebootState = (statusTag = 1)
            End If

            If (rebootState) Then
                Reboot1.Visible = True
                Reboot1.valrevexDisableText = False

                BootPackage1.Visible = False
                BootPackage1.valrevexDisableText = True
            Else
                Reboot1.Visible = False
                Reboot1.valrevexDisableText = True

                BootPackage1.Visible = True
                BootPackage1.valrevexDisableText = flash
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Package1Status_TextChanged")
        End Try

    End Sub
    ''' <summary>
    ''' Same status logic as Package1Status_TextChanged, applied to Reboot2 and BootPackage2.
    ''' </summary>
    Private Sub Package2Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package2Status.TextChanged

        Try

            If Unit Is Nothing Then Exit Sub
            If Package2Status Is Nothing Then Exit Sub
            If Package2Status.Text = "" Then Exit Sub

            Dim rebootState As Boolean

            ' Flash state
            Dim flash As Boolean = False

            rebootState = True

            If Package2Status.valrevexDisableText Then
                flash = True
                rebootState = False
            Else
                Dim statusTag As Integer = Package2Status.ValueTag(Package2Status.Text)
                flash = (statusTag > 2)
                rebootState = (statusTag = 1)
            End If

            If (rebootState) Then
                Reboot2.Visible = True
                Reboot2.valrevexDisableText = False

                BootPackage2.Visible = False
                BootPackage2.valrevexDisableText = True
            Else
                Reboot2.Visible = False
                Reboot2.valrevexDisableText = True

                BootPackage2.Visible = True
                BootPackage2.valrevexDisableText = flash
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".Package2Status_TextChanged")
        End Try
    End Sub

#End Region

End Class
