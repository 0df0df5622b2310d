Option Strict Off
Option Explicit On

Imports VALREVEX.TSIx.TsiLayout
Imports VALREVEX.ControlPortal
Imports VALREVEX.Coms.Dwdm

Partial Public Class valrevexTsiStm4
    Inherits UserControl

#Region "Variables"

    'DCC, Port usage and hairpinning per Cbw
    'Mapping per slot

#End Region


#Region "Tu and Slot assigment during valuechange sequence"

    Private Sub AllowSlot1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowCbwSlot1.Click

        Dim menuCommand As Windows.Forms.MenuItem
        Dim menu As ContextMenu
        Dim col As GridColumn
        Dim port As Integer
        Dim row As Integer

        Try

            menuCommand = CType(sender, Windows.Forms.MenuItem)
            menu = menuCommand.GetContextMenu
            col = CType(menu.SourceControl, GridColumn)

            'portnr
            port = Array.IndexOf(Me.SlotPortsArray, col)
            'slot 1 is the drawn slot
            menuCommand.Checked = Not (menuCommand.Checked())

            ' Pending edits of slot 0 and all 21 TUs are rolled back first, so the toggle starts
            ' from the stored values and not from earlier edits.
            RestoreEditedSlot(port, 0)
            For row = 0 To 20 Step 1
                RestoreEditedTu(port + 1, row)
            Next

            ' Checked was inverted just above, so this branch tests the new state of the menu
            ' item.
            If menuCommand.Checked = True Then
                'Unassigned ccb port in use
                Me.CbwPortNow(port) = (Me.CbwPortNow(port) And &HFE)
                'slot 1 is the drawn slot, clear all tus of all other slots drawn
                ClearHairpin(SpeHpPort(port, 0), SpeHpSlot(port, 0))
                'assigning null values to all tus of the port's slots and the higher slots
                UnassignSlot(port, 0)
                UnassignTu(port + 1, 20)
            Else

                ''Assigning formerly unassigned ccb port in use
                Me.CbwPortNow(port) = (Me.CbwPortNow(port) Or &H1)
                UnassignAllTus(port + 1, False)

            End If


            ' m_IsEdited is never cleared in these handlers. Once set, every later click raises
            ' OnValueChange even when nothing changed.
            If SlotEdited(port, 0) Or AllowTuEdited(port) Then
                Me.BulkVtConfig(port + 1) = 255
                m_IsEdited = True

            End If
            Redraw()

            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AllowSlot1click")
        End Try

    End Sub
    Private Sub CbwHairpinPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim menuCommand As Windows.Forms.MenuItem
        Dim menu As ContextMenu
        Dim col As GridColumn
        Dim port As Integer
        Dim tuport As Integer
        Dim tu As Integer

        Try

            menuCommand = CType(sender, Windows.Forms.MenuItem)
            menu = menuCommand.GetContextMenu
            col = CType(menu.SourceControl, GridColumn)

            'portnr
            port = Array.IndexOf(Me.SlotPortsArray, col)
            'slot
            tu = col.ClickedRow - 1
            ' The menu holds two items per port, so Index \ 2 gives the port. Indexes 4 and 5 both
            ' give port 2.
            tuport = menuCommand.Index \ 2

            'setting the values and corresponding button status values
            AssignSlot(tuport, 0, &H8180 + 16 * (port + 1) + tu)
            AssignSlot(port, tu, &H8180 + 16 * (tuport + 1) + 0)

            If SlotEdited(port, tu) Or SlotEdited(tuport, 0) Then
                Me.m_IsEdited = True
                Me.BulkVtConfig(port + 1) = 255
            End If

            Redraw()

            If Me.m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwHairpinPort")
        End Try

    End Sub
    Private Sub CbwHairpinSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim menuCommand As Windows.Forms.MenuItem
        Dim menu As ContextMenu
        Dim col As GridColumn
        Dim port As Integer
        Dim tuport As Integer
        Dim tu As Integer
        Dim tuslot As Integer

        Try

            menuCommand = CType(sender, Windows.Forms.MenuItem)
            menu = menuCommand.GetContextMenu
            col = CType(menu.SourceControl, GridColumn)
            'portnr
            port = Array.IndexOf(Me.SlotPortsArray, col)
            'slot
            tu = col.ClickedRow - 1

            tuslot = menuCommand.Index
            ' menuCommand now refers to the parent item. Its Index selects the far port, while the
            ' child Index already read selects the far slot.
            menuCommand = CType(menuCommand.Parent, Windows.Forms.MenuItem)
            tuport = menuCommand.Index \ 2

            'setting the values and corresponding button status values
            AssignSlot(tuport, tuslot, &H8180 + 16 * (port + 1) + tu)
            AssignSlot(port, tu, &H8180 + 16 * (tuport + 1) + tuslot)

            If SlotEdited(port, tu) Or SlotEdited(tuport, tuslot) Then
                Me.m_IsEdited = True
                Me.BulkVtConfig(port + 1) = 255
            End If

            Redraw()

            If Me.m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwHairpinSlot")
        End Try

    End Sub
    Private Sub CbwConnect_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim menuCommand As Windows.Forms.MenuItem
        Dim menu As ContextMenu
        Dim col As GridColumn
        Dim port As Integer
        Dim tu As Integer
        Dim itemIndexBase As Integer
        Dim itemIndexOccurance As Integer
        Dim value As Integer

        Try

            menuCommand = CType(sender, Windows.Forms.MenuItem)
            menu = menuCommand.GetContextMenu
            col = CType(menu.SourceControl, GridColumn)
            'portnr
            port = Array.IndexOf(Me.SlotPortsArray, col)
            'slot
            tu = col.ClickedRow - 1
            itemIndexBase = menuCommand.Index
            menuCommand = CType(menuCommand.Parent, Windows.Forms.MenuItem)
            itemIndexOccurance = menuCommand.Index
            ' Example: child index 2 under parent index 1 gives &H8080 + 8 + 1 = &H8089. Values
            ' stay distinct only while the parent index is below 4; base 1, occurrence 0 equals
            ' base 0, occurrence 4.
            value = &H8080 + 4 * itemIndexBase + itemIndexOccurance

            AssignSlot(port, tu, value)

            If SlotEdited(port, tu) Then
                Me.m_IsEdited = True
                Me.BulkVtConfig(port + 1) = 255
            End If

            Redraw()

            If Me.m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CbwConnect")
        End Try
    End Sub
    ''' <summary>
    ''' Ports 0 to 4 select arrays A to E. Any other port, and any slot outside the array, is
    ''' ignored without error. This also covers -1 from Array.IndexOf when the column is not in
    ''' SlotPortsArray.
    ''' </summary>
    Private Sub AssignSlot(ByVal port As Integer, ByVal slot As Integer, ByVal newval As Integer)

        Try

            'setting the values and corresponding button status values
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        SlotsANow(slot) = newval
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        SlotsBNow(slot) = newval
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        SlotsCNow(slot) = newval
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        SlotsDNow(slot) = newval
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        SlotsENow(slot) = newval
                    End If
            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AssignSlot")
        End Try

    End Sub
    ''' <summary>
    ''' Same writes as AssignSlot. ClearSlot uses it to put &amp;HFFFF into a slot.
    ''' </summary>
    Private Sub ForceSlot(ByVal port As Integer, ByVal slot As Integer, ByVal newval As Integer)

        Try

            'setting the values and corresponding button status values
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        SlotsANow(slot) = newval
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        SlotsBNow(slot) = newval
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        SlotsCNow(slot) = newval
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        SlotsDNow(slot) = newval
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        SlotsENow(slot) = newval
                    End If
            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ForceSlot")
        End Try

    End Sub
    ''' <summary>
    ''' Checks the hairpin partner twice. The first check follows the edited value's partner, before
    ''' this slot is restored. The second follows the restored value's partner. So both the old and
    ''' the new far end go back to their stored values.
    ''' </summary>
    Private Sub RestoreEditedSlot(ByVal port As Integer, ByVal slot As Integer)

        Dim HpPort As Integer = 0
        Dim HpSlot As Integer = 0

        Try

            If SlotEdited(port, slot) Then

                If SlotAssigned(port, slot) AndAlso _
                        SlotHairpinned(port, slot) Then

                    HpPort = SpeHpPort(port, slot)
                    HpSlot = SpeHpSlot(port, slot)

                    If SlotEdited(HpPort, HpSlot) Then
                        'set new slot value
                        SlotRestore(HpPort, HpSlot)
                    End If

                End If

                'set new slot value
                SlotRestore(port, slot)

            End If

            If SlotAssigned(port, slot) AndAlso _
                    SlotHairpinned(port, slot) Then
                HpPort = SpeHpPort(port, slot)
                HpSlot = SpeHpSlot(port, slot)

                If SlotEdited(HpPort, HpSlot) Then
                    'set new slot value
                    SlotRestore(HpPort, HpSlot)
                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RestoreEditedSlot")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-pass order as RestoreEditedSlot: the partner of the edited TU is restored first,
    ''' then this TU, then the partner named by the restored value.
    ''' </summary>
    Private Sub RestoreEditedTu(ByVal port As Integer, ByVal tu As Integer)

        Dim HpPort As Integer = 0
        Dim HpTu As Integer = 0

        Try

            If TuEdited(port, tu) Then
                If Me.Item(port, tu) AndAlso TuHairpinned(port, tu) Then
                    HpPort = TuHpPort(port, tu)
                    HpTu = TuHpTu(port, tu)

                    If TuEdited(HpPort, HpTu) Then
                        Me.TuRestore(HpPort, HpTu)
                    End If

                End If
                Me.TuRestore(port, tu)

            End If

            If Me.Item(port, tu) AndAlso TuHairpinned(port, tu) Then
                HpPort = TuHpPort(port, tu)
                HpTu = TuHpTu(port, tu)

                If TuEdited(HpPort, HpTu) Then
                    Me.TuRestore(HpPort, HpTu)
                End If

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RestoreEditedTu")
        End Try
    End Sub
    Private Sub ClearHigherSlots(ByVal cbw As Integer, ByVal myslot As Integer)

        Dim slot As Integer

        Try

            ' The upper bound from GetRangeForCbw is inclusive.
            For slot = myslot To GetRangeForCbw(cbw)
                ClearSlot(cbw, slot)
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearHigherSlots")
        End Try
    End Sub
    Private Sub ClearSlot(ByVal cbw As Integer, ByVal slot As Integer)

        Dim hpport As Integer
        Dim hpslot As Integer

        Try

            'ne tsi should not be altered at cbw<-->ne links
            If slot > 0 Or Not AllowTuSet(cbw) Then
                If SlotAssigned(cbw, slot) Then
                    If SlotHairpinned(cbw, slot) Then
                        hpport = SpeHpPort(cbw, slot)
                        hpslot = SpeHpSlot(cbw, slot)
                        If Not AllowTuSet(hpport) Or hpslot > 0 Then
                            ' hpport is one above the slot-array port index here, hence hpport -
                            ' 1. The partner is only cleared when it is not slot 0 of a port that
                            ' allows TU setting.
                            ForceSlot(hpport - 1, hpslot, &HFFFF)
                        End If
                    End If
                End If
            End If

            ' Slot 0 is only cleared when bit 0 of the cbw's CbwPortNow entry is set. Higher slots
            ' are always cleared.
            If slot > 0 Or (Me.CbwPortNow(cbw) And &H1) = 1 Then
                ForceSlot(cbw, slot, &HFFFF)
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearSlot")
        End Try
    End Sub
    Private Sub ClearAllTus(ByVal cbw As Integer)

        Dim tu As Integer

        Try

            ' TUs 0 to 19 are always handled. TU 20 only when AllowTuSet allows it for this cbw.
            For tu = 0 To 20
                If tu < 20 Or AllowTuSet(cbw) Then
                    ' ClearFarTu reads the near TU's hairpin partner, so it has to run before the
                    ' near TU is unassigned.
                    ClearFarTu(cbw, tu)
                    If Me.Item(cbw + 1, tu) Then
                        UnassignTu(cbw + 1, tu)
                    End If
                End If
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearAllTus")
        End Try

    End Sub
    Private Sub RefreshTus(ByVal cbw As Integer)

        Dim hpport As Integer
        Dim hptu As Integer
        Dim tu As Integer

        Try

            ' Far ends are restored before the near TU is copied back from VtVal, so the partner
            ' is taken from the current hairpin.
            For tu = 0 To 20
                If tu < 20 Or AllowTuSet(cbw) Then
                    If Me.Item(cbw + 1, tu) And TuHairpinned(cbw + 1, tu) Then
                        hpport = TuHpPort(cbw + 1, tu)
                        hptu = TuHpTu(cbw + 1, tu)
                        If hptu < 20 Or AllowTuSet(hpport) Then
                            VtNow(hpport, hptu) = VtVal(hpport, hptu)
                        End If
                    End If
                    RestoreFarTu(cbw, tu)
                    VtNow(cbw + 1, tu) = VtVal(cbw + 1, tu)
                End If
            Next

        Catch
            'Do nothing
        End Try

    End Sub
    Private Sub RestoreFarTu(ByVal cbw As Integer, ByVal tu As Integer)
        Dim i As Integer
        Dim hpport As Integer
        Dim hptu As Integer

        If Item(cbw + 1, tu) And TuHairpinned(cbw + 1, tu) Then
            hpport = TuHpPort(cbw + 1, tu)
            hptu = TuHpTu(cbw + 1, tu)
            'ac10 (hpport) hairpinned to ac11 (cbw + 1)
            i = &HC000 + 256 * (cbw + 1) + 128 + tu
            'cbw 0 = ac11 <--> ac10
            'In the ac10, the hairpin leads to the ac11, the cbw action puts the hairpin in the ac11
            If hptu < 20 Or AllowTuSet(cbw) Then
                'hptu is the far tu and thus not affected by setting the ac11, the ac11 shows the respective cbw
                VtNow(hpport, hptu) = VtVal(hpport, hptu)
            End If
        End If

    End Sub
    Private Sub ClearFarTu(ByVal cbw As Integer, ByVal tu As Integer)
        Dim hpport As Integer
        Dim hptu As Integer


        ' TU 20 follows the same AllowTuSet rule as in ClearAllTus.
        If tu < 20 Or AllowTuSet(cbw) Then
            If Item(cbw + 1, tu) Then
                If TuHairpinned(cbw + 1, tu) Then
                    hpport = TuHpPort(cbw + 1, tu)
                    hptu = TuHpTu(cbw + 1, tu)

                    If hptu < 20 Or AllowTuSet(cbw) Then
                        If Item(hpport, hptu) Then
                            UnassignTu(hpport, hptu)
                        End If
                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Unlike GetSlotValue there is no bounds check. A slot outside the array throws, and a cbw
    ''' outside 0 to 4 returns the default 0.
    ''' </summary>
    Private Function GetSlotNow(ByVal cbw As Integer, ByVal slot As Integer) As Integer
        Select Case cbw
            Case 0
                Return SlotsANow(slot)
            Case 1
                Return SlotsBNow(slot)
            Case 2
                Return SlotsCNow(slot)
            Case 3
                Return SlotsDNow(slot)
            Case 4
                Return SlotsENow(slot)
        End Select

    End Function

    ''' <summary>
    ''' Returns the default 0 for a cbw outside 0 to 4 or a slot outside the bounds check.
    ''' </summary>
    Private Function GetSlotValue(ByVal cbw As Integer, ByVal slot As Integer) As Integer
        Select Case cbw
            Case 0
                If slot >= 0 And slot < SlotsAVal.Length Then
                    Return SlotsAVal(slot)
                End If
            Case 1
                If slot >= 0 And slot < SlotsAVal.Length Then
                    Return SlotsBVal(slot)
                End If
            Case 2
                If slot >= 0 And slot < SlotsAVal.Length Then
                    Return SlotsCVal(slot)
                End If
            Case 3
                If slot >= 0 And slot < SlotsAVal.Length Then
                    Return SlotsDVal(slot)
                End If
            Case 4
                If slot >= 0 And slot < SlotsAVal.Length Then
                    Return SlotsEVal(slot)
                End If
        End Select

    End Function

#End Region

#Region "Free lists for tus and tugs"

    Private Function PortTuOccupied(ByVal port As Integer, ByVal vt As Integer) As Boolean
        Try

            'Checking the free list
            If port > 0 AndAlso (Me.CbwPortNow(port - 1) And &H81) <> 0 Then
                Return False
            Else
                If Me.Item(port, vt) Then
                    Return True
                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PortTuOccupied")
        End Try

        Return False

    End Function

    Private Function AnyVc4AnyTuFree() As Boolean

        Dim vc4 As Integer

        ' The range 0 to 3 covers the four VC4s of an STM-4.
        For vc4 = 0 To 3
            If Vc4AnyTuFree(vc4) Then
                Return True
            End If
        Next

        Return False

    End Function

    Private Function OtherTuPortAnyFree(ByVal port As Integer) As Boolean


        ' TU ports run 0 to 5, one more than the five cbw entries, because port n uses
        ' CbwPortNow(n - 1).
        If port <> 0 AndAlso TuPortAnyFree(0) Then
            Return True
        End If

        If port <> 1 AndAlso TuPortAnyFree(1) Then
            Return True
        End If

        If port <> 2 AndAlso TuPortAnyFree(2) Then
            Return True
        End If

        If port <> 3 AndAlso TuPortAnyFree(3) Then
            Return True
        End If

        If port <> 4 AndAlso TuPortAnyFree(4) Then
            Return True
        End If

        If port <> 5 AndAlso TuPortAnyFree(5) Then
            Return True
        End If

        Return False

    End Function

    Private Function PortAnyTusOccupied(ByVal port As Integer) As Boolean

        Dim tu As Integer
        Dim cbwValue As Integer


        ' Same bit 0 / bit 7 rule as PortTuOccupied.
        If port > 0 Then
            cbwValue = Me.CbwPortNow(port - 1) And &H81
            If cbwValue <> 0 Then
                Return False
            End If
        End If

        ' There is no Return after the loop, so with no assigned TU the function returns the
        ' default False.
        For tu = 0 To 20

            If Me.Item(port, tu) Then
                Return True
            End If
        Next tu

    End Function

    Private Function AnyVc4AnyTug3AllFree() As Boolean

        Dim vc4 As Integer


        For vc4 = 0 To 3
            If Vc4AnyTugAllFree(vc4) Then
                Return True
            End If
        Next

        Return False

    End Function

    Private Function OtherTuPortAllFree(ByVal port As Integer) As Boolean


        If port <> 0 AndAlso TuPortAllFree(0) Then
            Return True
        End If

        If port <> 1 AndAlso TuPortAllFree(1) Then
            Return True
        End If

        If port <> 2 AndAlso TuPortAllFree(2) Then
            Return True
        End If

        If port <> 3 AndAlso TuPortAllFree(3) Then
            Return True
        End If

        If port <> 4 AndAlso TuPortAllFree(4) Then
            Return True
        End If

        If port <> 5 AndAlso TuPortAllFree(5) Then
            Return True
        End If

        Return False

    End Function

    Private Function Vc4AnyTuFree(ByVal vc4 As Integer) As Boolean

        Dim tug3 As Integer

        ' A VC4 holds three tug3s.
        For tug3 = 0 To 2
            If Vc4TugAnyTuFree(vc4, tug3) Then
                Return True
            End If
        Next

        Return False

    End Function

    Private Function TuPortAnyFree(ByVal port As Integer) As Boolean

        Dim tu As Integer
        Dim cbwValue As Integer


        Try

            'Checking the free list
            If port > 0 Then
                ' The masked bits 0 and 7 mark the port as used whole, so none of its TUs count as
                ' free.
                cbwValue = Me.CbwPortNow(port - 1) And &H81
                If cbwValue <> 0 Then
                    Return False                                'cbwport is used for the whole VC4 port
                End If
            End If

            For tu = 0 To 20

                'please note that farTus do redude the free tus of the hairpinned tu, thoug they are not forbidded
                'therefore xx.Item(1, 1) represents assignment and not availability on port 1, tu 1

                If Not Me.Item(port, tu) Then               'cbwport is not used for the whole VC4 port
                    Return True                             'if some tus are not assigned, return true
                End If
            Next tu

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TuPortAnyFree")
        End Try

        Return False

    End Function

    Private Function Vc4AnyTugAllFree(ByVal vc4 As Integer) As Boolean

        Dim tug3 As Integer

        Try

            For tug3 = 0 To 2
                If Vc4TugAllFree(vc4, tug3) Then
                    Return True
                End If
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Vc4AnyTugAllFree")
        End Try

        Return False

    End Function

    Private Function TuPortAllFree(ByVal port As Integer) As Boolean

        Dim tu As Integer
        Dim cbwValue As Integer

        ' If an exception is raised, PassError fires and execution still reaches the final Return
        ' True.
        Try

            'Checking the free list
            If port > 0 Then
                cbwValue = Me.CbwPortNow(port - 1) And &H81
                If cbwValue <> 0 Then
                    Return False                                'cbwport is used for the whole VC4 port
                End If
            End If

            For tu = 0 To 20                                    'checking the free list, tus assigned already have been marked occupied before

                'please note that farTus do redude the free tus of the hairpinned tu, thoug they are not forbidded
                'therefore xx.Item(1, 1) represents assignment and not availability on port 1, tu 1

                If Me.Item(port, tu) Then                   'cbwport is not used for the whole VC4 port but has none free tu
                    Return False
                End If
            Next tu

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TuPortAllFree")
        End Try

        Return True                                     'no Tus are assigned, all free

    End Function

    ''' <summary>
    ''' Builds a 21-entry free list for the TU positions of one tug3 in one vc4, then marks
    ''' positions taken by unhairpinned TUs on ports 0 to 5. The range 0 to 20 matches the 21 TUs of
    ''' a TUG-3.
    ''' </summary>
    Private Function Vc4TugAnyTuFree(ByVal vc4 As Integer, ByVal tug3 As Integer) As Boolean

        Dim tu As Integer
        Dim vc4tuList() As Boolean
        Dim cbwValue As Integer
        Dim tug As Integer
        Dim row As Integer
        Dim vc4tuIndex As Integer
        Dim port As Integer

        Try
            'initialising a pseudo freelist with positions representing the tu of 'tug3'
            'putting false for the tus not available, or assigned as server connections
            'putting true for the tus basically available according to the tsi class free lists
            ReDim vc4tuList(20)
            vc4tuIndex = 0
            For tu = 0 To vc4tuList.Length - 1
                vc4tuList(tu) = True
            Next

            cbwValue = 0
            'checking hairpins
            For port = 0 To 5

                'ports can be used as server connections in 2 cases:
                ' 1. the port is a cbw --> Me.Free(port, tu) = True
                ' 2. port 1 is assigned to a CTP --> one slot from slot2 to A35 occupies the max tu capacity of the affected port
                '    therefore slot(1) -- is restricted to cbw port and slot(2) --> speHpPort(1, 2) to use the bandwidth on the port

                If port > 0 Then
                    cbwValue = Me.CbwPortNow(port - 1) And &H89
                Else
                    cbwValue = 0
                End If

                'Checking the free list
                Select Case cbwValue

                    Case &H80
                        'port 5 - 222061 update
                        'no scan for free tus needed, port is used as CBW port
                    Case &H81
                        'no scan for free tus needed, port is used as CBW port
                    Case &H88
                        'no scan for free tus needed, port is used as CBW port
                    Case &H89
                        'no scan for free tus needed, port is used as CBW port
                    Case &H0

                        For tu = 0 To 20

                            'VC4 does exist and is free
                            'preventing the availability of the tu when hairpinned or assigned as speHp target by port 2(cbw port) - server connected to port 1

                            If Not Me.TuHairpinned(port, tu) AndAlso (vc4 = Me.TuVC4(port, tu) And tug3 = Me.TuTug3(port, tu)) Then
                                vc4tuIndex = Me.TuVC4Tu(port, tu)
                                ' A TuVC4Tu result outside 0 to 20 is ignored rather than indexed.
                                If vc4tuIndex >= 0 And vc4tuIndex < vc4tuList.Length Then
                                    vc4tuList(vc4tuIndex) = False
                                End If
                            End If
                        Next tu

                    ' Slot 0 of the cbw, when not hairpinned and mapped into this vc4/tug3, takes
                    ' the whole tug3. The function answers False at once, whatever the TU list
                    ' holds.
                    Case &H1

                        If Not Me.SlotHairpinned(port - 1, 0) _
                                AndAlso (vc4 = Me.SpeVC4(port - 1, 0) And tug3 = Me.SpeTug3(port - 1, 0)) Then
                            'this saying there is a free vc4 but the ep is connected circular to the vc4
                            Return False                                                                    'no vc4 available to xing
                        End If

                    ' This case marks the port's own TUs and also scans every slot row of the cbw.
                    ' Any unhairpinned slot mapped here takes the whole tug3.
                    Case &H8
                        'scanning the tu list for hairpinned tus
                        For tu = 0 To 20
                            If Not Me.TuHairpinned(port, tu) _
                                AndAlso (vc4 = Me.TuVC4(port, tu) And tug3 = Me.TuTug3(port, tu)) Then
                                vc4tuIndex = Me.TuVC4Tu(port, tu)
                                If vc4tuIndex >= 0 And vc4tuIndex < vc4tuList.Length Then
                                    vc4tuList(vc4tuIndex) = False
                                End If
                            End If
                        Next tu

                        'scanning the slot list for slots assigned through
                        For row = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                            If Not Me.SlotHairpinned(port - 1, row) _
                                    AndAlso (vc4 = Me.SpeVC4(port - 1, row) And tug3 = Me.SpeTug3(port - 1, row)) Then
                                Return False                                                                    'no vc4 available to xing
                            End If
                        Next

                    ' Only the slot rows are scanned. The port's TUs are not marked.
                    Case &H9

                        For row = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                            If Not Me.SlotHairpinned(port - 1, row) _
                                    AndAlso (vc4 = Me.SpeVC4(port - 1, row) And tug3 = Me.SpeTug3(port - 1, row)) Then
                                Return False                                                                    'no vc4 available to xing
                            End If
                        Next


                End Select

            Next port

            ' One free position is enough to answer True.
            For tug = 0 To vc4tuList.Length - 1
                If vc4tuList(tug) = True Then
                    Return True
                End If
            Next tug

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Vc4TugAnyTuFree")
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Unlike the sibling functions this has no Try. An exception propagates to the caller, which
    ''' is caught in Vc4AnyTugAllFree.
    ''' </summary>
    Private Function Vc4TugAllFree(ByVal vc4 As Integer, ByVal tug3 As Integer) As Boolean

        Dim tu As Integer
        Dim vc4tuList(20) As Boolean
        Dim cbwValue As Integer
        Dim tug As Integer
        Dim row As Integer
        Dim vc4tuIndex As Integer
        Dim port As Integer

        'initialising a pseudo freelist with positions representing the tu of 'tug3'
        'putting false for the tus not available, or assigned as server connections
        'putting true for the tus basically available according to the tsi class free lists
        vc4tuIndex = 0
        For tu = 0 To vc4tuList.Length - 1
            vc4tuList(tu) = True
        Next

        cbwValue = 0
        'checking hairpins
        For port = 0 To 5

            'ports can be used as server connections in 2 cases:
            ' 1. the port is a cbw --> Me.Free(port, tu) = True
            ' 2. port 1 is assigned to a CTP --> one slot from slot2 to A35 occupies the max tu capacity of the affected port
            '    therefore slot(1) -- is restricted to cbw port and slot(2) --> speHpPort(1, 2) to use the bandwidth on the port

            If port > 0 Then
                cbwValue = Me.CbwPortNow(port - 1) And &H89
            Else
                cbwValue = 0
            End If

            'Checking the free list
            Select Case cbwValue

                Case &H80
                    'port 5 - 222061 update 
                    'no scan for free tus needed, port is used as CBW port
                Case &H81
                    'no scan for free tus needed, port is used as CBW port
                Case &H88
                    'no scan for free tus needed, port is used as CBW port
                Case &H89
                    'no scan for free tus needed, port is used as CBW port
                Case &H0

                    For tu = 0 To 20

                        'VC4 does exist and is free
                        'preventing the availability of the tu when hairpinned or assigned as speHp target by port 2(cbw port) - server connected to port 1

                        If Not Me.TuHairpinned(port, tu) AndAlso (vc4 = Me.TuVC4(port, tu) And tug3 = Me.TuTug3(port, tu)) Then
                            vc4tuIndex = Me.TuVC4Tu(port, tu)
                            If vc4tuIndex >= 0 And vc4tuIndex < vc4tuList.Length Then
                                vc4tuList(vc4tuIndex) = False
                            End If
                        End If
                    Next tu

                Case &H1

                    If Not Me.SlotHairpinned(port - 1, 0) _
                            AndAlso (vc4 = Me.SpeVC4(port - 1, 0) And tug3 = Me.SpeTug3(port - 1, 0)) Then
                        'this saying there is a free vc4 but the ep is connected circular to the vc4
                        Return False                                                                    'no vc4 available to xing
                    End If

                Case &H8
                    'scanning the tu list for hairpinned tus
                    For tu = 0 To 20
                        If Not Me.TuHairpinned(port, tu) _
                            AndAlso (vc4 = Me.TuVC4(port, tu) And tug3 = Me.TuTug3(port, tu)) Then
                            vc4tuIndex = Me.TuVC4Tu(port, tu)
                            If vc4tuIndex >= 0 And vc4tuIndex < vc4tuList.Length Then
                                vc4tuList(vc4tuIndex) = False
                            End If
                        End If
                    Next tu

                    'scanning the slot list for slots assigned through
                    For row = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                        If Not Me.SlotHairpinned(port - 1, row) _
                                AndAlso (vc4 = Me.SpeVC4(port - 1, row) And tug3 = Me.SpeTug3(port - 1, row)) Then
                            Return False                                                                    'no vc4 available to xing
                        End If
                    Next

                Case &H9

                    For row = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                        If Not Me.SlotHairpinned(port - 1, row) _
                                AndAlso (vc4 = Me.SpeVC4(port - 1, row) And tug3 = Me.SpeTug3(port - 1, row)) Then
                            Return False                                                                    'no vc4 available to xing
                        End If
                    Next

            End Select

        Next port

        ' A single taken position makes the tug3 not all free.
        For tug = 0 To vc4tuList.Length - 1
            If vc4tuList(tug) = False Then
                Return False
            End If
        Next tug

        Return True

    End Function

    ''' <summary>
    ''' Builds the same free list as Vc4TugAnyTuFree and answers for one TU position.
    ''' </summary>
    Private Function Vc4TugTuFree(ByVal vc4 As Integer, ByVal tug3 As Integer, ByVal tu As Integer) As Boolean

        Dim vctu As Integer
        Dim cbwValue As Integer
        Dim portTu As Integer
        Dim row As Integer
        Dim port As Integer
        Dim vc4tuList() As Boolean

        'initialising a pseudo freelist with positions representing the tu of 'tug3'
        'putting false for the tus not available, or assigned as server connections
        'putting true for the tus basically available according to the tsi class free lists
        Try

            ' 21 positions, 0 to 20.
            ReDim vc4tuList(20)
            For vctu = 0 To vc4tuList.Length - 1
                vc4tuList(vctu) = True
            Next

            vctu = 0
            cbwValue = 0
            'checking hairpins
            For port = 0 To 5

                'ports can be used as server connections in 2 cases:
                ' 1. the port is a cbw --> Me.Free(port, tu) = True
                ' 2. port 1 is assigned to a CTP --> one slot from slot2 to A35 occupies the max tu capacity of the affected port
                '    therefore slot(1) -- is restricted to cbw port and slot(2) --> speHpPort(1, 2) to use the bandwidth on the port

                If port > 0 Then
                    cbwValue = Me.CbwPortNow(port - 1) And &H89
                Else
                    cbwValue = 0
                End If

                'Checking the free list
                Select Case cbwValue

                    Case &H80
                        'port 5 - 222061 update 
                        'no scan for free tus needed, port is used as cbw port
                    Case &H81
                        'no scan for free tus needed, portn is used as cbw port
                    Case &H88

                        'no scan for free tus needed, port is used as CBW port
                    Case &H89
                        'no scan for free tus needed, portn is used as cbw port
                    Case &H0

                        For portTu = 0 To 20

                            'VC4 does exist and is free
                            'preventing the availability of the tu when hairpinned or assigned as speHp target by port 2(cbw port) - server connected to port 1

                            If Not Me.TuHairpinned(port, portTu) AndAlso (vc4 = Me.TuVC4(port, portTu) And tug3 = Me.TuTug3(port, portTu)) Then
                                vctu = Me.TuVC4Tu(port, portTu)
                                If vctu >= 0 And vctu < vc4tuList.Length Then
                                    vc4tuList(vctu) = False
                                End If
                            End If
                        Next portTu

                    Case &H1

                        If Not Me.SlotHairpinned(port - 1, 0) _
                                AndAlso (vc4 = Me.SpeVC4(port - 1, 0) And tug3 = Me.SpeTug3(port - 1, 0)) Then
                            'this saying there is a free vc4 but the ep is connected circular to the vc4
                            Return False                                                                    'no vc4 available to xing
                        End If

                    Case &H8
                        'scanning the tu list for hairpinned tus
                        For portTu = 0 To 20
                            If Not Me.TuHairpinned(port, portTu) _
                                    AndAlso (vc4 = Me.TuVC4(port, portTu) And tug3 = Me.TuTug3(port, portTu)) Then
                                vctu = Me.TuVC4Tu(port, portTu)
                                If vctu >= 0 And vctu < vc4tuList.Length Then
                                    vc4tuList(vctu) = False
                                End If
                            End If
                        Next portTu

                        'scanning the slot list for slots assigned through
                        For row = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                            If Not Me.SlotHairpinned(port - 1, row) _
                                    AndAlso (vc4 = Me.SpeVC4(port - 1, row) And tug3 = Me.SpeTug3(port - 1, row)) Then
                                Return False                                                                    'no vc4 available to xing
                            End If
                        Next

                    Case &H9

                        For row = 0 To SlotPortsArray(port - 1).NumberOfRows - 1
                            If Not Me.SlotHairpinned(port - 1, row) _
                                    AndAlso (vc4 = Me.SpeVC4(port - 1, row) And tug3 = Me.SpeTug3(port - 1, row)) Then
                                Return False                                                                    'no vc4 available to xing
                            End If
                        Next

                End Select

            Next port

            ' The tu argument must be 0 to 20. Any other index throws inside the Try, PassError
            ' fires, and the function returns the default False.
            Return (vc4tuList(tu))

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Vc4TugTuFree")
        End Try

    End Function

#End Region

End Class
