' Code-behind for a unit screen that configures four numbered rows of channel settings
' (addressing, signalling, hook patterns, PCM code, channel selection) and two software packages.
' Assigning a unit through the Unit property caches its Sdh flag and pushes the current tab index
' into SelectedCollectionIndex. The event handlers then keep each row's dependent controls in
' step: a checkbox or a signalling tag enables or disables that row's fields, and drop-downs are
' rebuilt from the unit's datapoints or from ValidChannelsArray each time they open. Each handler
' routes an unexpected exception to TransferError with its own name instead of letting it escape.
Imports ValrevexBase.Extensions.MathExtensions
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions


Partial Public Class _4WVF28
    Inherits UnitBaseControl

#Region "Properties"
    ''' <summary>
    ''' The getter passes straight through to the base class. The setter hides the tab control while
    ''' the unit is attached, then shows it again in Finally, so the tabs stay hidden whenever
    ''' Nothing is assigned or the load fails before the base assignment.
    ''' </summary>
    <CLSCompliant(False)> Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                MyBase.Unit = value
                ' Exit Property still runs the Finally block, so a Nothing unit leaves
                ' MainTabControl hidden with the "Unit loading..." caption showing.
                If value Is Nothing Then Exit Property

                ' m_IsSdh is read later by PopulateHookPattern to pick which hook pattern tags to
                ' offer, so it must be set before any hook pattern drop-down is opened.
                m_IsSdh = Unit.Sdh
                ' Called directly with Nothing arguments to apply the already-selected tab to the
                ' new unit; the handler ignores sender and e, so this is equivalent to a real tab
                ' change.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = Not value Is Nothing
            End Try
        End Set
    End Property

#End Region

#Region "Configuration"

    ''' <summary>
    ''' Runs before configuration is applied. It asks for confirmation only when the rack, shelf or
    ''' slot fields are edited, and reports through the two ByRef flags: OK sets UpdatePhysLocation,
    ''' Cancel sets Cancel and clears UpdatePhysLocation. When no location field is edited, both
    ''' flags keep the values the caller passed in.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so the UnitIsLocal test applies only to the Rack
            ' term; an edited Shelf or Slot shows the prompt whether or not the unit is local.
            If Not (UnitIsLocal) And Rack.IsEdited = True OrElse Shelf.IsEdited = True OrElse Slot.IsEdited = True Then
                Dim Msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                Msg += "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations " & _
                        "for this unit in this session. "
                Msg += "You will not be able to Undo last changes. Proceed?"
                If MsgBox(Msg, MsgBoxStyle.Exclamation + vbOKCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' Any exception while building or showing the prompt leaves configuration uncancelled
            ' and with no physical-location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

#End Region

#Region "Event Handcling"

    ''' <summary>
    ''' Copies the selected tab index into SelectedCollectionIndex while that page is hidden and the
    ''' wait cursor is shown. It is called on tab changes and from the Unit setter.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim index As Integer = MainTabControl.SelectedIndex
            ' With no tab selected, SelectedIndex is -1 and TabPages(-1) throws, so the exception
            ' goes to TransferError and SelectedCollectionIndex is not changed.
            Dim tp As TabPage = MainTabControl.TabPages(index)
            tp.Visible = False
            Cursor = Cursors.WaitCursor
            ' The page is hidden before this assignment and shown after it, so whatever this
            ' setter loads is not drawn half-built.
            SelectedCollectionIndex = index
            Cursor = Cursors.Default
            tp.Visible = True
        Catch ex As Exception
            TransferError(ex, Name & "MainTabControl_SelectedIndexChanged")
        End Try
    End Sub

    ''' <summary>
    ''' valrevexDpArrayIndex 0 to 3 selects row 1 to 4. Checking the box enables the row's three
    ''' address labels and un-disables its transmit, receive and expected address fields; unchecking
    ''' reverses both. Any other index changes nothing.
    ''' </summary>
    Private Sub Addressable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Addressable1.CheckedChanged, Addressable2.CheckedChanged, Addressable3.CheckedChanged, Addressable4.CheckedChanged
        Try
            Dim CB As valrevexCheckBox = CType(sender, valrevexCheckBox)
            Dim ena As Boolean = CB.Checked
            Select Case CB.valrevexDpArrayIndex
                Case 0
                    lblXmtAddress1.Enabled = ena
                    lblRcvAddress1.Enabled = ena
                    lblExpAddress1.Enabled = ena
                    XmtAddress1.valrevexDisableText = (Not ena)
                    RcvAddress1.valrevexDisableText = (Not ena)
                    ExpAddress1.valrevexDisableText = (Not ena)

                Case 1
                    lblXmtAddress2.Enabled = ena
                    lblRcvAddress2.Enabled = ena
                    lblExpAddress2.Enabled = ena
                    XmtAddress2.valrevexDisableText = (Not ena)
                    RcvAddress2.valrevexDisableText = (Not ena)
                    ExpAddress2.valrevexDisableText = (Not ena)

                Case 2
                    lblXmtAddress3.Enabled = ena
                    lblRcvAddress3.Enabled = ena
                    lblExpAddress3.Enabled = ena
                    XmtAddress3.valrevexDisableText = (Not ena)
                    RcvAddress3.valrevexDisableText = (Not ena)
                    ExpAddress3.valrevexDisableText = (Not ena)

                Case 3
                    lblXmtAddress4.Enabled = ena
                    lblRcvAddress4.Enabled = ena
                    lblExpAddress4.Enabled = ena
                    XmtAddress4.valrevexDisableText = (Not ena)
                    RcvAddress4.valrevexDisableText = (Not ena)
                    ExpAddress4.valrevexDisableText = (Not ena)

            End Select
        Catch ex As Exception
            TransferError(ex, Name & "Addressable_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the items of one hook pattern combo from the AllowedValues and AllowedTags of its
    ''' datapoint. The two arrays are read as parallel, index by index, up to the upper bound of the
    ''' values array. If either array is missing, the existing items are left untouched.
    ''' </summary>
    Private Sub PopulateHookPattern(ByVal HookPattern As valrevexComboBox)
        Try
            If Unit Is Nothing Then Exit Sub
            ' valrevexGrpIndex is treated as 1-based: 0 or less skips the lookup, and a combo with
            ' group index 2 looks up datapoint group 1.
            If HookPattern.valrevexGrpIndex <= 0 Then Exit Sub
            ' An empty combo text also leaves the current item list as it is.
            If HookPattern.Text = "" Then Exit Sub
            Dim dp As IDatapoint = Unit.DatapointByName(HookPattern.valrevexGrpIndex - 1, HookPattern.valrevexDpName)
            If Not dp Is Nothing Then
                Dim values As Array = dp.AllowedValues
                Dim tags As Array = dp.AllowedTags
                ' And evaluates both sides, so both null checks run; Items is cleared only when
                ' both arrays exist.
                If (Not values Is Nothing) And (Not tags Is Nothing) Then
                    HookPattern.Items.Clear()
                    Dim x As Integer
                    ' Example: tags {1, 2, 3, 6} paired with values {A, B, C, D}. In SDH mode only
                    ' tags 1, 6, 11 and 16 pass, giving A and D. Otherwise only tag 3 is dropped,
                    ' giving A, B and D.
                    If m_IsSdh Then
                        ' SDH
                        For x = 0 To values.GetUpperBound(0)
                            Select Case Convert.ToInt32(tags.GetValue(x))
                                Case 1, 6, 11, 16
                                    HookPattern.Items.Add(values.GetValue(x))
                            End Select
                        Next
                    Else
                        For x = 0 To values.GetUpperBound(0)
                            Dim tagint As Integer = Convert.ToInt32(tags.GetValue(x))
                            Select Case tagint
                                ' The empty Case 3 branch skips values tagged 3, and every other
                                ' tag falls through to Case Else and is added.
                                Case 3
                                Case Else
                                    HookPattern.Items.Add(values.GetValue(x))
                            End Select
                        Next
                    End If
                End If

            End If
        Catch ex As Exception
            TransferError(ex, Name & "PopulateHookPattern")
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all eight on-hook and off-hook combos, so each combo's list is rebuilt
    ''' from the unit every time it opens, using the current m_IsSdh.
    ''' </summary>
    Private Sub OffHookPattern1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles OffHookPattern1.DropDown, OffHookPattern2.DropDown, OffHookPattern3.DropDown, OffHookPattern4.DropDown, _
        OnHookPattern1.DropDown, OnHookPattern2.DropDown, OnHookPattern3.DropDown, OnHookPattern4.DropDown
        If Unit Is Nothing Then Exit Sub
        Dim cb As valrevexComboBox = CType(sender, valrevexComboBox)
        PopulateHookPattern(cb)
    End Sub

    ''' <summary>
    ''' Enables or disables the six hook, test-mode and E/M status fields of the row that the
    ''' signalling combo belongs to, based on the tag of the selected signalling value.
    ''' </summary>
    Private Sub SignallingType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignallingType1.TextChanged, SignallingType2.TextChanged, SignallingType3.TextChanged, SignallingType4.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim disable As Boolean
            ' validate combo text change
            Dim CB As valrevexComboBox = CType(sender, valrevexComboBox)
            If CB.Text = "" Then Exit Sub
            ' ValueTag maps the displayed text to its numeric tag. Only tag 0 disables the row:
            ' for example, tag 0 disables all six fields and their labels, while tag 2 enables
            ' them. Empty text exits earlier and changes nothing.
            Dim ST As Integer = CB.ValueTag(CB.Text)
            disable = (ST = 0)
            Select Case CB.valrevexDpArrayIndex
                Case 0
                    lblOffHookPattern1.Enabled = (Not disable)
                    lblOnHookPattern1.Enabled = (Not disable)
                    lblXmtSigTestMode1.Enabled = (Not disable)
                    lblRcvSigTestMode1.Enabled = (Not disable)
                    lblE_Status1.Enabled = (Not disable)
                    lblM_Status1.Enabled = (Not disable)

                    OffHookPattern1.valrevexDisableText = disable
                    OnHookPattern1.valrevexDisableText = disable
                    XmtSigTestMode1.valrevexDisableText = disable
                    RcvSigTestMode1.valrevexDisableText = disable
                    E_Status1.valrevexDisableText = disable
                    M_Status1.valrevexDisableText = disable

                Case 1
                    lblOffHookPattern2.Enabled = (Not disable)
                    lblOnHookPattern2.Enabled = (Not disable)
                    lblXmtSigTestMode2.Enabled = (Not disable)
                    lblRcvSigTestMode2.Enabled = (Not disable)
                    lblE_Status2.Enabled = (Not disable)
                    lblM_Status2.Enabled = (Not disable)

                    OffHookPattern2.valrevexDisableText = disable
                    OnHookPattern2.valrevexDisableText = disable
                    XmtSigTestMode2.valrevexDisableText = disable
                    RcvSigTestMode2.valrevexDisableText = disable
                    E_Status2.valrevexDisableText = disable
                    M_Status2.valrevexDisableText = disable

                Case 2
                    lblOffHookPattern3.Enabled = (Not disable)
                    lblOnHookPattern3.Enabled = (Not disable)
                    lblXmtSigTestMode3.Enabled = (Not disable)
                    lblRcvSigTestMode3.Enabled = (Not disable)
                    lblE_Status3.Enabled = (Not disable)
                    lblM_Status3.Enabled = (Not disable)

                    OffHookPattern3.valrevexDisableText = disable
                    OnHookPattern3.valrevexDisableText = disable
                    XmtSigTestMode3.valrevexDisableText = disable
                    RcvSigTestMode3.valrevexDisableText = disable
                    E_Status3.valrevexDisableText = disable
                    M_Status3.valrevexDisableText = disable

                Case 3
                    lblOffHookPattern4.Enabled = (Not disable)
                    lblOnHookPattern4.Enabled = (Not disable)
                    lblXmtSigTestMode4.Enabled = (Not disable)
                    lblRcvSigTestMode4.Enabled = (Not disable)
                    lblE_Status4.Enabled = (Not disable)
                    lblM_Status4.Enabled = (Not disable)

                    OffHookPattern4.valrevexDisableText = disable
                    OnHookPattern4.valrevexDisableText = disable
                    XmtSigTestMode4.valrevexDisableText = disable
                    RcvSigTestMode4.valrevexDisableText = disable
                    E_Status4.valrevexDisableText = disable
                    M_Status4.valrevexDisableText = disable
            End Select
        Catch ex As Exception
            TransferError(ex, Name & "SignallingType_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds Channel1's list from ValidChannelsArray so it cannot offer a channel already chosen
    ''' on another row. Nothing happens while Channel1's text is empty or the array is Nothing.
    ''' </summary>
    Private Sub Channel1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel1.DropDown
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Channel1 Is Nothing AndAlso Channel1.Text <> "" AndAlso Not ValidChannelsArray Is Nothing Then
                If Channel1.Items.Count > 0 Then
                    Channel1.Items.Clear()
                End If
                For Each Item As String In ValidChannelsArray
                    ' Case order matters. "-" is always kept, and Channel1's own current value is
                    ' tested before the other rows', so it stays even if another row shows the
                    ' same value. Values matching Channel2 to Channel4 fall into empty cases and
                    ' are dropped.
                    Select Case Item
                        Case "-"
                            Channel1.Items.Add(Item)
                        ' Example: array {"-", "1", "2", "3"}, with Channel1 "1", Channel2 "2",
                        ' Channel3 "3" and Channel4 "-". Channel1's list becomes "-" and "1".
                        Case Is = Channel1.Text
                            Channel1.Items.Add(Item)
                        Case Is = Channel2.Text
                        Case Is = Channel3.Text
                        Case Is = Channel4.Text
                        Case Else
                            Channel1.Items.Add(Item)
                    End Select
                Next Item
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Channel1_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same filtering as Channel1_DropDown, with Channel2 keeping its own value and excluding the
    ''' values of Channel1, Channel3 and Channel4.
    ''' </summary>
    Private Sub Channel2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel2.DropDown
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Channel2 Is Nothing AndAlso Channel2.Text <> "" AndAlso Not ValidChannelsArray Is Nothing Then
                If Channel2.Items.Count > 0 Then
                    Channel2.Items.Clear()
                End If
                For Each Item As String In ValidChannelsArray
                    Select Case Item
                        Case "-"
                            Channel2.Items.Add(Item)
                        Case Is = Channel2.Text
                            Channel2.Items.Add(Item)
                        Case Is = Channel1.Text
                        Case Is = Channel3.Text
                        Case Is = Channel4.Text
                        Case Else
                            Channel2.Items.Add(Item)
                    End Select
                Next Item
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Channel2_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same filtering as Channel1_DropDown, with Channel3 keeping its own value and excluding the
    ''' other three rows' values.
    ''' </summary>
    Private Sub Channel3_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel3.DropDown
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Channel3 Is Nothing AndAlso Channel3.Text <> "" AndAlso Not ValidChannelsArray Is Nothing Then
                If Channel3.Items.Count > 0 Then
                    Channel3.Items.Clear()
                End If
                For Each Item As String In ValidChannelsArray
                    Select Case Item
                        Case "-"
                            Channel3.Items.Add(Item)
                        Case Is = Channel3.Text
                            Channel3.Items.Add(Item)
                        Case Is = Channel1.Text
                        Case Is = Channel2.Text
                        Case Is = Channel4.Text
                        Case Else
                            Channel3.Items.Add(Item)
                    End Select
                Next Item
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Channel3_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same filtering as Channel1_DropDown, with Channel4 keeping its own value and excluding the
    ''' other three rows' values.
    ''' </summary>
    Private Sub Channel4_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Channel4.DropDown
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Channel4 Is Nothing AndAlso Channel4.Text <> "" AndAlso Not ValidChannelsArray Is Nothing Then
                If Channel4.Items.Count > 0 Then
                    Channel4.Items.Clear()
                End If
                For Each Item As String In ValidChannelsArray
                    Select Case Item
                        Case "-"
                            Channel4.Items.Add(Item)
                        Case Is = Channel4.Text
                            Channel4.Items.Add(Item)
                        Case Is = Channel1.Text
                        Case Is = Channel2.Text
                        Case Is = Channel3.Text
                        Case Else
                            Channel4.Items.Add(Item)
                    End Select
                Next Item
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Channel4_DropDown")
        End Try
    End Sub

    ' validate the On Hook value
    Private Sub OnHookPattern_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles OnHookPattern1.OnCbValueChanged, OnHookPattern2.OnCbValueChanged, OnHookPattern3.OnCbValueChanged, OnHookPattern4.OnCbValueChanged
        ' Compares the new on-hook text with the off-hook text of the same row, chosen by
        ' valrevexDpArrayIndex, and calls Cancel on the combo when they are equal, so that value
        ' change is rejected.
        Try
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    If cb.Text = OffHookPattern1.Text Then CType(cb, DatapointCustomControl).Cancel()
                Case 1
                    If cb.Text = OffHookPattern2.Text Then CType(cb, DatapointCustomControl).Cancel()
                Case 2
                    If cb.Text = OffHookPattern3.Text Then CType(cb, DatapointCustomControl).Cancel()
                Case 3
                    If cb.Text = OffHookPattern4.Text Then CType(cb, DatapointCustomControl).Cancel()
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".OnHookPattern_OnCbValueChanged")
        End Try
    End Sub

    ' validate the Off Hook value
    Private Sub OffHookPattern_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles OffHookPattern1.OnCbValueChanged, OffHookPattern2.OnCbValueChanged, OffHookPattern3.OnCbValueChanged, OffHookPattern4.OnCbValueChanged
        ' Mirror of the on-hook check: an off-hook value equal to the same row's on-hook value is
        ' rejected through Cancel. Indices outside 0 to 3 are not checked.
        Try
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    If cb.Text = OnHookPattern1.Text Then CType(cb, DatapointCustomControl).Cancel()
                Case 1
                    If cb.Text = OnHookPattern2.Text Then CType(cb, DatapointCustomControl).Cancel()
                Case 2
                    If cb.Text = OnHookPattern3.Text Then CType(cb, DatapointCustomControl).Cancel()
                Case 3
                    If cb.Text = OnHookPattern4.Text Then CType(cb, DatapointCustomControl).Cancel()
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".OffHookPattern_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Any of the four PCM code combos copies its new text into all four, including itself, so
    ''' every row shows the same PCM code after a change.
    ''' </summary>
    Private Sub PCMcode_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles PCMcode1.OnCbValueChanged, PCMcode2.OnCbValueChanged, PCMcode3.OnCbValueChanged, PCMcode4.OnCbValueChanged
        Try
            Dim Txt As String = cb.Text
            PCMcode1.Text = Txt
            PCMcode2.Text = Txt
            PCMcode3.Text = Txt
            PCMcode4.Text = Txt
        Catch ex As Exception
            TransferError(ex, Name & ".PCMcode_SelectedValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' A version of "-" puts Package1Status into the disabled state, and any other non-empty
    ''' version enables it. Empty text leaves it unchanged.
    ''' </summary>
    Private Sub Package1Version_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package1Version.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Package1Version Is Nothing Then
                If Package1Version.Text <> "" Then
                    Package1Status.valrevexDisableText = Package1Version.Text = "-"
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Package1Version_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as Package1Version_TextChanged, applied to Package2Status.
    ''' </summary>
    Private Sub Package2Version_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package2Version.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Package2Version Is Nothing Then
                If Package2Version.Text <> "" Then
                    Package2Status.valrevexDisableText = Package2Version.Text = "-"
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Package2Version_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Decides which of Reboot1 and BootPackage1 is shown. Exactly one is visible after a non-empty
    ''' status change, and the hidden one is also disabled.
    ''' </summary>
    Private Sub Package1Status_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package1Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Package1Status Is Nothing Then
                If Package1Status.Text <> "" Then
                    Dim st As Integer
                    Dim Disable As Boolean = False
                    Dim DefaultEnable As Boolean = True
                    ' A disabled status (set when the package version is "-") skips the tag lookup
                    ' and shows BootPackage1 in its disabled state.
                    If Package1Status.valrevexDisableText Then
                        Disable = True
                        DefaultEnable = False
                    Else
                        ' Example tags: 1 shows an enabled Reboot1; 2 shows an enabled
                        ' BootPackage1; 3 or higher shows a disabled BootPackage1. Tag 0 also
                        ' shows BootPackage1 enabled, because it is neither 1 nor greater than 2.
                        st = Package1Status.ValueTag(Package1Status.Text)
                        Disable = st > 2
                        DefaultEnable = st = 1
                    End If

                    If DefaultEnable Then
                        Reboot1.Visible = True
                        Reboot1.valrevexDisableText = False
                        BootPackage1.Visible = False
                        BootPackage1.valrevexDisableText = True
                    Else
                        Reboot1.Visible = False
                        Reboot1.valrevexDisableText = True
                        BootPackage1.Visible = True
                        BootPackage1.valrevexDisableText = Disable
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Package1Status_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same decision as Package1Status_TextChanged, applied to Package2Status, Reboot2 and
    ''' BootPackage2.
    ''' </summary>
    Private Sub Package2Status_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package2Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Not Package2Status Is Nothing Then
                If Package2Status.Text <> "" Then
                    Dim st As Integer
                    Dim Disable As Boolean = False
                    Dim DefaultEnable As Boolean = True
                    If Package2Status.valrevexDisableText Then
                        Disable = True
                        DefaultEnable = False
                    Else
                        st = Package2Status.ValueTag(Package2Status.Text)
                        Disable = st > 2
                        DefaultEnable = st = 1
                    End If

                    If DefaultEnable Then
                        Reboot2.Visible = True
                        Reboot2.valrevexDisableText = False
                        BootPackage2.Visible = False
                        BootPackage2.valrevexDisableText = True
                    Else
                        Reboot2.Visible = False
                        Reboot2.valrevexDisableText = True
                        BootPackage2.Visible = True
                        BootPackage2.valrevexDisableText = Disable
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Package2Status_TextChanged")
        End Try
    End Sub

#End Region

End Class
