' Edits and queries the working copies SlotsANow, SlotsBNow, CbwPortNow and VtNow, which sit
' beside saved copies whose names end in Val. Context-menu clicks on slot controls write
' cross-linked entries into the two slot arrays. The mode combo boxes first roll a port back to
' its saved slots, mode and VT row, and then clear slots and VTs according to the chosen text.
' Each handler then calls Redraw and raises OnValueChange when the edit flag is set, and sends any
' exception through PassError. The Boolean helpers only read state: they gate on the mode bits in
' CbwPortNow(port - 1), where port 0 has no mode entry, and treat &HFF entries as free.
Partial Public Class valrevexTsiOC3a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ' repeated on another piece of this class: Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' repeated on another piece of this class: Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private Sub cbwSlotSpe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     CbwSlotSpeA.Click, CbwSlotSpeB.Click
        ' Works out which slot control opened the menu from its TabIndex, then links it to slot 0
        ' of the other port's array. Example: TabIndex 1005 gives index 5, so port 1 and slot 1,
        ' and SlotsANow(0) becomes &HE9 while SlotsBNow(1) becomes &HE4.
        Try
            Dim slotsindex As Integer
            Dim cms As ContextMenu
            Dim mi As MenuItem
            Dim index As Integer
            Dim port As Integer
            Dim slot As Integer
            mi = CType(sender, MenuItem)   ' cast the sender object back to a menu item
            cms = mi.GetContextMenu()    ' navigate back to the context menu which owns it
            ' Slot controls carry TabIndex values from 1000 up, four per port, so index 0 to 3 is
            ' port 0 and 4 to 7 is port 1; a port other than 0 or 1 matches no Case below and
            ' changes no slot.
            index = cms.SourceControl.TabIndex - 1000  ' finally back to the owner control
            port = index \ 4
            slot = index Mod 4
            ' The entries written here form a cross-link: bits &HC hold kind 1 for values built
            ' from &HE4 and kind 2 for values built from &HE8, and the low two bits hold the slot
            ' index in the other array. The mode handler decodes them the same way.
            Select Case port
                ' Port 0 pairs A slot with B slot 0. The B entry points at the A slot with kind 1,
                ' and the A entry, &HE8, points back at B slot 0 with kind 2.
                Case 0  ' cbwSlotSpeA
                    slotsindex = &HE4 + slot
                    SlotsBNow(0) = slotsindex
                    slotsindex = &HE8
                    SlotsANow(slot) = slotsindex
                Case 1  ' cbwSlotSpeB
                    slotsindex = &HE8 + slot
                    SlotsANow(0) = slotsindex
                    slotsindex = &HE4
                    SlotsBNow(slot) = slotsindex
            End Select
            ' The background colour starts from bit &H80 of the port mode, and is replaced by
            ' Wheat below when the clicked slot differs from its saved value.
            If (CbwPortNow(port) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' Only the clicked slot position is compared, in both arrays, and Or evaluates both
            ' comparisons. The partner entry written at index 0 is compared only when slot is 0.
            If Not SlotsANow(slot) = SlotsAVal(slot) Or Not SlotsBNow(slot) = SlotsBVal(slot) Then
                m_IsEdited = True
                ' The host gets OnValueChange after Redraw, and again on later clicks while the
                ' flag stays set.
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            ' Both click handlers report errors under the same label.
            RaiseEvent PassError(ex, Name & ".SetSTS")
        End Try
    End Sub

    ''' <summary>
    ''' Works like the handler above, but the menu item's position picks the partner slot instead of
    ''' slot 0. Example: TabIndex 1002 and the third item (Index 2) give port 0, thisslot 2 and slot
    ''' 2, so SlotsBNow(2) becomes &amp;HE6 and SlotsANow(2) becomes &amp;HEA.
    ''' </summary>
    Private Sub Slot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     SlotA1.Click, SlotA2.Click, SlotA3.Click, SlotA4.Click, SlotB1.Click, SlotB2.Click, SlotB3.Click, SlotB4.Click
        Try
            Dim cms As ContextMenu
            Dim mi As MenuItem
            Dim slotsindex As Integer
            Dim port As Integer
            Dim thisslot As Integer
            Dim slot As Integer
            Dim index As Integer
            mi = CType(sender, MenuItem)   ' cast the sender object back to a menu item
            cms = mi.GetContextMenu()    ' navigate back to the context menu which owns it
            index = cms.SourceControl.TabIndex - 1000  ' finally back to the owner control
            port = index \ 4
            thisslot = index Mod 4
            ' mi.Index is the item's zero-based position in its parent menu, and must be 0 to 3 to
            ' address one of the four slots that the other code loops over.
            slot = mi.Index
            Select Case port
                Case 0  ' cbwSlotA
                    slotsindex = &HE4 + thisslot
                    SlotsBNow(slot) = slotsindex
                    slotsindex = &HE8 + slot
                    SlotsANow(thisslot) = slotsindex
                Case 1  ' cbwSlotSpeB
                    slotsindex = &HE8 + thisslot
                    SlotsANow(slot) = slotsindex
                    slotsindex = &HE4 + slot
                    SlotsBNow(thisslot) = slotsindex
            End Select
            If (CbwPortNow(port) And &H80) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' thisslot is the clicked control's own slot. The partner entry written at index slot
            ' in the other array is compared only when the two indexes are equal.
            If Not SlotsANow(thisslot) = SlotsAVal(thisslot) Or Not SlotsBNow(thisslot) = SlotsBVal(thisslot) Then
                m_IsEdited = True
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetSTS")
        End Try

    End Sub


    ''' <summary>
    ''' Handles a mode change on either combo box: TabIndex 0 or 1 picks the port, and VtNow row
    ''' port + 1 holds that port's VTs. The port is first rolled back to its saved slots, mode and
    ''' VT row. The selected text then decides which slots are cleared, which mode value is stored
    ''' and whether the VT row is emptied.
    ''' </summary>
    Private Sub cbw_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbwA.SelectedValueChanged, cbwB.SelectedValueChanged
        Try
            Dim port As Integer
            Dim info As String
            Dim vt As Integer
            Dim slot As Integer
            Dim spe As Integer
            Dim vtf As Integer
            Dim thisvt As Integer
            Dim j As Integer
            Dim bulkcontrol As ComboBox
            bulkcontrol = CType(sender, ComboBox)
            port = bulkcontrol.TabIndex
            info = bulkcontrol.Text
            Dim junkcbwmodechanged As Boolean
            junkcbwmodechanged = False
            Select Case port
                Case 0
                    For slot = 0 To 3
                        ' The &HC bits divided by 4 give the link kind 0 to 3, and the division is
                        ' exact because the low bits are masked off. Only entries whose kind
                        ' equals port + 1 are restored from the saved copy.
                        spe = (SlotsANow(slot) And &HC) / 4
                        If spe = port + 1 Then
                            SlotsANow(slot) = SlotsAVal(slot)   ' if was been reassigned, put it back
                        End If
                    Next
                Case 1
                    For slot = 0 To 3
                        spe = (SlotsBNow(slot) And &HC) / 4
                        If spe = port + 1 Then
                            SlotsBNow(slot) = SlotsBVal(slot)    ' if was been reassigned, put it back
                        End If
                    Next
            End Select
            ' The mode is restored before the text is applied, so a second change on the same
            ' combo starts from the saved mode and not from the previous pick.
            CbwPortNow(port) = CbwPortVal(port) ' this "restore value command".
            ' Undoes the VT links this row made. An entry with bit &H80 set points at another row
            ' and column, decoded as bits &H60 divided by 32 and the low five bits minus one. The
            ' old partner is freed, the saved link's partner is rewritten to point back, and the
            ' row is copied from VtVal. Example: port 0, vt 4 writes &H80 + &H20 + 5 = &HA5, which
            ' decodes back to row 1, column 4.
            For vt = 0 To 27
                If Not VtNow(port + 1, vt) = &HFF And Not (VtNow(port + 1, vt) And &H80) = 0 Then
                    vtf = (VtNow(port + 1, vt) And &H60) / 32
                    thisvt = (VtNow(port + 1, vt) And &H1F) - 1
                    ' The guard keeps the decoded row within 0 to 2, which rules out the value 3
                    ' that the two-bit field allows, and keeps the column below 28.
                    If vtf < 3 AndAlso thisvt < 28 Then VtNow(vtf, thisvt) = &HFF
                End If
                If Not VtVal(port + 1, vt) = &HFF And Not (VtVal(port + 1, vt) And &H80) = 0 Then
                    vtf = (VtVal(port + 1, vt) And &H60) / 32
                    thisvt = (VtVal(port + 1, vt) And &H1F) - 1
                    If vtf < 3 AndAlso thisvt < 28 Then VtNow(vtf, thisvt) = &H80 + (port + 1) * &H20 + vt + 1
                End If
                VtNow(port + 1, vt) = VtVal(port + 1, vt)
            Next
            ' Each branch stores a new mode in CbwPortNow(port): Disabled &H81, VT Drop 0, VT Tie
            ' 2, SPE Drop 1, SPE Tie 3, and CBW-4 a value with &H28 set. The free checks read
            ' these through the masks &H81 and &H89, so VT Tie (2) still counts as an open VT map
            ' while SPE Tie (3) counts as a single drop. Any other text keeps the restored mode.
            Select Case info
                Case Is = "Disabled"
                    CbwPortNow(port) = &H81
                    ' bug: need to detach "other port slots"
                    Select Case port
                        Case 0
                            For slot = 0 To 3
                                spe = (SlotsBNow(slot) And &HC) / 4
                                If spe = port + 1 Then
                                    SlotsBNow(slot) = &HFF
                                End If
                                SlotsANow(slot) = &HFF
                            Next
                        Case 1
                            For slot = 0 To 3
                                spe = (SlotsANow(slot) And &HC) / 4
                                If spe = port + 1 Then
                                    SlotsANow(slot) = &HFF
                                End If
                                SlotsBNow(slot) = &HFF
                            Next
                    End Select
                    ' end of bug fix
                    junkcbwmodechanged = True
                ' The four drop and tie branches clear every slot of this port. They also clear,
                ' through the low two bits j, the partner slot that a kind-2 entry (port 0) or
                ' kind-1 entry (port 1) points at. These kinds match what the click handlers write
                ' into SlotsANow and SlotsBNow.
                Case Is = "VT Drop"
                    Select Case port
                        Case 0
                            For slot = 0 To 3
                                spe = (SlotsANow(slot) And &HC) / 4
                                j = SlotsANow(slot) And 3
                                If spe = 2 Then
                                    SlotsBNow(j) = &HFF
                                End If
                                SlotsANow(slot) = &HFF
                            Next
                        Case 1
                            For slot = 0 To 3
                                spe = (SlotsBNow(slot) And &HC) / 4
                                j = SlotsBNow(slot) And 3
                                If spe = 1 Then
                                    SlotsANow(j) = &HFF
                                End If
                                SlotsBNow(slot) = &HFF
                            Next
                    End Select
                    ' VT Drop and VT Tie leave junkcbwmodechanged False, so the VT row restored
                    ' above stays in place.
                    CbwPortNow(port) = 0
                Case Is = "VT Tie"
                    Select Case port
                        Case 0
                            For slot = 0 To 3
                                spe = (SlotsANow(slot) And &HC) / 4
                                j = SlotsANow(slot) And 3
                                If spe = 2 Then
                                    SlotsBNow(j) = &HFF
                                End If
                                SlotsANow(slot) = &HFF
                            Next
                        Case 1
                            For slot = 0 To 3
                                spe = (SlotsBNow(slot) And &HC) / 4
                                j = SlotsBNow(slot) And 3
                                If spe = 1 Then
                                    SlotsANow(j) = &HFF
                                End If
                                SlotsBNow(slot) = &HFF
                            Next
                    End Select
                    CbwPortNow(port) = 2
                Case Is = "SPE Drop"
                    Select Case port
                        Case 0
                            For slot = 0 To 3
                                spe = (SlotsANow(slot) And &HC) / 4
                                j = SlotsANow(slot) And 3
                                If spe = 2 Then
                                    SlotsBNow(j) = &HFF
                                End If
                                SlotsANow(slot) = &HFF
                            Next
                        Case 1
                            For slot = 0 To 3
                                spe = (SlotsBNow(slot) And &HC) / 4
                                j = SlotsBNow(slot) And 3
                                If spe = 1 Then
                                    SlotsANow(j) = &HFF
                                End If
                                SlotsBNow(slot) = &HFF
                            Next

                    End Select
                    CbwPortNow(port) = 1
                    ' The SPE modes and Disabled set junkcbwmodechanged, so this port's VT row is
                    ' emptied further down.
                    junkcbwmodechanged = True
                Case Is = "SPE Tie"
                    Select Case port
                        Case 0
                            For slot = 0 To 3
                                spe = (SlotsANow(slot) And &HC) / 4
                                j = SlotsANow(slot) And 3
                                If spe = 2 Then
                                    SlotsBNow(j) = &HFF
                                End If
                                SlotsANow(slot) = &HFF
                            Next
                        Case 1
                            For slot = 0 To 3
                                spe = (SlotsBNow(slot) And &HC) / 4
                                j = SlotsBNow(slot) And 3
                                If spe = 1 Then
                                    SlotsANow(j) = &HFF
                                End If
                                SlotsBNow(slot) = &HFF
                            Next
                    End Select
                    CbwPortNow(port) = 3
                    junkcbwmodechanged = True
                Case Is = "CBW-4"
                    ' And binds tighter than Or, so this is (saved And 1) Or 40. Bit 0 is kept
                    ' from the saved mode and bits &H28 are forced on.
                    CbwPortNow(port) = CbwPortVal(port) And 1 Or 40
            End Select
            If info.StartsWith("CBW") Then
                ' even when the value has not changed, we may have trashed the spe while doing "this" command
                ' since we're never going to have that problem again with any other command, simply force the
                ' spe vt and Prots vt values to stay what they were.

                For slot = 0 To 3
                    SlotsANow(slot) = SlotsAVal(slot)
                    SlotsBNow(slot) = SlotsBVal(slot)
                Next

                ' After CBW-4, (mode And 9) is 8 or 9, and the VT row is emptied only when it is
                ' 9. Example: saved 1 gives 41 (&H29), which masks to 9, so junkcbwmodechanged
                ' becomes True; saved 0 gives 40, which masks to 8, so the flag stays False. For
                ' any other CBW text the mode is the restored saved value.
                If (CbwPortNow(port) And 9) <> 8 Then junkcbwmodechanged = True
            End If
            ' For each linked entry in this port's row, frees the partner it points to when that
            ' partner is itself a linked entry. Every entry of the row is then set to &HFF, so the
            ' port ends with no VTs.
            If junkcbwmodechanged Then
                For vt = 0 To 27
                    If Not VtNow(port + 1, vt) = &HFF And Not (VtNow(port + 1, vt) And &H80) = 0 Then
                        vtf = (VtNow(port + 1, vt) And &H60) / 32
                        thisvt = (VtNow(port + 1, vt) And &H1F) - 1
                        If vtf < 3 AndAlso thisvt < 28 Then
                            If Not VtNow(vtf, thisvt) = &HFF And Not (VtNow(vtf, thisvt) And &H80) = 0 Then
                                VtNow(vtf, thisvt) = &HFF
                            ElseIf vt = 27 Then
                                'special case when vt27 is allocated but not vt28
                                VtNow(port + 1, 27) = &HFF ' just had the wrong value
                            End If
                        End If
                    End If
                    If Not VtNow(port + 1, vt) = &HFF Then VtNow(port + 1, vt) = &HFF
                Next
            End If
            Redraw()
            ' Select(0, 0) leaves the combo text with no highlighted selection.
            bulkcontrol.Select(0, 0)
            ' The edit flag is assigned from checkForConfig here rather than only set, so a mode
            ' change can also clear it.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            ' Errors are reported under a fixed label, not under the control's Name as in the
            ' click handlers.
            RaiseEvent PassError(ex, "TSI.CbwModeChange")
        End Try


    End Sub
    ''' <summary>
    ''' Port 0 is read directly. For ports 1 and 2 the mode of combo port - 1 must have bits
    ''' &amp;H81 clear (VT Drop 0 or VT Tie 2), or the VT counts as unoccupied. Any entry other than
    ''' &amp;HFF counts as occupied.
    ''' </summary>
    Private Function PortVtOccupied(ByVal port As Integer, ByVal vt As Integer) As Boolean
        ' checks to see that this particular vt is occupied

        If port > 0 Then
            Select Case CbwPortNow(port - 1) And &H81
                Case 0
                    'Continues
                Case Else
                    Return False
            End Select

        End If
        If Not VtNow(port, vt) = &HFF Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Applies the same mode gate, then returns True at the first of the 28 columns not equal to
    ''' &amp;HFF. A gated or fully free port gives False.
    ''' </summary>
    Private Function PortAnyVtsOccupied(ByVal port As Integer) As Boolean
        ' checks to see if ANY vt on this port is Occupied
        If port > 0 Then
            Select Case CbwPortNow(port - 1) And &H81
                Case 0
                    'Continues
                Case Else
                    Return False
            End Select

        End If
        For vt As Integer = 0 To 27
            If Not VtNow(port, vt) = &HFF Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Scans rows 0, 1 and 2 and stops at the first occupied one.
    ''' </summary>
    Private Function AnyPortAnyVtOccupied() As Boolean
        For port As Integer = 0 To 2
            If PortAnyVtsOccupied(port) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns True only when StsTypeNow(sts) is 1, no active slot of a single-drop, VT-drop or
    ''' VT-tie port uses sts, and no VT entry in a scanned row maps into sts. Each unlinked VT entry
    ''' of sts marks its target column in stsfree with 100 * port + vt, so any column left other
    ''' than -1 means sts is not wholly free.
    ''' </summary>
    Private Function VtStsAllFree(ByVal sts As Integer) As Boolean
        '  can we add "sts" togroup, without running into any conflicts
        Dim thisvt As Integer
        Dim thisslot As Integer
        Dim port As Integer
        Dim thissts As Integer
        ' The bounds 0 to 28 give 29 elements, but only 0 to 27 are initialised to -1 and checked
        ' at the end.
        Dim stsfree(28) As Integer
        Dim vtf As Integer
        Dim vt As Integer

        If (StsTypeNow(sts) <> 1) Then
            Return False
        End If
        ' First create a table with all vts that are feasible to assign initialize table puts them off limits.
        For thisvt = 0 To 27
            stsfree(thisvt) = -1
        Next
        ' The mode mask &H89 sorts each port: bit 7 set skips the port, 0 scans its VT row, 1
        ' checks slot 0, 8 scans the row and the slots from 1, and 9 checks the slots from 0. Port
        ' 0 has no mode and is scanned as 0. Example: SPE Tie stores 3, which masks to 1, and
        ' Disabled stores &H81, which masks to 129 and is skipped.
        For port = 0 To 2
            If port > 0 Then
                thisslot = CbwPortNow(port - 1) And &H89
            Else : thisslot = 0
            End If
            Select Case thisslot
                Case 128, 129, 136, 137 ' can get data from previous, but invalid
                    vtf = -1
                Case 0  ' allowed to fill in vts
                    For vt = 0 To 27
                        ' Not applies to the comparison, so the test passes when bit 7 is clear.
                        ' Free &HFF entries and linked entries are skipped, and only plain
                        ' assignments are counted.
                        If Not (VtNow(port, vt) And &H80) <> 0 Then
                            thissts = (VtNow(port, vt) And &H60) \ &H20
                            If sts = thissts Then
                                ' Example: an entry &H45 in row 2 at vt 3 has sts &H40 \ &H20 = 2
                                ' and low bits 5, so for sts 2 it sets stsfree(4) to 203.
                                stsfree((VtNow(port, vt) And &H1F) - 1) = 100 * port + vt
                            End If
                        End If
                    Next
                Case 1  ' single drop
                    Select Case port
                        Case 1  ' looking at spe A
                            ' A single drop uses only slot 0. An unlinked slot (bit 7 clear) whose
                            ' low two bits equal sts makes sts unavailable at once.
                            If (SlotsANow(0) And &H80) = 0 Then
                                thissts = (SlotsANow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                        Case 2  ' looking at SPE B
                            If (SlotsBNow(0) And &H80) = 0 Then
                                thissts = (SlotsBNow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                    End Select
                Case 8  ' vt drop
                    For vt = 0 To 27
                        If Not (VtNow(port, vt) And &H80) <> 0 Then
                            thissts = (VtNow(port, vt) And &H60) \ &H20
                            If sts = thissts Then
                                stsfree((VtNow(port, vt) And &H1F) - 1) = 100 * port + vt
                            End If
                        End If
                    Next

                    ' Bits &H30 of the port mode set how many slots are checked: &H20 gives 4,
                    ' &H30 gives 3, and 0 or &H10 (6 or 5) stop at the port's four slots. A VT drop
                    ' checks slots 1 up to that count minus one; a VT tie also checks slot 0.
                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    ' Example: CBW-4 with saved bit 0 clear stores &H28, which masks to 8 here,
                    ' and &H28 And &H30 is &H20, so thisvt is Min(6 - 2, 4) = 4 and slots 1 to 3
                    ' are checked.
                    Select Case port
                        Case 1
                            For thisslot = 1 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False  ' sts is in use
                                End If
                            Next
                        Case 2
                            For thisslot = 1 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select

                Case 9  '  vt Tie
                    ' Example: CBW-4 with saved bit 0 set stores &H29, which masks to 9, and the
                    ' tie branch checks slots 0 to 3.
                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    Select Case port
                        Case 1
                            For thisslot = 0 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                        Case 2
                            For thisslot = 0 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select
            End Select
        Next
        ' A marked column means some VT already maps into this sts.
        For thisvt = 0 To 27

            If stsfree(thisvt) <> -1 Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' Runs the same scan as VtStsAllFree, including the early False on a slot conflict, but
    ''' succeeds when at least one of the 28 columns stays unmarked.
    ''' </summary>
    Private Function VtStsAnyFree(ByVal sts As Integer) As Boolean
        ' used when we're planning to add a new group to the existing one.
        ' can we add "sts" togroup, without running into any conflicts
        Dim thisvt As Integer
        Dim thisslot As Integer
        Dim port As Integer
        Dim thissts As Integer
        Dim stsfree(28) As Integer
        Dim vtf As Integer
        Dim vt As Integer

        If (StsTypeNow(sts) <> 1) Then
            Return False
        End If
        ' First create a table with all vts that start are available.
        For thisvt = 0 To 27
            stsfree(thisvt) = -1
        Next
        For port = 0 To 2
            If port > 0 Then
                thisslot = CbwPortNow(port - 1) And &H89
            Else : thisslot = 0
            End If
            Select Case thisslot
                Case 128, 129, 136, 137 ' can get data from previous, but invalid
                    vtf = -1
                Case 0  ' assigned to vt map
                    For vt = 0 To 27
                        If Not (VtNow(port, vt) And &H80) <> 0 Then
                            thissts = (VtNow(port, vt) And &H60) \ &H20
                            If sts = thissts Then
                                stsfree((VtNow(port, vt) And &H1F) - 1) = 100 * port + vt
                            End If
                        End If
                    Next
                Case 1  ' single drop
                    Select Case port
                        Case 1  ' looking at spe A
                            If (SlotsANow(0) And &H80) = 0 Then
                                thissts = (SlotsANow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                        Case 2  ' looking at SPE B
                            If (SlotsBNow(0) And &H80) = 0 Then
                                thissts = (SlotsBNow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                    End Select
                Case 8  ' vt drop
                    For vt = 0 To 27
                        If Not (VtNow(port, vt) And &H80) <> 0 Then
                            thissts = (VtNow(port, vt) And &H60) \ &H20
                            If sts = thissts Then
                                stsfree((VtNow(port, vt) And &H1F) - 1) = 100 * port + vt
                            End If
                        End If
                    Next

                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    Select Case port
                        Case 1
                            For thisslot = 1 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                        Case 2
                            For thisslot = 1 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select
                Case 9  ' vt Tie
                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    Select Case port
                        Case 1
                            For thisslot = 0 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                        Case 2
                            For thisslot = 0 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select
            End Select
        Next
        For thisvt = 0 To 27
            ' Example: if only stsfree(0) to stsfree(26) are marked, column 27 is still -1 and the
            ' result is True.
            If stsfree(thisvt) = -1 Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Tries sts 0, 1 and 2 in turn and stops at the first one with room.
    ''' </summary>
    Private Function AnyVtStsAnyFree() As Boolean
        ' can we add ANY sts
        For sts As Integer = 0 To 2
            If VtStsAnyFree(sts) Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Returns True when at least one of sts 0 to 2 is wholly free, not only when all three are.
    ''' </summary>
    Private Function AnyVtStsAllFree() As Boolean
        ' can we add ALL sts
        For sts As Integer = 0 To 2
            If VtStsAllFree(sts) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns True only when the port passes the &amp;H81 mode gate and all 28 of its VT entries
    ''' are &amp;HFF. Port 0 skips the gate.
    ''' </summary>
    Private Function VtPortAllFree(ByVal port As Integer) As Boolean
        If (port > 0) Then
            Select Case CbwPortNow(port - 1) And &H81
                Case 0
                    'Continues
                Case Else
                    Return False
            End Select
        End If

        For vt As Integer = 0 To 27
            If VtNow(port, vt) <> &HFF Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' Uses the same gate, but returns True at the first &amp;HFF entry, so a port with a single
    ''' free VT qualifies.
    ''' </summary>
    Private Function VtPortAnyFree(ByVal port As Integer) As Boolean
        If (port > 0) Then
            Select Case CbwPortNow(port - 1) And &H81
                Case 0
                    'Continues
                Case Else
                    Return False
            End Select


        End If
        For vt As Integer = 0 To 27
            If VtNow(port, vt) = &HFF Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Checks the ports other than the argument in the order 0, 1, 2. An argument outside 0 to 2
    ''' checks all three.
    ''' </summary>
    Private Function OtherVtPortAnyFree(ByVal port As Integer) As Boolean
        If Not port = 0 Then
            If VtPortAnyFree(0) Then Return True
        End If
        If Not port = 1 Then
            If VtPortAnyFree(1) Then Return True
        End If
        If Not port = 2 Then
            If VtPortAnyFree(2) Then Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Follows the pattern of OtherVtPortAnyFree but uses VtPortAllFree, so one fully empty other
    ''' port is enough.
    ''' </summary>
    Private Function OtherVtportAllFree(ByVal port As Integer) As Boolean
        '''' can we add an external port to the existing structure.

        If Not port = 0 Then
            If VtPortAllFree(0) Then Return True
        End If
        If Not port = 1 Then
            If VtPortAllFree(1) Then Return True
        End If
        If Not port = 2 Then
            If VtPortAllFree(2) Then Return True
        End If
        Return False

    End Function
    ''' <summary>
    ''' Builds the same stsfree table as VtStsAllFree and then answers for the single column vt. A
    ''' slot conflict still returns False before the column is read. thisvt serves both as the scan
    ''' counter and, in the drop and tie cases, as the slot count, which is recomputed before the
    ''' slot loops use it.
    ''' </summary>
    Private Function VtStsVtFree(ByVal sts As Integer, ByVal vt As Integer) As Boolean
        ' checks to see that a specific sts, vt is available to add .
        Dim thisvt As Integer
        Dim thisslot As Integer
        Dim port As Integer
        Dim thissts As Integer
        Dim stsfree(28) As Integer
        Dim vtf As Integer
        If (StsTypeNow(sts) <> 1) Then
            Return False
        End If
        ' First create a table with all vts that start are available.
        For thisvt = 0 To 27
            stsfree(thisvt) = -1
        Next
        For port = 0 To 2
            If port > 0 Then
                thisslot = CbwPortNow(port - 1) And &H89
            Else : thisslot = 0
            End If
            Select Case thisslot
                Case 128, 129, 136, 137 ' can get data from previous, but invalid
                    vtf = -1
                Case 0  ' assigned to vt map
                    For thisvt = 0 To 27
                        If Not (VtNow(port, thisvt) And &H80) <> 0 Then
                            thissts = (VtNow(port, thisvt) And &H60) \ &H20
                            If sts = thissts Then
                                stsfree((VtNow(port, thisvt) And &H1F) - 1) = 100 * port + thisvt
                            End If
                        End If
                    Next
                Case 1  ' single drop
                    Select Case port
                        Case 1  ' looking at spe A
                            If (SlotsANow(0) And &H80) = 0 Then
                                thissts = (SlotsANow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                        Case 2  ' looking at SPE B
                            If (SlotsBNow(0) And &H80) = 0 Then
                                thissts = (SlotsBNow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                    End Select
                Case 8  ' vt drop
                    For thisvt = 0 To 27
                        If Not (VtNow(port, thisvt) And &H80) <> 0 Then
                            thissts = (VtNow(port, thisvt) And &H60) \ &H20
                            If sts = thissts Then
                                stsfree((VtNow(port, thisvt) And &H1F) - 1) = 100 * port + thisvt
                            End If
                        End If
                    Next
                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    Select Case port
                        Case 1
                            For thisslot = 1 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                        Case 2
                            For thisslot = 1 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select
                Case 9  ' vt Tie
                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    Select Case port
                        Case 1
                            For thisslot = 0 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                        Case 2
                            For thisslot = 0 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select
            End Select
        Next

        ' Integer arrays start at 0 and column 28 is never set to -1, so vt 28 gives False.
        If stsfree(vt) = -1 Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Applies the same &amp;H81 gate as the other port checks, then returns True when this single
    ''' entry is &amp;HFF.
    ''' </summary>
    Private Function VtPortVtFree(ByVal Port As Integer, ByVal vt As Integer) As Boolean
        If Port > 0 Then
            Select Case CbwPortNow(Port - 1) And &H81
                Case 0
                    'Continues
                Case Else
                    Return False
            End Select


        End If
        If VtNow(Port, vt) = &HFF Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Only ports 1 and 2 can hold an SPE, and their mode masked with 9 must be 1. SPE Drop (1) and
    ''' SPE Tie (3) give 1, while CBW-4 (&amp;H28 or &amp;H29) does not. Slot 0 other than &amp;HFF
    ''' then counts as occupied.
    ''' </summary>
    Private Function SpePortOccupied(ByVal port As Integer) As Boolean
        ' checks to see if a particular port is occupied
        If port = 0 Then Return False
        If (CbwPortNow(port - 1) And 9) <> 1 Then Return False
        ' A port other than 1 or 2 falls out of the Select, and the function returns its default
        ' value, False.
        Select Case port
            Case 1
                Return Not SlotsANow(0) = &HFF
            Case 2
                Return Not SlotsBNow(0) = &HFF
        End Select
    End Function
    ''' <summary>
    ''' Mirrors VtStsAllFree for an sts whose StsTypeNow is 0 instead of 1. The port loop variable
    ''' is borrowed to initialise the table, and this happens before the type test.
    ''' </summary>
    Private Function SpeStsFree(ByVal sts As Integer) As Boolean
        ' can we add "sts" togroup, without running into any conflicts
        Dim thisvt As Integer
        Dim thissts As Integer
        Dim thisslot As Integer
        Dim port As Integer
        Dim stsfree(28) As Integer
        Dim vtf As Integer

        ' First create a table with all vts that start are available.
        For port = 0 To 27
            stsfree(port) = -1
        Next

        If (StsTypeNow(sts) <> 0) Then
            Return False
        End If
        For port = 0 To 2
            If port > 0 Then
                thisslot = CbwPortNow(port - 1) And &H89
            Else : thisslot = 0
            End If
            Select Case thisslot
                Case 128, 129, 136, 137 ' can get data from previous, but invalid
                    vtf = -1
                Case 0  ' assigned to vt map
                    For thisvt = 0 To 27
                        If Not (VtNow(port, thisvt) And &H80) <> 0 Then
                            thissts = (VtNow(port, thisvt) And &H60) \ &H20
                            If sts = thissts Then
                                stsfree((VtNow(port, thisvt) And &H1F) - 1) = 100 * port + thisvt
                            End If
                        End If
                    Next
                Case 1  ' single drop
                    Select Case port
                        Case 1  ' looking at spe A
                            If (SlotsANow(0) And &H80) = 0 Then
                                thissts = (SlotsANow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                        Case 2  ' looking at SPE B
                            If (SlotsBNow(0) And &H80) = 0 Then
                                thissts = (SlotsBNow(0) And &H3)
                                If sts = thissts Then Return False  ' sts in use
                            End If
                    End Select
                Case 8  ' vt drop
                    For thisvt = 0 To 27
                        If Not (VtNow(port, thisvt) And &H80) <> 0 Then
                            thissts = (VtNow(port, thisvt) And &H60) \ &H20
                            If sts = thissts Then
                                stsfree((VtNow(port, thisvt) And &H1F) - 1) = 100 * port + thisvt
                            End If
                        End If
                    Next

                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    Select Case port
                        Case 1
                            For thisslot = 1 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                        Case 2
                            For thisslot = 1 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select
                Case 9  ' vt Tie
                    thisvt = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ 16, 4)
                    Select Case port
                        Case 1
                            For thisslot = 0 To thisvt - 1
                                If (SlotsANow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsANow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                        Case 2
                            For thisslot = 0 To thisvt - 1
                                If (SlotsBNow(thisslot) And &H80) = 0 Then
                                    thissts = SlotsBNow(thisslot) And &H3
                                    If sts = thissts Then Return False
                                End If
                            Next
                    End Select
            End Select
        Next

        For thisvt = 0 To 27
            If stsfree(thisvt) <> -1 Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' Tries sts 0 to 2 and stops at the first one that SpeStsFree accepts.
    ''' </summary>
    Private Function AnySpeStsFree() As Boolean
        ' can we add ANY sts
        For sts As Integer = 0 To 2
            If SpeStsFree(sts) Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Uses the same gates as SpePortOccupied, so for port 0, or a port not in a single-drop mode,
    ''' both functions return False. The two are opposites only on a port in single-drop mode.
    ''' </summary>
    Private Function SpePortFree(ByVal port As Integer) As Boolean
        ' checks to see if a particular port is occupied
        If port = 0 Then Return False
        If (CbwPortNow(port - 1) And 9) <> 1 Then Return False
        Select Case port
            Case 1
                Return SlotsANow(0) = &HFF
            Case 2
                Return SlotsBNow(0) = &HFF
        End Select
    End Function

End Class
