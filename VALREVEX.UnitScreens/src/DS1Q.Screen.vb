' Drives a unit view with three tabs: a matrix of four rows S, R, Q and P, a DS1 tab and a JVT
' data slots tab. Setting Unit resets the view's shared state (assigned-slot flags, the JVT group
' index, the VT radio buttons) and then refreshes whichever tab is selected. Configure and Undo
' let the base class fill the change arrays and then reorder them so JvtSlot entries come last.
' Each matrix row's slot combo, status box and receive label enable, disable or colour that row's
' other fields, and the slot dropdown lists exclude slots already taken by the other rows.
Imports VALREVEX.Service.Extensions

Partial Public Class DS1Q
    Inherits UnitBaseControl

#Region " Public event handlers "

    ''' <summary>
    ''' gets and sets the unit
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Service.Data.IUnit)
            ' Resets the view before the base unit is swapped. The tab control stays hidden until
            ' Finally, so the user never sees the old unit's values while the new one loads.
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' Array.Clear sets every assigned-slot flag to False. A later alert reporting True
                ' then counts as a change in OnSlotAssignedAlert and triggers a refresh.
                If m_AssignedSlots IsNot Nothing Then Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                jvtDataTable.valrevexGrpIndex = 0
                For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    VTSlotRadioButtons(i).Checked = False
                Next
                MyBase.Unit = Value
                'If tab index=change event, update DS0s and Jvt tab
                If Value Is Nothing Then Exit Property
                ' Called directly rather than through the event, so the selected tab is rebuilt
                ' for the new unit without changing the selection.
                Me.MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch EX As Exception
                TransferError(EX, "Unit set".ToString)
            Finally
                ' Runs on success, on Nothing and after an exception alike. Visibility depends
                ' only on whether a unit was supplied.
                MainTabControl.Visible = (Value IsNot Nothing)
            End Try
        End Set
    End Property

#End Region

#Region " View configure and undo "


    ''' <summary>
    ''' The base class fills the index and value arrays; SortConfig then reorders them in place. If
    ''' the base call throws, the arrays are left unsorted and the error goes to TransferError.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch EX As Exception
            TransferError(EX, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as Configure: the base undo builds the arrays and SortConfig puts JvtSlot
    ''' entries last.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch EX As Exception
            TransferError(EX, Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' The prompt appears only when the unit is remote and Rack, Shelf or Slot was edited.
    ''' Otherwise Cancel and UpdatePhysLocation keep whatever values the caller passed in.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            If (Not UnitIsLocal) And (Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited) Then
                'If remote unit and any of physical location parameters has been edited:
                Dim s As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                s = s & "This will cause the unit view to reload at the end of configuration " & _
                    "and Undo function will not be available for all previous configurations " & _
                    "for this unit in this session. " & _
                    "You will not be able to Undo last changes. Proceed?"
                'If proceeded, set UpdatePhysLocation - view will reload after edits
                If (MsgBox(s, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, _
                           "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok) Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch
            ' Any failure, including in the message box, clears both flags, so configuration
            ' proceeds without a physical-location reload.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Partitions the rows into three groups: other datapoints first, then JvtSlot rows whose value
    ''' is "-", then JvtSlot rows with a real value. Order within a group is not preserved. Example
    ''' with rows [A jvt "3", B other, C jvt "-"]: pass one swaps A to the end giving [C,B,A] with
    ''' i=1; pass two swaps C to position 1 giving [B,C,A]. Arrays are reference types, so the swaps
    ''' are seen by the caller.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As Array, ByVal ValuesArray As Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            ' Row j of IndicesArray belongs with element j of ValuesArray, and column 2 holds the
            ' datapoint index compared against this value.
            Dim jvtSlotIndex As Integer = Unit.DatapointIndexByName(0, "JvtSlot")
            Dim i As Integer = IndicesArray.GetUpperBound(0)
            'Move all non-empty non-"-" entries for JvtSlots to the end of arrays:
            Dim j As Integer = IndicesArray.GetLowerBound(0)
            Do While j <= i
                Dim DpIndex As Integer = IndicesArray.GetValue(j, 2)
                ' After a swap, j is not advanced, because the row just swapped in from position i
                ' has not been examined yet. i shrinks so rows already placed at the end are never
                ' revisited.
                If DpIndex = jvtSlotIndex AndAlso ValuesArray.GetValue(j).ToString <> "-" Then
                    SwapValues(j, i, IndicesArray, ValuesArray)
                    i = i - 1
                Else
                    j = j + 1
                End If
            Loop
            'Move all "-" entries for JvtSlots to the end of arrays:
            j = IndicesArray.GetLowerBound(0)
            ' The second pass starts over, but i still marks the last unsorted row, so the "-"
            ' rows land just before the real JvtSlot values.
            Do While j <= i
                Dim DpIndex As Integer = IndicesArray.GetValue(j, 2)
                If DpIndex = jvtSlotIndex AndAlso ValuesArray.GetValue(j).ToString = "-" Then
                    SwapValues(j, i, IndicesArray, ValuesArray)
                    i = i - 1
                Else
                    j = j + 1
                End If
            Loop
        Catch EX As Exception
            TransferError(EX, Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps rows i and j across the four columns of IndicesArray and the matching ValuesArray
    ''' element, keeping the arrays aligned. Passing equal indices leaves them unchanged.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, _
                           ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Dim o As Object
        o = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(o, i, 0)
        o = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(o, i, 1)
        o = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(o, i, 2)
        o = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(o, i, 3)
        o = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(o, i)
    End Sub

#End Region

#Region " Form events "

    ''' <summary>
    ''' Hides the page while its controls are refreshed and records the selected index in
    ''' SelectedCollectionIndex. Only the selected tab is rebuilt; the other tabs refresh when they
    ''' are selected.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim i As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            Dim t As TabPage = MainTabControl.TabPages(i)
            t.Visible = False
            SelectedCollectionIndex = i
            Select Case i
                Case 1          'DS1Tab
                    'Enable/disable DS0 gs on the tab 
                    '(combo box for reassignment and corresponding "obsolete path" variables - local and far):
                    For s As Integer = 0 To 3
                        ' Refreshes DS1 rows 0 to 3. OnSlotAssignedAlert passes its slot Index to
                        ' the same method to refresh a single row.
                        RefreshDS1Tab(s)
                    Next
                Case 2          'JVT data slots tab
                    RefreshJvtDataSlots()
                Case 0     'Matrix tab
                    'Refresh available slots dropdown lists
                    Try
                        ' The dropdown lists are rebuilt first. Any failure here is swallowed so
                        ' the colour and status refresh below still runs.
                        SlotS_DropDown(Nothing, Nothing)
                        SlotR_DropDown(Nothing, Nothing)
                        SlotQ_DropDown(Nothing, Nothing)
                        SlotP_DropDown(Nothing, Nothing)
                    Catch
                    End Try
                    'Matrix tab events - enable / disable matric rows, combo-boxes:
                    Rcv_TextChanged(RcvS, Nothing)
                    Rcv_TextChanged(RcvR, Nothing)
                    Rcv_TextChanged(RcvQ, Nothing)
                    Rcv_TextChanged(RcvP, Nothing)
                    ' Reapplies the status-based enabling of each row's Loc and Far boxes. Each
                    ' status handler exits early if its row has been disabled by a "-" slot.
                    StatusS_TextChanged(Nothing, Nothing)
                    StatusR_TextChanged(Nothing, Nothing)
                    StatusQ_TextChanged(Nothing, Nothing)
                    StatusP_TextChanged(Nothing, Nothing)
            End Select
            t.Visible = True
            Cursor = Cursors.Default
        Catch EX As Exception
            TransferError(EX, "MainTab Changed".ToString)
        End Try
    End Sub

    'Data slot assignment / resignation
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        ' Value is converted with CBool, and nothing is refreshed when the flag is unchanged. The
        ' matrix tab (index 0) is not refreshed by this alert. An Index outside m_AssignedSlots
        ' throws and is reported through TransferError.
        Try
            Dim B As Boolean = CBool(Value)
            If m_AssignedSlots(Index) <> B Then
                m_AssignedSlots(Index) = B
                Select Case MainTabControl.SelectedIndex
                    Case 2  'UDC Data slots and JVT data tab 
                        RefreshJvtDataSlots()
                    Case 1  'DS1 Tab:
                        ' Only the DS1 row matching Index is refreshed, instead of all four.
                        RefreshDS1Tab(Index)
                End Select
            End If
        Catch EX As Exception
            TransferError(EX, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' The sender must be a valrevexLabel, which is why callers pass RcvS, RcvR, RcvQ or RcvP
    ''' explicitly. Disabled or empty labels keep their current colour.
    ''' </summary>
    Private Sub Rcv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcvS.TextChanged, RcvR.TextChanged, RcvQ.TextChanged, RcvP.TextChanged
        Try
            Dim c As valrevexLabel = CType(sender, valrevexLabel)
            If c.valrevexDisableText = True Then Exit Sub
            If c.Text = "" Then Exit Sub
            ' A real receive value is highlighted in light sky blue, and "-" shows the normal
            ' control colour.
            If c.Text <> "-" Then
                c.BackColor = Color.LightSkyBlue
            Else
                c.BackColor = SystemColors.Control
            End If
        Catch EX As Exception
            TransferError(EX, Name & ".Rcv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' A slot of "-" disables the row's nine main fields; any other non-empty slot enables them. An
    ''' empty text is ignored, so transient clearing of the combo has no effect.
    ''' </summary>
    Private Sub SlotS_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotS.TextChanged
        Try
            If SlotS Is Nothing Then Exit Sub
            If SlotS.Text = "" Then Exit Sub
            Dim f As Boolean = (SlotS.Text = "-")
            StatusS.valrevexDisableText = f
            OutputS.valrevexDisableText = f
            VtS.valrevexDisableText = f
            XmtS.valrevexDisableText = f
            RcvS.valrevexDisableText = f
            ThreshS.valrevexDisableText = f
            PriorityS.valrevexDisableText = f
            ForceS.valrevexDisableText = f
            SoyS.valrevexDisableText = f
            ' The Loc and Far boxes are only disabled here, never enabled. When a slot is
            ' assigned, StatusS_TextChanged decides them from the status value, and it must run
            ' after StatusS has been enabled, because it exits while StatusS is disabled.
            If f Then
                LocBerS.valrevexDisableText = f
                LocCntS.valrevexDisableText = f
                FarBerS.valrevexDisableText = f
                FarCntS.valrevexDisableText = f
            End If
            'Refresh corresponding status / connection:
            StatusS_TextChanged(Nothing, Nothing)
            Rcv_TextChanged(RcvS, Nothing)
        Catch EX As Exception
            TransferError(EX, Name & ".SlotS_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as SlotS_Changed, applied to row R.
    ''' </summary>
    Private Sub SlotR_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotR.TextChanged
        Try
            If SlotR Is Nothing Then Exit Sub
            If SlotR.Text = "" Then Exit Sub
            Dim f As Boolean = (SlotR.Text = "-")
            StatusR.valrevexDisableText = f
            OutputR.valrevexDisableText = f
            VtR.valrevexDisableText = f
            XmtR.valrevexDisableText = f
            RcvR.valrevexDisableText = f
            ThreshR.valrevexDisableText = f
            PriorityR.valrevexDisableText = f
            ForceR.valrevexDisableText = f
            SoyR.valrevexDisableText = f
            If f Then
                LocBerR.valrevexDisableText = f
                LocCntR.valrevexDisableText = f
                FarBerR.valrevexDisableText = f
                FarCntR.valrevexDisableText = f
            End If
            'Refresh corresponding status / connection:
            StatusR_TextChanged(Nothing, Nothing)
            Rcv_TextChanged(RcvR, Nothing)
        Catch EX As Exception
            TransferError(EX, Name & ".SlotR_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as SlotS_Changed, applied to row Q.
    ''' </summary>
    Private Sub SlotQ_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotQ.TextChanged
        Try
            If SlotQ Is Nothing Then Exit Sub
            If SlotQ.Text = "" Then Exit Sub
            Dim f As Boolean = (SlotQ.Text = "-")
            StatusQ.valrevexDisableText = f
            OutputQ.valrevexDisableText = f
            VtQ.valrevexDisableText = f
            XmtQ.valrevexDisableText = f
            RcvQ.valrevexDisableText = f
            ThreshQ.valrevexDisableText = f
            PriorityQ.valrevexDisableText = f
            ForceQ.valrevexDisableText = f
            SoyQ.valrevexDisableText = f
            If f Then
                LocBerQ.valrevexDisableText = f
                LocCntQ.valrevexDisableText = f
                FarBerQ.valrevexDisableText = f
                FarCntQ.valrevexDisableText = f
            End If
            'Refresh corresponding status / connection:
            StatusQ_TextChanged(Nothing, Nothing)
            Rcv_TextChanged(RcvQ, Nothing)
        Catch EX As Exception
            TransferError(EX, Name & ".SlotQ_Changed")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as SlotS_Changed, applied to row P.
    ''' </summary>
    Private Sub SlotP_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotP.TextChanged
        Try
            If SlotP Is Nothing Then Exit Sub
            If SlotP.Text = "" Then Exit Sub
            Dim f As Boolean = (SlotP.Text = "-")
            StatusP.valrevexDisableText = f
            OutputP.valrevexDisableText = f
            VtP.valrevexDisableText = f
            XmtP.valrevexDisableText = f
            RcvP.valrevexDisableText = f
            ThreshP.valrevexDisableText = f
            PriorityP.valrevexDisableText = f
            ForceP.valrevexDisableText = f
            SoyP.valrevexDisableText = f
            If f Then
                LocBerP.valrevexDisableText = f
                LocCntP.valrevexDisableText = f
                FarBerP.valrevexDisableText = f
                FarCntP.valrevexDisableText = f
            End If
            'Refresh corresponding status / connection:
            StatusP_TextChanged(Nothing, Nothing)
            Rcv_TextChanged(RcvP, Nothing)
        Catch EX As Exception
            TransferError(EX, Name & ".SlotP_Changed")
        End Try
    End Sub

    Private Sub ReassignCommPathElement(ByVal cb As valrevexObjects.valrevexComboBox) Handles SlotS.OnCbValueChanged, SlotR.OnCbValueChanged, SlotQ.OnCbValueChanged, SlotP.OnCbValueChanged
        Try
            ' The row number is the combo's position in SlotComboboxesArray. Array.IndexOf gives
            ' -1 if the combo is not in that array.
            ClearPathElement(cb, Array.IndexOf(SlotComboboxesArray, cb))
        Catch EX As Exception
            TransferError(EX, Name & ".ReassignCommPathElement")
        End Try
    End Sub

    'Status below 4 disables Loc, status 8 disables Far Ber / Cnt boxes:
    Private Sub StatusS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusS.TextChanged
        ' Both flag pairs are assigned on every call, so the handler re-enables boxes as well as
        ' disabling them. With ValueTag 2, Loc is disabled and Far is enabled; with 8, Loc is
        ' enabled and Far is disabled; with 5, both are enabled.
        Try
            If StatusS.valrevexDisableText = True Then Exit Sub
            If StatusS.Text = "" Then Exit Sub
            Dim V As Integer = StatusS.ValueTag(StatusS.Text)
            Dim f As Boolean = (V < 4)
            LocBerS.valrevexDisableText = f
            LocCntS.valrevexDisableText = f
            f = (V = 8)
            FarBerS.valrevexDisableText = f
            FarCntS.valrevexDisableText = f
        Catch EX As Exception
            TransferError(EX, Name & ".StatusS_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to row R.
    ''' </summary>
    Private Sub StatusR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusR.TextChanged
        Try
            If StatusR.valrevexDisableText = True Then Exit Sub
            If StatusR.Text = "" Then Exit Sub
            Dim V As Integer = StatusR.ValueTag(StatusR.Text)
            Dim f As Boolean = (V < 4)
            LocBerR.valrevexDisableText = f
            LocCntR.valrevexDisableText = f
            f = (V = 8)
            FarBerR.valrevexDisableText = f
            FarCntR.valrevexDisableText = f
        Catch EX As Exception
            TransferError(EX, Name & ".StatusR_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to row Q.
    ''' </summary>
    Private Sub StatusQ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusQ.TextChanged
        Try
            If StatusQ.valrevexDisableText = True Then Exit Sub
            If StatusQ.Text = "" Then Exit Sub
            Dim V As Integer = StatusQ.ValueTag(StatusQ.Text)
            Dim f As Boolean = (V < 4)
            LocBerQ.valrevexDisableText = f
            LocCntQ.valrevexDisableText = f
            f = (V = 8)
            FarBerQ.valrevexDisableText = f
            FarCntQ.valrevexDisableText = f
        Catch EX As Exception
            TransferError(EX, Name & ".StatusQ_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same status rules as StatusS_TextChanged, applied to row P.
    ''' </summary>
    Private Sub StatusP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusP.TextChanged
        Try
            If StatusP.valrevexDisableText = True Then Exit Sub
            If StatusP.Text = "" Then Exit Sub
            Dim V As Integer = StatusP.ValueTag(StatusP.Text)
            Dim f As Boolean = (V < 4)
            LocBerP.valrevexDisableText = f
            LocCntP.valrevexDisableText = f
            f = (V = 8)
            FarBerP.valrevexDisableText = f
            FarCntP.valrevexDisableText = f
        Catch EX As Exception
            TransferError(EX, Name & ".StatusP_TextChanged")
        End Try
    End Sub

    'Dropdowns active for all non-empty boxes (not disabled);
    'Any assigned slot (except a non-empty local) may be reassigned (to "-");
    'All unassigned slots listed on partial side may be added.


#Region " Get current selection "

    ''' <summary>
    ''' Rebuilds the list from ValidSlotsArray each time it opens, so it reflects the current
    ''' choices in the other rows. Nothing is rebuilt when the combo is empty or ValidSlotsArray is
    ''' Nothing.
    ''' </summary>
    Private Sub SlotS_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotS.DropDown
        Try
            If SlotS Is Nothing Then Exit Sub
            If SlotS.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            'If SlotS Is disabled (valrevexDisableText = True), dropdown will not work.
            If SlotS.Items.Count > 0 Then SlotS.Items.Clear()
            For Each s As String In ValidSlotsArray
                ' Case order matters: "-" is matched first, so it stays available even when
                ' another row also shows "-". The row's own slot is matched before the other rows'
                ' slots. Empty case arms drop slots taken by R, Q or P. Example: valid
                ' {"-","1","2","3"}, S="1", R="2" and Q=P="-" gives S the list {"-","1","3"}.
                Select Case s
                    Case "-"
                        SlotS.Items.Add(s)
                    Case SlotS.Text
                        SlotS.Items.Add(s)
                    Case SlotR.Text
                    Case SlotQ.Text
                    Case SlotP.Text
                    Case Else
                        SlotS.Items.Add(s)
                End Select
            Next
        Catch EX As Exception
            TransferError(EX, Name & ".SlotS_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same list rules as SlotS_DropDown, excluding the slots shown in S, Q and P.
    ''' </summary>
    Private Sub SlotR_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotR.DropDown
        Try
            If SlotR Is Nothing Then Exit Sub
            If SlotR.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            'If SlotR Is disabled (valrevexDisableText = True), dropdown will not work.
            If SlotR.Items.Count > 0 Then SlotR.Items.Clear()
            For Each s As String In ValidSlotsArray
                Select Case s
                    Case "-"
                        SlotR.Items.Add(s)
                    Case SlotR.Text
                        SlotR.Items.Add(s)
                    Case SlotS.Text
                    Case SlotQ.Text
                    Case SlotP.Text
                    Case Else
                        SlotR.Items.Add(s)
                End Select
            Next
        Catch EX As Exception
            TransferError(EX, Name & ".SlotR_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same list rules as SlotS_DropDown, excluding the slots shown in S, R and P.
    ''' </summary>
    Private Sub SlotQ_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotQ.DropDown
        Try
            If SlotQ Is Nothing Then Exit Sub
            If SlotQ.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            'If SlotQ Is disabled (valrevexDisableText = True), dropdown will not work.
            If SlotQ.Items.Count > 0 Then SlotQ.Items.Clear()
            For Each s As String In ValidSlotsArray
                Select Case s
                    Case "-"
                        SlotQ.Items.Add(s)
                    Case SlotQ.Text
                        SlotQ.Items.Add(s)
                    Case SlotS.Text
                    Case SlotR.Text
                    Case SlotP.Text
                    Case Else
                        SlotQ.Items.Add(s)
                End Select
            Next
        Catch EX As Exception
            TransferError(EX, Name & ".SlotQ_DropDown")
        End Try
    End Sub

    ''' <summary>
    ''' Same list rules as SlotS_DropDown, excluding the slots shown in S, R and Q.
    ''' </summary>
    Private Sub SlotP_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotP.DropDown
        Try
            If SlotP Is Nothing Then Exit Sub
            If SlotP.Text = "" Then Exit Sub
            If ValidSlotsArray Is Nothing Then Exit Sub
            'If SlotP Is disabled (valrevexDisableText = True), dropdown will not work.
            If SlotP.Items.Count > 0 Then SlotP.Items.Clear()
            For Each s As String In ValidSlotsArray
                Select Case s
                    Case "-"
                        SlotP.Items.Add(s)
                    Case SlotP.Text
                        SlotP.Items.Add(s)
                    Case SlotS.Text
                    Case SlotR.Text
                    Case SlotQ.Text
                    Case Else
                        SlotP.Items.Add(s)
                End Select
            Next
        Catch EX As Exception
            TransferError(EX, Name & ".SlotP_DropDown")
        End Try
    End Sub

#End Region

#End Region

End Class
