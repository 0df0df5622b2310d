' Keeps the per-channel fields of a seven-channel unit screen enabled or disabled to match the
' loaded values, and drives the slot selection on the fourth tab (Show TU-12). Text-change
' handlers on the slot, status, receive-byte and tie-cable fields toggle valrevexDisableText on
' related controls, which they find by name through ChannelControl or Controls.Find.
' MainTabControl_SelectedIndexChanged replays those handlers for all seven channels, and the Unit
' setter calls it once a new unit is assigned. The paths share state through m_AssignedSlots,
' updated by OnSlotAssignedAlert, and m_VTSlotCheckedIndex, set by the Jvt radio handlers and
' RefreshJvtDataSlots. Configure and Undo pass their arrays through SortConfig so that writes to
' the JvtSlot datapoints come after every other write, with releases ahead of assignments.
Imports ValrevexBaseUnits
Imports System.Windows.Forms
Imports valrevexObjects
Partial Public Class pTie
    Inherits UnitBaseControl

    ''' <summary>
    ''' Each JvtN handler passes its button and group index N + 2, so Jvt2 gives 4, which
    ''' RefreshJvtDataTable turns into slot index 1.
    ''' </summary>
    Private Sub Jvt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt2.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt2, 4)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtR_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt3.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt3, 5)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtQ_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt4.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt4, 6)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub
    Private Sub Jvt5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt5.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt5, 7)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub
    Private Sub Jvt6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt6.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt6, 8)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub Jvt7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt7.CheckedChanged
        Try
            ' Jvt7 is the last button: group index 9, slot index 6.
            RefreshJvtDataTable(Jvt7, 9)
        Catch ex As Exception
            TransferError(ex, Name & ".JvtP_CheckedChanged")
        End Try
    End Sub

    Private Sub RefreshJvtDataSlots()
        Dim moveDown As Boolean
        Dim vtSlotButton As RadioButton
        Dim vtSlotBitmask As Byte
        Dim indexButton As Integer
        Dim indexb1 As Integer
        Dim rb2 As RadioButton
        Dim canShow As Boolean
        Try
            '------------------------------
            ' Enable/Disable the radiobuttons to select which view is enabled 
            '
            moveDown = True
            ' The buttons in VTSlotRadioButtons and the entries of PathElement and m_AssignedSlots
            ' are matched by the same zero-based index.
            For indexButton = 0 To VTSlotRadioButtons.GetUpperBound(0)
                vtSlotButton = VTSlotRadioButtons(indexButton)
                vtSlotBitmask = Me.PathElement(indexButton)

                ' A button is usable only when its slot is assigned and its path byte is 255 or in
                ' 1 to 28. For example, 255 or 12 enable it, while 0 or 29 disable it even for an
                ' assigned slot.
                vtSlotButton.Enabled = m_AssignedSlots(indexButton) AndAlso (vtSlotBitmask = 255 OrElse (vtSlotBitmask > 0 AndAlso vtSlotBitmask < 29))

                ' moveDown stays True unless a checked button is also enabled, and in that case
                ' the current view is kept.
                If vtSlotButton.Checked = True Then
                    If vtSlotButton.Enabled Then
                        moveDown = False
                        m_VTSlotCheckedIndex = indexButton
                    Else
                        If vtSlotButton.Checked Then
                            ' For the Jvt buttons, unchecking raises CheckedChanged, whose handler
                            ' also leaves m_VTSlotCheckedIndex at -1.
                            vtSlotButton.Checked = False
                            m_VTSlotCheckedIndex = -1
                        End If
                    End If
                End If
            Next
            ' If the current checked radio button appeared to be
            ' disabled, then their is no checked button
            ' We should position on the first one enabled if exists
            If moveDown Then
                m_VTSlotCheckedIndex = -1
                ' Falls back to the first enabled button; if none is enabled, the index stays -1.
                For indexb1 = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    rb2 = VTSlotRadioButtons(indexb1)
                    If rb2.Enabled Then
                        ' Checking raises the button's CheckedChanged, which for Jvt1 to Jvt7
                        ' reloads the table while tab 3 is selected; the next assignment then sets
                        ' the index from the loop position.
                        rb2.Checked = True
                        m_VTSlotCheckedIndex = indexb1
                        Exit For
                    End If
                Next
            End If

            ' Are there radiobuttons enabled ?
            canShow = m_VTSlotCheckedIndex >= 0

            ' With no usable slot, the table and legend are hidden and lblNoAssigned is shown
            ' instead.
            Me.jvtDataTable.Visible = canShow
            Me.pnlLegend.Visible = canShow
            lblNoAssigned.Visible = Not canShow

        Catch ex As Exception
            TransferError(ex, Name & ".RefreshJvtDataSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Maps group index 3 to 9 onto slot index 0 to 6; grpIndex 5, for example, gives 2. An
    ''' unchecked button leaves -1, so when one button replaces another the stored index depends on
    ''' which CheckedChanged ran last. Nothing is reloaded unless tab 3 is selected.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            m_VTSlotCheckedIndex = grpIndex - 3
            ' force refresh
            If MainTabControl.SelectedIndex = 3 Then
                ' valrevexGrpIndex is set first, so it already holds the new group when
                ' ResetCollection runs.
                jvtDataTable.valrevexGrpIndex = grpIndex
                ResetCollection(3, True)
            End If
        End If
    End Sub

    Private Sub Jvt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jvt1.CheckedChanged
        Try
            RefreshJvtDataTable(Jvt1, 3)
        Catch ex As Exception
            TransferError(ex, Name & ".Jvt1_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Reading returns the base value unchanged; setting clears the screen before the new unit is
    ''' assigned.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overrides Property Unit As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As Global.VALREVEX.Service.Data.IUnit)
            ' State from the previous unit is cleared before the base assignment, so nothing
            ' stale shows while the new unit loads.
            Try
                ' The tab control stays hidden during the load. The Finally block shows it again
                ' only when a unit was given, and it also runs after Exit Property or an error.
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' Clearing is skipped when m_AssignedSlots is Nothing; otherwise every slot
                ' becomes unassigned (False).
                If m_AssignedSlots IsNot Nothing Then Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                jvtDataTable.valrevexGrpIndex = 0
                For j As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    ' For the Jvt buttons, unchecking raises CheckedChanged, which leaves
                    ' m_VTSlotCheckedIndex at -1.
                    VTSlotRadioButtons(j).Checked = False
                Next
                MyBase.Unit = value
                If value Is Nothing Then Exit Property
                ' With a unit loaded, the handler is called directly to replay the enable rules of
                ' the selected tab on the new values.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property

    Protected Overrides Sub Configure(BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            ' After the base call, SortConfig reorders the rows of the arrays so that slot writes
            ' come last.
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            ' Undo gets the same reordering as Configure.
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' As in JIFTIE: slot writes (JvtSlot1 to JvtSlot7) go last, releases ("-") ahead of
    ''' assignments, so a slot is released before another channel takes it.
    ''' </summary>
    Private Sub SortConfig(IndicesArray As Array, ValuesArray As Array)
        Try
            ' With either array missing, nothing is reordered. Arrays are reference types, so
            ' swaps made here change the caller's arrays even though the parameters are ByVal.
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            ' Collects the datapoint indices of JvtSlot1 to JvtSlot7, which are compared against
            ' column 2 of each row.
            Dim slotIndices As New List(Of Integer)
            For n As Integer = 1 To 7
                slotIndices.Add(Global.VALREVEX.Service.Extensions.EntityExtensions.DatapointIndexByName(Unit, 0, "JvtSlot" & n))
            Next
            ' lIndex marks the end of the unsorted part, and rows after it are already placed. A
            ' VB For loop evaluates its bound once, so the explicit i > lIndex check is what stops
            ' the loop at the shrinking end.
            Dim lIndex As Integer = IndicesArray.GetUpperBound(0)
            For i As Integer = IndicesArray.GetLowerBound(0) To lIndex
                If i > lIndex Then Exit For
                ' A slot assignment is swapped to the end, and i steps back so the row swapped in
                ' is checked too. For example, rows [A slot "-", B other, C slot "3"]: this pass
                ' leaves C last, and the next pass moves A before it, giving [B, A, C].
                If slotIndices.Contains(CInt(IndicesArray.GetValue(i, 2))) AndAlso ValuesArray.GetValue(i).ToString <> "-" Then
                    SwapValues(i, lIndex, IndicesArray, ValuesArray)
                    lIndex -= 1
                    i -= 1
                End If
            Next
            ' The second pass covers only the rows ahead of the assignments and moves releases to
            ' just before them. Swaps are not stable, so the order within each group can change.
            For i As Integer = IndicesArray.GetLowerBound(0) To lIndex
                If i > lIndex Then Exit For
                If slotIndices.Contains(CInt(IndicesArray.GetValue(i, 2))) AndAlso ValuesArray.GetValue(i).ToString = "-" Then
                    SwapValues(i, lIndex, IndicesArray, ValuesArray)
                    lIndex -= 1
                    i -= 1
                End If
            Next
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps row i and row j across columns 0 to 3 of IndicesArray and the matching entries of
    ''' ValuesArray, so each index row stays paired with its value; i = j leaves both unchanged.
    ''' </summary>
    Private Sub SwapValues(i As Integer, j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        For c As Integer = 0 To 3
            Dim tmp As Object = IndicesArray.GetValue(j, c)
            IndicesArray.SetValue(IndicesArray.GetValue(i, c), j, c)
            IndicesArray.SetValue(tmp, i, c)
        Next
        Dim tmpValue As Object = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(tmpValue, i)
    End Sub

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim iIndex As Integer = MainTabControl.SelectedIndex
            Dim CurrentTab As TabPage = MainTabControl.TabPages(iIndex)
            Me.Cursor = Cursors.WaitCursor
            ' The page is hidden and the wait cursor shown while the seven channels are replayed;
            ' both are restored after the loop.
            CurrentTab.Visible = False
            Me.SelectedCollectionIndex = iIndex
            ' Reapplies the enable rules to the values already loaded: 0 = Main, 1 = Tie Info,
            ' 2 = Errors & Loopbacks, 3 = Show TU-12.
            For n As Integer = 1 To 7
                Select Case iIndex
                    Case 0
                        ' Slot_TextChanged itself replays the Status and RcvByte handlers of the
                        ' channel, so tab 0 covers those as well.
                        Slot_TextChanged(SlotComboboxesArray(n - 1), Nothing)
                    Case 1
                        TieCable_TextChanged(ChannelControl("TieCable", n), Nothing)
                    Case 2
                        Status_TextChanged(ChannelControl("Status", n, "a"), Nothing)
                End Select
            Next
            ' Tab 3 has no per-channel replay; the slot buttons are recomputed instead.
            If iIndex = 3 Then RefreshJvtDataSlots()
            CurrentTab.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' Index is zero-based: it selects entry Index of m_AssignedSlots and channel Index +
            ' 1. Only tabs 1 and 3 are refreshed here; other tabs pick the flag up when
            ' MainTabControl_SelectedIndexChanged next runs.
            Dim bValue As Boolean = CBool(Value)
            ' An unchanged value does nothing; a change refreshes the tab that shows it.
            If m_AssignedSlots(Index) = bValue Then Exit Sub
            m_AssignedSlots(Index) = bValue
            Select Case MainTabControl.SelectedIndex
                Case 1 : TieCable_TextChanged(ChannelControl("TieCable", Index + 1), Nothing)
                Case 3 : RefreshJvtDataSlots()
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' The control of channel n (1 to 7) named prefix &amp; n &amp; suffix, e.g. TieCable3, Status3a.
    ''' </summary>
    Private Function ChannelControl(ByVal prefix As String, ByVal n As Integer, Optional ByVal suffix As String = "") As valrevexLabel
        ' Searches child controls at every depth and takes the first match. The result is Nothing
        ' when no control has the name or the match is not a valrevexLabel.
        Dim found() As Control = Me.Controls.Find(prefix & n & suffix, True)
        If found.Length = 0 Then Return Nothing
        Return TryCast(found(0), valrevexLabel)
    End Function

    ''' <summary>
    ''' A channel without a slot ("-") has its Main row disabled, and its BER and count fields on
    ''' the Errors tab too; with a slot, Status_TextChanged decides them.
    ''' </summary>
    Private Sub Slot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Slot1.TextChanged, Slot2.TextChanged, Slot3.TextChanged, Slot4.TextChanged, Slot5.TextChanged, Slot6.TextChanged, Slot7.TextChanged
        Try
            Dim cb As valrevexComboBox = TryCast(sender, valrevexComboBox)
            ' Empty text exits. IndexOf gives -1 for a combo not in SlotComboboxesArray, so n
            ' becomes 0 and the handler returns.
            If cb Is Nothing OrElse cb.Text = "" Then Exit Sub
            Dim n As Integer = Array.IndexOf(SlotComboboxesArray, cb) + 1
            If n < 1 Then Exit Sub
            ' edable is True when no slot is assigned, that is, when the text is "-".
            Dim edable As Boolean = (cb.Text = "-")
            For Each name As String In New String() {"TU", "Status", "Output", "RcvByte", "XmtByte", "Priority", "Soy", "Force"}
                Dim found() As Control = Me.Controls.Find(name & n, True)
                ' CallByName sets valrevexDisableText late-bound, so any control type with that
                ' property works; names with no match are skipped.
                If found.Length > 0 Then CallByName(found(0), "valrevexDisableText", CallType.Let, edable)
            Next
            If edable Then
                For Each name As String In New String() {"LocBer", "LocCount", "FarBer", "FarCount"}
                    ChannelControl(name, n).valrevexDisableText = True
                Next
            End If
            ' For an unassigned channel the Status label is now disabled, so Status_TextChanged
            ' returns at once and the Errors fields stay disabled; with a slot, the status decides
            ' them.
            Status_TextChanged(ChannelControl("Status", n, "a"), Nothing)
            ' A disabled RcvByte label makes Rcv_TextChanged return, so its colour is kept.
            Rcv_TextChanged(ChannelControl("RcvByte", n), Nothing)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Slot_TextChanged")
        End Try
    End Sub

    Private Sub ReassignCommPathElement(ByVal cb As valrevexComboBox) _
        Handles Slot1.OnCbValueChanged, Slot2.OnCbValueChanged, Slot3.OnCbValueChanged, Slot4.OnCbValueChanged, Slot5.OnCbValueChanged, Slot6.OnCbValueChanged, Slot7.OnCbValueChanged
        Try
            ' Passes the zero-based channel index; a combo outside SlotComboboxesArray gives -1.
            ClearPathElement(cb, Array.IndexOf(SlotComboboxesArray, cb))
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ReassignCommPathElement")
        End Try
    End Sub

    Private Sub Rcv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RcvByte1.TextChanged, RcvByte2.TextChanged, RcvByte3.TextChanged, RcvByte4.TextChanged, RcvByte5.TextChanged, RcvByte6.TextChanged, RcvByte7.TextChanged
        Try
            Dim rcvLabel As valrevexLabel = DirectCast(sender, valrevexLabel)
            ' Disabled or empty labels keep their colour, and any text other than "-" shows as
            ' light sky blue.
            If rcvLabel.valrevexDisableText OrElse (rcvLabel.Text = "") Then Exit Sub
            If rcvLabel.Text <> "-" Then
                rcvLabel.BackColor = Color.LightSkyBlue
            Else
                rcvLabel.BackColor = SystemColors.Control
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Rcv_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' A status below 4 disables the local BER and count of the channel; exactly 8 the far-end pair.
    ''' </summary>
    Private Sub Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Status1a.TextChanged, Status2a.TextChanged, Status3a.TextChanged, Status4a.TextChanged, Status5a.TextChanged, Status6a.TextChanged, Status7a.TextChanged
        Try
            Dim lbl As valrevexLabel = TryCast(sender, valrevexLabel)
            If lbl Is Nothing OrElse lbl.valrevexDisableText OrElse lbl.Text = "" Then Exit Sub
            ' Reads the single character after "Status", so Status3a gives "3"; the channel number
            ' is one digit.
            Dim n As String = lbl.Name.Substring("Status".Length, 1)
            Dim status As Integer = lbl.ValueTag(lbl.Text)
            ' For example, status 2 disables only the local pair, 8 only the far-end pair, and 5
            ' neither.
            Dim edable As Boolean = status < 4
            ChannelControl("LocBer", CInt(n)).valrevexDisableText = edable
            ChannelControl("LocCount", CInt(n)).valrevexDisableText = edable
            edable = status = 8
            ChannelControl("FarBer", CInt(n)).valrevexDisableText = edable
            ChannelControl("FarCount", CInt(n)).valrevexDisableText = edable
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Status_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' As JIFS and CDAX do it: the cable status is shown for an assigned channel only, and a cable
    ''' tag below 2 disables the far-end ring, node and channel fields.
    ''' </summary>
    Private Sub TieCable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TieCable1.TextChanged, TieCable2.TextChanged, TieCable3.TextChanged, TieCable4.TextChanged, TieCable5.TextChanged, TieCable6.TextChanged, TieCable7.TextChanged
        Try
            ' Without a unit, nothing is evaluated.
            If Unit Is Nothing Then Return
            Dim lbl As valrevexLabel = TryCast(sender, valrevexLabel)
            If lbl Is Nothing OrElse lbl.Text = "" Then Exit Sub
            ' The whole suffix after "TieCable" is the channel number, so TieCable3 gives 3, which
            ' reads m_AssignedSlots(2).
            Dim n As Integer = CInt(lbl.Name.Substring("TieCable".Length))
            lbl.valrevexDisableText = Not m_AssignedSlots(n - 1)
            ' For example, an assigned channel with tag 1 disables the six far-end fields and tag
            ' 2 enables them; an unassigned channel disables them whatever the tag.
            Dim isDisabled As Boolean = lbl.valrevexDisableText OrElse lbl.ValueTag(lbl.Text) < 2
            For Each name As String In New String() {"FarRing", "FarNode", "FarTif", "FarSpe", "FarTu", "FarPort"}
                ChannelControl(name, n).valrevexDisableText = isDisabled
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TieCable_TextChanged")
        End Try
    End Sub

End Class
