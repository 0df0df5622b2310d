' Drives a four-channel unit screen whose channels S, R, Q and P each have a slot combo box,
' status and counter controls, E1 line controls and a radio button that picks the channel for a
' data table. Setting Unit resets the per-unit arrays m_AssignedSlots and m_AssignedSlotsVal and
' then refreshes whichever of the three tabs is selected: tab 0 holds slots and status, tab 1 the
' E1 line controls, and tab 2 the data table. Alerts write into those two arrays and refresh only
' the controls of the selected tab. Changing a slot rebuilds the other channels' slot lists so
' that no slot is offered twice, and then sets which of the channel's controls are disabled.
' Configure and Undo run the base step first and then reorder the JvtSlot rows of the arrays they
' were given.
#Region "Imports statements"

Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Imports valrevexUnitBase = VALREVEX.Service.Data.IUnit
Imports VALREVEX.Service.Data.valrevexPhysicalSlotsRange
Imports VALREVEX.Service.Constants
Imports VALREVEX.Service.Constants.BaseCodes
Imports VALREVEX.Service.Constants.PhysicalSlots

#End Region

#Region " E1 class "
Partial Public Class E1
    Inherits UnitBaseControl

#Region " Unit Properties "

    ''' <summary>
    ''' Loading a unit hides the tabs and clears all per-unit state. It sets the base Unit and then
    ''' refreshes the selected tab against the new unit. The tab control is shown again in Finally
    ''' only when a unit was given, so setting Nothing leaves the screen hidden.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit ' IUnit
        End Get
        Set(ByVal ThisUnit As IUnit)
            Try
                ' Hidden so that the clearing and tab refresh below do not repaint the controls
                ' one at a time.
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                ' Clears data pointer 
                If Not m_AssignedSlots Is Nothing Then Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                ' Clearing sets every channel to unassigned (False) and every value to 0. Both
                ' arrays keep their length, so index 0 to 3 stays valid, and the first alert for
                ' the new unit counts as a change in the alert handlers.
                If Not m_AssignedSlotsVal Is Nothing Then Array.Clear(m_AssignedSlotsVal, 0, m_AssignedSlotsVal.Length)

                ' RefreshJvtDataTable later sets this to a channel's group (3 to 6); 0 means no
                ' channel is picked yet.
                JvtDataTable.valrevexGrpIndex = 0
                ' Each uncheck of a checked button raises its CheckedChanged, which runs
                ' RefreshJvtDataTable and sets m_VTSlotCheckedIndex to -1.
                For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    VTSlotRadioButtons(i).Checked = False
                Next
                ' Set before the tab refresh below, because the refresh reads the new unit through
                ' the base class.
                MyBase.Unit = ThisUnit
                If ThisUnit Is Nothing Then
                    ' Exit Property still runs the Finally block, which keeps MainTabControl
                    ' hidden for a Nothing unit.
                    Exit Property
                Else
                    ' Called directly with Nothing arguments to rebuild the selected tab; the
                    ' handler ignores both arguments.
                    MainTabControl_SelectedIndexChanged(Nothing, Nothing)
                End If
            Catch ex As Exception : TransferError(ex, "Unit set")
            Finally
                ' Runs on success, on an early exit and after a caught error alike.
                MainTabControl.Visible = Not (ThisUnit Is Nothing)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Lets the base class apply the configuration first and then reorders the index and value
    ''' arrays in place. Both arrays are passed ByRef, so SortConfig works on whatever arrays the
    ''' base call leaves in them.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            ' Any exception from the base step skips SortConfig and goes to TransferError.
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception : TransferError(ex, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Same order as Configure: the base undo fills or changes the arrays, and then the JvtSlot
    ''' rows are reordered.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception : TransferError(ex, Name & ".Undo")
        End Try
    End Sub


    ''' <summary>
    ''' Asks the user to confirm before a Rack, Shelf or Slot change. The reply sets Cancel and
    ''' UpdatePhysLocation for the caller. If the check throws, both flags are set to False, so the
    ''' configuration goes on without a location update.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            ' And binds tighter than OrElse, so the test reads (Not UnitIsLocal And Rack.IsEdited)
            ' OrElse Shelf.IsEdited OrElse Slot.IsEdited; an edited Shelf or Slot asks even for a
            ' local unit.
            If Not UnitIsLocal And Rack.IsEdited OrElse _
                Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                ' Ok keeps Cancel as the caller passed it and requests a physical location update.
                If MsgBox(msg, MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    ' Cancel stops the configuration, and no location update is requested.
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception : Cancel = False : UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Reorders rows in place so that rows for other datapoints come first, then JvtSlot rows whose
    ''' value is "-", and then JvtSlot rows with a real slot. IndicesArray is two-dimensional:
    ''' column 2 holds the datapoint index, and the four columns 0 to 3 move together with the
    ''' matching ValuesArray entry. For example, the rows A(JvtSlot,"3") B(other) C(JvtSlot,"-")
    ''' D(JvtSlot,"5") end up as B C D A. The order within each group is not kept.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As Array, ByVal ValuesArray As Array)
        Dim i, j As Integer
        Dim incr As Integer
        Dim SlotIdx As Integer

        Try
            ' Nothing to sort when the base step produced no arrays.
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then
                Exit Sub
            End If
            ' Datapoint index of "JvtSlot" in group 0; rows whose column 2 equals it are the ones
            ' moved.
            SlotIdx = Unit.DatapointIndexByName(0, "JvtSlot")
            ' incr marks the last row not yet placed; rows after it are already in their final
            ' place.
            incr = IndicesArray.GetUpperBound(0)

            ' Pass one pushes JvtSlot rows with a real slot to the last free position, shrinking
            ' incr so later swaps land in front of them. The loop bound follows the current incr,
            ' and a row swapped in is checked again before moving on.
            j = IndicesArray.GetLowerBound(0)
            Do While j <= incr
                If CInt(IndicesArray.GetValue(j, 2)) = SlotIdx Then
                    If ValuesArray.GetValue(j).ToString <> "-" Then
                        SwapValues(j, incr, IndicesArray, ValuesArray)
                        incr -= 1
                        Continue Do
                    End If
                End If
                j += 1
            Loop
            ' empty slot at the end 
            i = IndicesArray.GetLowerBound(0)
            ' Pass two only scans rows 0 to incr that pass one left behind. It moves the "-" rows
            ' to the end of that region, which is just in front of the real-slot rows. In the
            ' example above, C swaps with B, giving B C D A.
            Do While i <= incr
                If CInt(IndicesArray.GetValue(i, 2)) = SlotIdx Then
                    If ValuesArray.GetValue(i).ToString = "-" Then
                        SwapValues(i, incr, IndicesArray, ValuesArray)
                        incr -= 1
                        Continue Do
                    End If
                End If
                i += 1
            Loop
        Catch ex As Exception : TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub
    ' swap i with j
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, _
                           ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        ' Swaps rows i and j across columns 0 to 3 of IndicesArray and swaps the matching
        ' ValuesArray entries. IndicesArray must have at least four columns, and when i equals j
        ' the rows stay as they are.
        Dim SavedValue As Object
        SavedValue = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(SavedValue, i, 0)
        SavedValue = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(SavedValue, i, 1)
        SavedValue = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(SavedValue, i, 2)
        SavedValue = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(SavedValue, i, 3)
        ' Swap Values
        SavedValue = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(SavedValue, i)
    End Sub

    ''' <summary>
    ''' Slot Assigned Alert handler:
    ''' Sets the array value and call the page refresh class
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="Value"></param>
    ''' <param name="Index">Slot position in the Slot Combo</param>
    ''' <remarks></remarks>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        ' Stores the new assigned state for the channel at Index (0 = S ... 3 = P). Only the
        ' selected tab is refreshed: tab 1 updates just that channel's E1 controls, tab 2
        ' re-evaluates all channel radio buttons, and tab 0 is not touched.
        Try
            Dim Assigned As Boolean = CBool(Value)
            ' A repeated alert with the same value does nothing. After a unit load every entry is
            ' False, so the first True alert is always handled.
            If m_AssignedSlots(Index) <> Assigned Then
                m_AssignedSlots(Index) = Assigned
                Select Case MainTabControl.SelectedIndex
                    Case 1 : RefreshDS1Port(Assigned, Index)
                    Case 2 : RefreshJvtDataSlots()
                End Select
            End If
        Catch ex As Exception : TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the path element value for the channel at Index. The data table is reloaded only when
    ''' tab 2 is shown, this channel's radio button is checked and the unit is local; otherwise the
    ''' new value waits in m_AssignedSlotsVal until the next refresh.
    ''' </summary>
    Public Sub OnSlotAssignedValueAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim VTSlot As Integer = CInt(Value)
            If m_AssignedSlotsVal(Index) <> VTSlot Then
                m_AssignedSlotsVal(Index) = VTSlot
                ' AndAlso stops at the first False test, so the radio button is only read when tab
                ' 2 is selected.
                If MainTabControl.SelectedIndex = 2 AndAlso _
                    VTSlotRadioButtons(Index).Checked AndAlso _
                    UnitIsLocal Then
                    RefreshJvtDataTable(VTSlotRadioButtons(Index), Index)
                End If
            End If
        Catch ex As Exception : TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the selected tab from the current unit. It is called with Nothing arguments from
    ''' the Unit setter as well as on a tab change. The page is hidden while its controls are set
    ''' and is shown again at the end, and SelectedCollectionIndex is kept equal to the tab index.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim idx As Integer
            Dim tab As TabPage

            idx = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor

            ' A SelectedIndex of -1 makes this throw, and the error goes to TransferError.
            tab = MainTabControl.TabPages(idx)
            tab.Visible = False
            SelectedCollectionIndex = idx

            Select Case idx
                Case 1 : RefreshDS1Tab()
                Case 2 : RefreshJvtDataSlots()
                ' Tab 0 rebuilds the four slot lists first, and any error there is ignored so that
                ' the status and receive handlers still run on the current combo texts.
                Case 0
                    Try
                        SlotS_DropDown(Nothing, Nothing)
                        SlotR_DropDown(Nothing, Nothing)
                        SlotQ_DropDown(Nothing, Nothing)
                        SlotP_DropDown(Nothing, Nothing)
                    Catch
                    End Try
                    ' Re-applies the status rule to each channel's local and far counters.
                    StatusS_TextChanged(Nothing, Nothing)
                    StatusR_TextChanged(Nothing, Nothing)
                    StatusQ_TextChanged(Nothing, Nothing)
                    StatusP_TextChanged(Nothing, Nothing)
                    ' Each receive handler reads its own check box and slot combo, whatever sender
                    ' is passed.
                    RcvTestS_CheckedChanged(RcvTestS, Nothing)
                    RcvTestR_CheckedChanged(RcvTestR, Nothing)
                    RcvTestQ_CheckedChanged(RcvTestQ, Nothing)
                    RcvTestP_CheckedChanged(RcvTestP, Nothing)
            End Select
            tab.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception : TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Colors a receive byte label when it is enabled and has text: "-" gets the normal control
    ''' color and any other text gets LightSkyBlue. A disabled or empty label keeps its current
    ''' color.
    ''' </summary>
    Private Sub Rcv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvByteS.TextChanged, RcvByteR.TextChanged, RcvByteQ.TextChanged, RcvByteP.TextChanged
        Try
            With DirectCast(sender, valrevexLabel)
                If Not .valrevexDisableText AndAlso _
                    DirectCast(sender, Label).Text <> "" Then
                    If DirectCast(sender, Label).Text <> "-" Then
                        .BackColor = Color.LightSkyBlue
                    Else
                        .BackColor = SystemColors.Control
                    End If
                End If
            End With
        Catch ex As Exception : TransferError(ex, Name & ".Rcv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' The receive byte field is disabled when channel S has no slot ("-") or its receive test is
    ''' off. The label is then recolored under the new state.
    ''' </summary>
    Private Sub RcvTestS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestS.CheckedChanged
        Try
            ' Or evaluates both sides; either one being True disables the field.
            RcvByteS.valrevexDisableText = (SlotS.Text = "-") Or (Not DirectCast(RcvTestS, CheckBox).Checked)
            Rcv_TextChanged(RcvByteS, Nothing)
        Catch ex As Exception : TransferError(ex, Name & ".RcvTestS_CheckedChanged")
        End Try
    End Sub

    Private Sub RcvTestR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestR.CheckedChanged
        Try
            RcvByteR.valrevexDisableText = (SlotR.Text = "-") Or (Not DirectCast(RcvTestR, CheckBox).Checked)
            Rcv_TextChanged(RcvByteR, Nothing)
        Catch ex As Exception : TransferError(ex, Name & ".RcvTestR_CheckedChanged")
        End Try
    End Sub

    Private Sub RcvTestQ_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestQ.CheckedChanged
        Try
            RcvByteQ.valrevexDisableText = (SlotQ.Text = "-") Or (Not DirectCast(RcvTestQ, CheckBox).Checked)
            Rcv_TextChanged(RcvByteQ, Nothing)
        Catch ex As Exception : TransferError(ex, Name & ".RcvTestQ_CheckedChanged")
        End Try
    End Sub

    Private Sub RcvTestP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvTestP.CheckedChanged
        Try
            RcvByteP.valrevexDisableText = (SlotP.Text = "-") Or (Not DirectCast(RcvTestP, CheckBox).Checked)
            Rcv_TextChanged(RcvByteP, Nothing)
        Catch ex As Exception : TransferError(ex, Name & ".RcvTestP_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Refills the S list from ValidSlotsArray. "-" and S's own slot are always offered, slots
    ''' shown by R, Q or P are left out, and every other slot is added. For example, with valid
    ''' slots "-","1","2","3","4", S at "1", R at "3" and Q and P at "-", the list becomes
    ''' "-","1","2","4".
    ''' </summary>
    Private Sub SlotS_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotS.DropDown
        Dim Slot As String
        Try
            ' An empty combo text means no unit data has been loaded yet, so the list is left as
            ' it is.
            If SlotS Is Nothing OrElse SlotS.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            If SlotS.Items.Count > 0 Then SlotS.Items.Clear()
            For Each Slot In ValidSlotsArray
                ' Case order matters: "-" is tested before the other channels' texts, so it stays
                ' offered even when they show "-", and S's own slot is tested before theirs, so it
                ' stays even if another channel shows the same slot.
                Select Case Slot
                    Case "-" : SlotS.Items.Add(Slot)
                    Case SlotS.Text : SlotS.Items.Add(Slot)
                    Case SlotR.Text : Continue For
                    Case SlotQ.Text : Continue For
                    Case SlotP.Text : Continue For
                    Case Else : SlotS.Items.Add(Slot)
                End Select
            Next
        Catch ex As Exception : TransferError(ex, Name & ".SlotS_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as SlotS_DropDown for channel R: "-" and R's own slot stay, and slots shown by S,
    ''' Q or P are left out.
    ''' </summary>
    Private Sub SlotR_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotR.DropDown
        Dim Slot As String
        Try
            If SlotR Is Nothing OrElse SlotR.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            If SlotR.Items.Count > 0 Then SlotR.Items.Clear()
            For Each Slot In ValidSlotsArray
                Select Case Slot
                    Case "-" : SlotR.Items.Add(Slot)
                    Case SlotR.Text : SlotR.Items.Add(Slot)
                    Case SlotS.Text : Continue For
                    Case SlotQ.Text : Continue For
                    Case SlotP.Text : Continue For
                    Case Else : SlotR.Items.Add(Slot)
                End Select
            Next
        Catch ex As Exception : TransferError(ex, Name & ".SlotR_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as SlotS_DropDown for channel Q: "-" and Q's own slot stay, and slots shown by S,
    ''' R or P are left out.
    ''' </summary>
    Private Sub SlotQ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotQ.DropDown
        Dim Slot As String
        Try
            If SlotQ Is Nothing OrElse SlotQ.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            If SlotQ.Items.Count > 0 Then SlotQ.Items.Clear()
            For Each Slot In ValidSlotsArray
                Select Case Slot
                    Case "-" : SlotQ.Items.Add(Slot)
                    Case SlotQ.Text : SlotQ.Items.Add(Slot)
                    Case SlotS.Text : Continue For
                    Case SlotR.Text : Continue For
                    Case SlotP.Text : Continue For
                    Case Else : SlotQ.Items.Add(Slot)
                End Select
            Next
        Catch ex As Exception : TransferError(ex, Name & ".SlotQ_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as SlotS_DropDown for channel P: "-" and P's own slot stay, and slots shown by S,
    ''' R or Q are left out.
    ''' </summary>
    Private Sub SlotP_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotP.DropDown
        Dim Slot As String
        Try
            If SlotP Is Nothing OrElse SlotP.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            If SlotP.Items.Count > 0 Then SlotP.Items.Clear()
            For Each Slot In ValidSlotsArray
                Select Case Slot
                    Case "-" : SlotP.Items.Add(Slot)
                    Case SlotP.Text : SlotP.Items.Add(Slot)
                    Case SlotS.Text : Continue For
                    Case SlotR.Text : Continue For
                    Case SlotQ.Text : Continue For
                    Case Else : SlotP.Items.Add(Slot)
                End Select
            Next
        Catch ex As Exception : TransferError(ex, Name & ".SlotP_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Maps the S status text to a number and uses it to disable counters. A status below 4
    ''' disables the local BER and count, and a status of 8 disables the far BER and count. For
    ''' example, 2 disables only local, 8 disables only far, and 5 disables neither. Nothing changes
    ''' while the status itself is disabled or empty.
    ''' </summary>
    Private Sub StatusS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusS.TextChanged
        Try
            If Not StatusS.valrevexDisableText AndAlso StatusS.Text <> "" Then
                Dim Slot_Status As Integer
                Dim toggle As Boolean
                ' ValueTag turns the shown status text back into its numeric value.
                Slot_Status = StatusS.ValueTag(StatusS.Text)
                toggle = (Slot_Status < 4)
                LocBerS.valrevexDisableText = toggle
                LocCntS.valrevexDisableText = toggle
                toggle = (Slot_Status = 8)
                FarBerS.valrevexDisableText = toggle
                FarCntS.valrevexDisableText = toggle
            End If
        Catch ex As Exception : TransferError(ex, Name & ".StatusS_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rule as StatusS_TextChanged for channel R's local and far counters.
    ''' </summary>
    Private Sub StatusR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusR.TextChanged
        Try
            If Not StatusR.valrevexDisableText AndAlso StatusR.Text <> "" Then
                Dim Slot_Status As Integer
                Dim toggle As Boolean
                Slot_Status = StatusR.ValueTag(StatusR.Text)
                toggle = (Slot_Status < 4)
                LocBerR.valrevexDisableText = toggle
                LocCntR.valrevexDisableText = toggle
                toggle = (Slot_Status = 8)
                FarBerR.valrevexDisableText = toggle
                FarCntR.valrevexDisableText = toggle
            End If
        Catch ex As Exception : TransferError(ex, Name & ".StatusR_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rule as StatusS_TextChanged for channel Q's local and far counters.
    ''' </summary>
    Private Sub StatusQ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusQ.TextChanged
        Try
            If Not StatusQ.valrevexDisableText AndAlso StatusQ.Text <> "" Then
                Dim Slot_Status As Integer
                Dim toggle As Boolean
                Slot_Status = StatusQ.ValueTag(StatusQ.Text)
                toggle = (Slot_Status < 4)
                LocBerQ.valrevexDisableText = toggle
                LocCntQ.valrevexDisableText = toggle
                toggle = (Slot_Status = 8)
                FarBerQ.valrevexDisableText = toggle
                FarCntQ.valrevexDisableText = toggle
            End If
        Catch ex As Exception : TransferError(ex, Name & ".StatusQ_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rule as StatusS_TextChanged for channel P's local and far counters.
    ''' </summary>
    Private Sub StatusP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusP.TextChanged
        Try
            If Not StatusP.valrevexDisableText AndAlso StatusP.Text <> "" Then
                Dim Slot_Status As Integer
                Dim toggle As Boolean
                Slot_Status = StatusP.ValueTag(StatusP.Text)
                toggle = (Slot_Status < 4)
                LocBerP.valrevexDisableText = toggle
                LocCntP.valrevexDisableText = toggle
                toggle = (Slot_Status = 8)
                FarBerP.valrevexDisableText = toggle
                FarCntP.valrevexDisableText = toggle
            End If
        Catch ex As Exception : TransferError(ex, Name & ".StatusP_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Applies a new S slot. It first rebuilds the other channels' lists, then disables every S
    ''' control when the slot is "-" and enables them otherwise. Finally it lets the status and
    ''' receive rules narrow that result.
    ''' </summary>
    Private Sub SlotS_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not SlotS Is Nothing AndAlso SlotS.Text <> "" Then
                ' Rebuilding the other lists first means the slot now shown by S is no longer
                ' offered on R, Q or P.
                AssignSlot(SlotS)
                ' setenable is True when the channel has no slot, and True disables the controls
                ' below.
                Dim setenable As Boolean = (SlotS.Text = "-")
                StatusS.valrevexDisableText = setenable
                OutputS.valrevexDisableText = setenable
                VtS.valrevexDisableText = setenable
                XmtByteS.valrevexDisableText = setenable
                ' The receive byte stays disabled while the receive test is off, even when a slot
                ' is assigned.
                RcvByteS.valrevexDisableText = setenable Or (Not RcvTestS.Checked)
                ThreshS.valrevexDisableText = setenable
                PriorityS.valrevexDisableText = setenable
                ForceS.valrevexDisableText = setenable
                SoyS.valrevexDisableText = setenable
                LocBerS.valrevexDisableText = setenable
                LocCntS.valrevexDisableText = setenable
                FarBerS.valrevexDisableText = setenable
                FarCntS.valrevexDisableText = setenable
                ' With a slot, this re-disables the local or far counters by status. Without one,
                ' the status is disabled, so the handler skips and every counter stays disabled.
                StatusS_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvByteS, Nothing)
            End If
        Catch ex As Exception : TransferError(ex, Name & ".SlotS_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as SlotS_Changed, applied to channel R's controls.
    ''' </summary>
    Private Sub SlotR_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not SlotR Is Nothing AndAlso SlotR.Text <> "" Then
                AssignSlot(SlotR)
                Dim setenable As Boolean = (SlotR.Text = "-")
                StatusR.valrevexDisableText = setenable
                OutputR.valrevexDisableText = setenable
                VtR.valrevexDisableText = setenable
                XmtByteR.valrevexDisableText = setenable
                RcvByteR.valrevexDisableText = setenable Or (Not RcvTestR.Checked)
                ThreshR.valrevexDisableText = setenable
                PriorityR.valrevexDisableText = setenable
                ForceR.valrevexDisableText = setenable
                SoyR.valrevexDisableText = setenable
                LocBerR.valrevexDisableText = setenable
                LocCntR.valrevexDisableText = setenable
                FarBerR.valrevexDisableText = setenable
                FarCntR.valrevexDisableText = setenable
                StatusR_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvByteR, Nothing)
            End If
        Catch ex As Exception : TransferError(ex, Name & ".SlotR_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as SlotS_Changed, applied to channel Q's controls.
    ''' </summary>
    Private Sub SlotQ_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not SlotQ Is Nothing AndAlso SlotQ.Text <> "" Then
                AssignSlot(SlotQ)
                Dim setenable As Boolean = (SlotQ.Text = "-")
                StatusQ.valrevexDisableText = setenable
                OutputQ.valrevexDisableText = setenable
                VtQ.valrevexDisableText = setenable
                XmtByteQ.valrevexDisableText = setenable
                RcvByteQ.valrevexDisableText = setenable Or (Not RcvTestQ.Checked)
                ThreshQ.valrevexDisableText = setenable
                PriorityQ.valrevexDisableText = setenable
                ForceQ.valrevexDisableText = setenable
                SoyQ.valrevexDisableText = setenable
                LocBerQ.valrevexDisableText = setenable
                LocCntQ.valrevexDisableText = setenable
                FarBerQ.valrevexDisableText = setenable
                FarCntQ.valrevexDisableText = setenable
                StatusQ_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvByteQ, Nothing)
            End If
        Catch ex As Exception : TransferError(ex, Name & ".SlotQ_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as SlotS_Changed, applied to channel P's controls.
    ''' </summary>
    Private Sub SlotP_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not SlotP Is Nothing AndAlso SlotP.Text <> "" Then
                AssignSlot(SlotP)
                Dim setenable As Boolean = (SlotP.Text = "-")
                StatusP.valrevexDisableText = setenable
                OutputP.valrevexDisableText = setenable
                VtP.valrevexDisableText = setenable
                XmtByteP.valrevexDisableText = setenable
                RcvByteP.valrevexDisableText = setenable Or (Not RcvTestP.Checked)
                ThreshP.valrevexDisableText = setenable
                PriorityP.valrevexDisableText = setenable
                ForceP.valrevexDisableText = setenable
                SoyP.valrevexDisableText = setenable
                LocBerP.valrevexDisableText = setenable
                LocCntP.valrevexDisableText = setenable
                FarBerP.valrevexDisableText = setenable
                FarCntP.valrevexDisableText = setenable
                StatusP_TextChanged(Nothing, Nothing)
                Rcv_TextChanged(RcvByteP, Nothing)
            End If
        Catch ex As Exception : TransferError(ex, Name & ".SlotP_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the other three channels' lists with their DropDown handlers, so a slot taken by
    ''' cb is no longer offered there and a slot cb gave up is offered again. Their shown slots stay
    ''' and no change is raised on them.
    ''' </summary>
    Private Sub AssignSlot(ByVal cb As valrevexComboBox)
        Try
            ' Compared by reference, so only cb's own list is skipped and the other three are
            ' rebuilt.
            If cb IsNot SlotS Then SlotS_DropDown(Nothing, Nothing)
            If cb IsNot SlotR Then SlotR_DropDown(Nothing, Nothing)
            If cb IsNot SlotQ Then SlotQ_DropDown(Nothing, Nothing)
            If cb IsNot SlotP Then SlotP_DropDown(Nothing, Nothing)
        Catch ex As Exception : TransferError(ex, Name & ".AssignSlot")
        End Try
    End Sub

    ''' <summary>
    ''' The index of cb in SlotComboboxesArray (0 = S ... 3 = P) is the path element it releases.
    ''' </summary>
    Private Sub ReassignCommPathElement(ByVal cb As valrevexComboBox) Handles SlotS.OnCbValueChanged, SlotR.OnCbValueChanged, SlotQ.OnCbValueChanged, SlotP.OnCbValueChanged
        Try
            ' When cb is not in SlotComboboxesArray, Array.IndexOf returns -1 and that value is
            ' passed on as it is.
            ClearPathElement(cb, Array.IndexOf(SlotComboboxesArray, cb))
        Catch ex As Exception : TransferError(ex, Name & ".ReassignCommPathElement")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 = S ... 3 = P. The E1 line controls of a channel without a slot are disabled.
    ''' </summary>
    Private Sub RefreshDS1Port(ByVal Assigned As Boolean, ByVal Index As Integer)
        Try
            Dim disable As Boolean = Not Assigned
            ' An Index outside 0 to 3 matches no case and changes nothing.
            Select Case Index
                Case 0
                    LineCodeS.valrevexDisableText = disable
                    E1AlmEnableS.valrevexDisableText = disable
                    E1StatusS.valrevexDisableText = disable
                    E1ForceS.valrevexDisableText = disable
                    LoopbackS.valrevexDisableText = disable
                    BpvS.valrevexDisableText = disable
                    clrBpvS.valrevexDisableText = disable
                    PrbsGenS.valrevexDisableText = disable
                    PrbsAnalS.valrevexDisableText = disable
                    PrbsStatusS.valrevexDisableText = disable
                Case 1
                    LineCodeR.valrevexDisableText = disable
                    E1AlmEnableR.valrevexDisableText = disable
                    E1StatusR.valrevexDisableText = disable
                    E1ForceR.valrevexDisableText = disable
                    LoopbackR.valrevexDisableText = disable
                    BpvR.valrevexDisableText = disable
                    clrBpvR.valrevexDisableText = disable
                    PrbsGenR.valrevexDisableText = disable
                    PrbsAnalR.valrevexDisableText = disable
                    PrbsStatusR.valrevexDisableText = disable
                Case 2
                    LineCodeQ.valrevexDisableText = disable
                    E1AlmEnableQ.valrevexDisableText = disable
                    E1StatusQ.valrevexDisableText = disable
                    E1ForceQ.valrevexDisableText = disable
                    LoopbackQ.valrevexDisableText = disable
                    BpvQ.valrevexDisableText = disable
                    clrBpvQ.valrevexDisableText = disable
                    PrbsGenQ.valrevexDisableText = disable
                    PrbsAnalQ.valrevexDisableText = disable
                    PrbsStatusQ.valrevexDisableText = disable
                Case 3
                    LineCodeP.valrevexDisableText = disable
                    E1AlmEnableP.valrevexDisableText = disable
                    E1StatusP.valrevexDisableText = disable
                    E1ForceP.valrevexDisableText = disable
                    LoopbackP.valrevexDisableText = disable
                    BpvP.valrevexDisableText = disable
                    clrBpvP.valrevexDisableText = disable
                    PrbsGenP.valrevexDisableText = disable
                    PrbsAnalP.valrevexDisableText = disable
                    PrbsStatusP.valrevexDisableText = disable
            End Select
        Catch ex As Exception : TransferError(ex, Name & ".RefreshDS1Port")
        End Try
    End Sub

    ''' <summary>
    ''' Re-applies each channel's assigned state to its E1 controls. It has no Try of its own, so
    ''' errors go to the caller's handler.
    ''' </summary>
    Private Sub RefreshDS1Tab()
        For i As Integer = 0 To m_AssignedSlots.GetUpperBound(0)
            RefreshDS1Port(m_AssignedSlots(i), i)
        Next
    End Sub

    ''' <summary>
    ''' A channel is selectable when it is assigned and its path element is &amp;HFF or 1 to 28;
    ''' at most one is checked, and the notice replaces the table when none is.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim doCheck As Boolean = True
            For k As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                Dim rb As RadioButton = VTSlotRadioButtons(k)
                ' Me(k) reads channel k's path element as a Byte.
                Dim value As Byte = Me(k)
                ' AndAlso binds tighter than OrElse. For an assigned channel, 255 and 1 to 28
                ' enable the button, while 0 and 29 to 254 disable it; an unassigned channel is
                ' always disabled.
                rb.Enabled = m_AssignedSlots(k) AndAlso (value = &HFF OrElse value > 0 AndAlso value < 29)
                ' A checked button that is still enabled keeps the check and ends the search for a
                ' default.
                If rb.Checked Then
                    If rb.Enabled Then
                        doCheck = False
                        m_VTSlotCheckedIndex = k
                    Else
                        ' Unchecking raises CheckedChanged, which also sets m_VTSlotCheckedIndex
                        ' to -1 through RefreshJvtDataTable.
                        rb.Checked = False
                        m_VTSlotCheckedIndex = -1
                    End If
                End If
            Next
            ' When no enabled button was checked, the first enabled one in S, R, Q, P order is
            ' checked. If none is enabled, the index stays -1.
            If doCheck Then
                m_VTSlotCheckedIndex = -1
                For k As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    If VTSlotRadioButtons(k).Enabled Then
                        ' Checking raises CheckedChanged, which sets the index and reloads the
                        ' table for that channel.
                        VTSlotRadioButtons(k).Checked = True
                        m_VTSlotCheckedIndex = k
                        Exit For
                    End If
                Next
            End If
            ' The table and legend are shown only when a channel is picked; otherwise the
            ' lblNoAssigned notice is shown.
            Dim checkedSlotsExists As Boolean = m_VTSlotCheckedIndex >= 0
            JvtDataTable.Visible = checkedSlotsExists
            pnlLegend.Visible = checkedSlotsExists
            lblNoAssigned.Visible = Not checkedSlotsExists
        Catch ex As Exception : TransferError(ex, Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 = S ... 3 = P; the channel's group is its index plus 3 (S 3 ... P 6).
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal Index As Integer)
        ' Cleared first, so an uncheck event leaves no channel picked.
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            m_VTSlotCheckedIndex = Index
            ' On other tabs only the index is recorded; the table is loaded when tab 2 is
            ' refreshed.
            If MainTabControl.SelectedIndex = 2 Then
                ' For example, channel Q (index 2) loads group 5, and collection 2 is then reset
                ' to show it.
                JvtDataTable.valrevexGrpIndex = Index + 3
                ResetCollection(2, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fires on both check and uncheck; RefreshJvtDataTable acts only when JvtS ends up checked.
    ''' </summary>
    Private Sub JvtS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtS.CheckedChanged
        Try
            RefreshJvtDataTable(JvtS, 0)
        Catch ex As Exception : TransferError(ex, Name & ".JvtS_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same as JvtS_CheckedChanged for channel R, index 1.
    ''' </summary>
    Private Sub JvtR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtR.CheckedChanged
        Try
            RefreshJvtDataTable(JvtR, 1)
        Catch ex As Exception : TransferError(ex, Name & ".JvtR_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same as JvtS_CheckedChanged for channel Q, index 2.
    ''' </summary>
    Private Sub JvtQ_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtQ.CheckedChanged
        Try
            RefreshJvtDataTable(JvtQ, 2)
        Catch ex As Exception : TransferError(ex, Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same as JvtS_CheckedChanged for channel P, index 3.
    ''' </summary>
    Private Sub JvtP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtP.CheckedChanged
        Try
            RefreshJvtDataTable(JvtP, 3)
        Catch ex As Exception : TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub


#End Region

End Class
#End Region
