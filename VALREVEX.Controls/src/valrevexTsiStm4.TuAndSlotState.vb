' Keeps the TU and slot connection state behind the crossbar grid and decodes it. Each TU and each
' slot has two integers: a pending value in a *Now array and a committed value in the matching
' *Val array. An entry counts as edited when the two differ after masking with 32639, which drops
' bits 7 and 15. An entry counts as unassigned when that masked value equals 32639. SetValue and
' PasteSlot write incoming datapoint values into the *Now arrays, redraw, and raise OnValueChange.
' The read-only properties extract bit fields from those integers, and Reset, ResetData and the
' Restore/Unassign helpers move entries between the two arrays.
Imports VALREVEX.Datapoints
Imports System.Drawing

Partial Public Class valrevexTsiStm4
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region "Member Variables"

    'The (one-based) index of the datapoints (subitems for the composite datapoint)
    'used with this control:

    'current values stored of datapoints, (or pending) values
    'Crossbar mode for each CBW

    'slot I/O settings are treated like 'columns' of the grid:

    'TUG3 type data

    'VC4 bypass data

    'Arrays for the 'fake' slot and port columns in the grid: (complete with
    'the array of five slots for Port 1!)

    'Array for Tu grid columns for each of the 3 ports:

#End Region

#Region "DatapointCustomControl Interface"
    ''' <summary>
    ''' Routes one incoming datapoint value into the matching state array. It updates state, view
    ''' and the edited flag, and raises OnValueChange, only when the stored value actually changes,
    ''' so re-sending the same value has no effect. Any failure is raised as PassError rather than
    ''' thrown, including an invalid cast of Value or an ArrayIndex outside an array.
    ''' </summary>
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' Stays -1 unless the datapoint is one of the six TU port datapoints; the TU handling
        ' after the Select runs only when this was set.
        Dim vcPort As Integer = -1
        Dim newTugType As Integer
        Dim newVc4bypass As String
        Dim onePortConnection As Integer

        Try
            'Note the dpindexes are one-based while the array indexes are zero-based
            Select Case DatapointIndex - 1
                Case dpPortIndices(0)
                    vcPort = 0
                Case dpPortIndices(1)
                    vcPort = 1
                Case dpPortIndices(2)
                    vcPort = 2
                Case dpPortIndices(3)
                    vcPort = 3
                Case dpPortIndices(4)
                    vcPort = 4
                Case dpPortIndices(5)
                    vcPort = 5
                ' The crossbar mode is compared as a whole integer with no masking, and ArrayIndex
                ' picks the CBW entry.
                Case CbwPortIndex 'CBW Crossbar mode 
                    onePortConnection = CType(Value, Integer)
                    If CbwPortNow(CInt(ArrayIndex)) <> onePortConnection Then
                        CbwPortNow(CInt(ArrayIndex)) = onePortConnection
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                ' For slot datapoints, ArrayIndex is the slot number within that slot array;
                ' PasteSlot does its own change check and redraw.
                Case dpSlotIndices(0) 'Slot A data
                    PasteSlot(0, CInt(ArrayIndex), CType(Value, Integer))
                Case dpSlotIndices(1) 'Slot B data
                    PasteSlot(1, CInt(ArrayIndex), CType(Value, Integer))
                Case dpSlotIndices(2) 'Slot C data
                    PasteSlot(2, CInt(ArrayIndex), CType(Value, Integer))
                Case dpSlotIndices(3) 'Slot D data
                    PasteSlot(3, CInt(ArrayIndex), CType(Value, Integer))
                Case dpSlotIndices(4)
                    'Slot E data
                    PasteSlot(4, CInt(ArrayIndex), CType(Value, Integer))
                ' The TUG3 type is also compared unmasked; any difference triggers a full Redraw.
                Case TugTypeIndex
                    newTugType = CType(Value, Integer)
                    If TugTypeNow(CInt(ArrayIndex)) <> newTugType Then
                        TugTypeNow(CInt(ArrayIndex)) = newTugType
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Vc4BypassIndex
                    ' Convert.ToString turns a Nothing value into an empty string, which is the
                    ' same value Reset stores as "no bypass".
                    newVc4bypass = Convert.ToString(Value)
                    If Vc4BypassNow(CInt(ArrayIndex)) <> newVc4bypass Then
                        Vc4BypassNow(CInt(ArrayIndex)) = newVc4bypass
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select

            ' TU values go to row vcPort of VtNow, and ArrayIndex is the TU within that port.
            If vcPort >= 0 Then
                Dim newTuState As Integer = CType(Value, Integer)
                ' Bits 7 and 15 are masked off on both sides, so only a change in the real fields
                ' counts. For example, a stored 49541 and an incoming 16645 both mask to 16645, so
                ' nothing happens.
                If (VtNow(vcPort, CInt(ArrayIndex)) And 32639) <> (newTuState And 32639) Then
                    ' Bits 7 and 15 are forced on when storing. For example, 16645 Or 32896 =
                    ' 49541, which still masks back to 16645, so later comparisons and the
                    ' unassigned test are unaffected.
                    VtNow(vcPort, CInt(ArrayIndex)) = newTuState Or 32896
                    ' Only the one TU row is refreshed here, unlike the full Redraw that the other
                    ' datapoints trigger.
                    UpdateRowView(vcPort, ArrayIndex)
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            ' The error is reported with the control name and method, and the value is dropped.
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub
    ''' <summary>
    ''' Stores a slot value into one of the five slot arrays, chosen by portIndex 0 to 4, using the
    ''' same masked change test and bit 7/15 marking as the TU path. A portIndex outside 0 to 4 is
    ''' ignored silently. A slotIndex outside the chosen array throws and is reported through
    ''' PassError.
    ''' </summary>
    Private Sub PasteSlot(ByVal portIndex As Integer, ByVal slotIndex As Integer, ByVal newval As Integer)
        Dim redrawNeeded As Boolean
        Try
            ' The flag collects the result of the single Select branch, so Redraw, the edited flag
            ' and the event happen once and only on a real change.
            redrawNeeded = False 'Only redraw when needed
            Select Case portIndex
                Case 0
                    ' For example, an unassigned 65535 and an incoming 291 mask to 32639 and 291,
                    ' so the slot is replaced with 291 Or 32896 = 33187.
                    If (SlotsANow(slotIndex) And 32639) <> (newval And 32639) Then
                        SlotsANow(slotIndex) = newval Or 32896
                        redrawNeeded = True
                    End If
                Case 1
                    If (SlotsBNow(slotIndex) And 32639) <> (newval And 32639) Then
                        SlotsBNow(slotIndex) = newval Or 32896
                        redrawNeeded = True
                    End If
                Case 2
                    If (SlotsCNow(slotIndex) And 32639) <> (newval And 32639) Then
                        SlotsCNow(slotIndex) = newval Or 32896
                        redrawNeeded = True
                    End If
                Case 3
                    If (SlotsDNow(slotIndex) And 32639) <> (newval And 32639) Then
                        SlotsDNow(slotIndex) = newval Or 32896
                        redrawNeeded = True
                    End If
                Case 4
                    If (SlotsENow(slotIndex) And 32639) <> (newval And 32639) Then
                        SlotsENow(slotIndex) = newval Or 32896
                        redrawNeeded = True
                    End If
            End Select
            ' Redraw runs before OnValueChange, so handlers of the event see a grid that already
            ' shows the new value.
            If redrawNeeded Then
                Redraw()
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            ' Failures, most likely an out-of-range slot index, are reported rather than thrown.
            RaiseEvent PassError(ex, Me.Name & ".PasteNewSlot")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the whole control to its empty state. It clears the combo boxes and grid cells, then
    ''' sets both the pending and committed copies of every TU, CBW mode, slot and VC4 bypass entry
    ''' to their unassigned defaults, so nothing is left marked edited.
    ''' </summary>
    Private Sub Reset()
        Dim p As Integer
        Dim col As GridColumn
        Dim row As GridColumn
        Dim vt As Integer
        Dim cbw As Integer
        Dim port As Integer
        Dim slot As Integer
        Dim i As Integer

        ' The Catch is empty, so any exception ends the reset silently and leaves the steps after
        ' it undone.
        Try
            'Clear the combo boxes:
            For i = 0 To CbwCombos.GetUpperBound(0)
                CbwCombos(i).Text = ""
                CbwCombos(i).BackColor = SystemColors.Window
            Next i

            'Clear the grid
            For Each col In VtPortsArray
                ' Each grid cell's edit state is cancelled before it is set to "-", the
                ' placeholder used for an empty cell.
                col.CancelEdited()
                col.Text = "-"
            Next col
            For Each row In SlotPortsArray
                row.CancelEdited()
                row.Text = "-"
                ' Slot columns are additionally put in block mode and moved behind other controls,
                ' which the TU columns are not.
                row.BlockMode = True
                row.SendToBack()
            Next row

            ' The bounds are fixed at six ports by 21 TUs, so VtVal and VtNow must be at least
            ' that size.
            For port = 0 To 5
                For vt = 0 To 20
                    ' 32639 is the unassigned pattern itself. The pending and committed values are
                    ' equal, so TuAssigned and TuEdited are both False afterwards.
                    VtVal(port, vt) = 32639
                    VtNow(port, vt) = 32639
                Next
            Next

            For cbw = 0 To 4
                ' 129 sets bits 0 and 7, so after a reset AllowTuSet and PortModeCbw are both
                ' False and PortModeEdited is False.
                CbwPortVal(cbw) = 129
                CbwPortNow(cbw) = 129
            Next cbw

            For cbw = 0 To 4
                ' The upper bound is inclusive: CBW 0 and 1 get slots 0 to 11, and CBW 2 to 4 get
                ' slots 0 to 5.
                For slot = 0 To GetRangeForCbw(cbw)
                    ResetSlotValues(cbw, slot)
                Next slot
            Next cbw

            'Reset VC4 bypass data
            For p = 0 To 3
                ' An empty string is the reset state for a VC4 bypass entry, in both the pending
                ' and committed copies.
                Vc4BypassVal(p) = ""
                Vc4BypassNow(p) = ""
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Resets the committed copies of the data without touching most pending values or the combo
    ''' boxes and grid. VtNow, CbwPortNow and Vc4BypassNow keep their contents, so any entry that
    ''' differs from the new defaults reads as edited afterwards. Slots behave differently because
    ''' ResetSlotValues clears both copies. As in Reset, any exception silently stops the remaining
    ''' steps.
    ''' </summary>
    Private Sub ResetData()
        Dim tugIndex As Integer
        Dim vt As Integer
        Dim port As Integer
        Dim cbw As Integer
        Dim slot As Integer

        Try
            'Reset the datapoint value history as well as the current value of
            'the datapoint

            For port = 0 To 5
                For vt = 0 To 20
                    ' Only the committed TU value is set to unassigned. A TU still assigned in
                    ' VtNow will now report TuEdited True.
                    VtVal(port, vt) = 32639
                Next
            Next

            For cbw = 0 To 4
                ' CbwPortNow is left as is, so a pending mode other than 129 now reports
                ' PortModeEdited True.
                CbwPortVal(cbw) = 129
            Next cbw

            For cbw = 0 To 4
                For slot = 0 To GetRangeForCbw(cbw)
                    ' ResetSlotValues writes both SlotsXNow and SlotsXVal, so the pending slot
                    ' data is discarded here, unlike the TU data.
                    ResetSlotValues(cbw, slot)
                Next slot
            Next cbw

            'Reset VC4 bypass data
            For tugIndex = 0 To 3
                ' Only the committed bypass value is cleared; Vc4BypassNow keeps the pending text.
                Vc4BypassVal(tugIndex) = ""
            Next
        Catch
        End Try
    End Sub
#End Region

#Region "VT State Column Indexing properties and methods"

    ''' <summary>The default indexed property Me(col, tu): whether that TU is in use (TuAssigned).</summary>
    Default Friend ReadOnly Property Item(ByVal col As Integer, ByVal tu As Integer) As Boolean
        Get
            Return TuAssigned(col, tu)
        End Get
    End Property
    ''' <summary>
    ''' A TU is assigned unless its masked pending value is the 32639 pattern. Neither index is
    ''' range-checked, so a bad col or tu throws to the caller.
    ''' </summary>
    Private ReadOnly Property TuAssigned(ByVal col As Integer, ByVal tu As Integer) As Boolean
        Get
            Return (VtNow(col, tu) And 32639) <> 32639
        End Get
    End Property
    ''' <summary>
    ''' Same test as TuAssigned, but on the committed value in VtVal.
    ''' </summary>
    Private ReadOnly Property TuPrevAssigned(ByVal col As Integer, ByVal tu As Integer) As Boolean
        Get
            Return (VtVal(col, tu) And 32639) <> 32639
        End Get
    End Property

    ''' <summary>
    ''' Bit 14 marks a hairpin connection. The unassigned patterns 32639 and 65535 also have bit 14
    ''' set, so this returns True for an unassigned TU as well and only means something together
    ''' with TuAssigned.
    ''' </summary>
    Private ReadOnly Property TuHairpinned(ByVal col As Integer, ByVal tu As Integer) As Boolean
        Get
            Return (VtNow(col, tu) And 16384) = 16384
        End Get
    End Property
    Private ReadOnly Property TuPrevHairpinned(ByVal col As Integer, ByVal tu As Integer) As Boolean
        Get
            Return (VtVal(col, tu) And 16384) = 16384
        End Get
    End Property
    ''' <summary>
    ''' Edited means the pending and committed values differ outside bits 7 and 15. The flag bits
    ''' set on storing therefore never make a TU look edited on their own.
    ''' </summary>
    Private ReadOnly Property TuEdited(ByVal col As Integer, ByVal tu As Integer) As Boolean
        Get
            Return (VtNow(col, tu) And 32639) <> (VtVal(col, tu) And 32639)
        End Get
    End Property
    ''' <summary>
    ''' Returns bits 8 to 13 as stored, without subtracting one. For example, 16903 (16384 + 2
    ''' &lt;&lt; 8 + 7) And 16128 = 512, shifted right by 8 gives 2.
    ''' </summary>
    Private ReadOnly Property TuHpPort(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtNow(col, tu) And 16128) >> 8
        End Get
    End Property
    Private ReadOnly Property TuPrevHpPort(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtVal(col, tu) And 16128) >> 8
        End Get
    End Property
    ''' <summary>
    ''' The far TU of a hairpin is in bits 0 to 4, so it ranges 0 to 31. For example, 16903 And 31 =
    ''' 7.
    ''' </summary>
    Private ReadOnly Property TuHpTu(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtNow(col, tu) And 31)
        End Get
    End Property
    Private ReadOnly Property TuPrevHpTu(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtVal(col, tu) And 31)
        End Get
    End Property
    ''' <summary>
    ''' Bits 8 and 9 overlap the low bits of the hairpin port field, so both properties read the
    ''' same bits. For example, 16903 And 768 = 512, shifted right by 8 gives 2.
    ''' </summary>
    Private ReadOnly Property TuVC4(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtNow(col, tu) And 768) >> 8
        End Get
    End Property
    ''' <summary>
    ''' The low six bits hold VC4 TU number times three plus TUG3. For example, a field of 17 gives
    ''' TUG3 17 Mod 3 = 2.
    ''' </summary>
    Private ReadOnly Property TuTug3(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtNow(col, tu) And 63) Mod 3
        End Get
    End Property
    Private ReadOnly Property TuPrevTug3(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtVal(col, tu) And 63) Mod 3
        End Get
    End Property
    ''' <summary>
    ''' The same field of 17 gives VC4 TU 17 \ 3 = 5, the counterpart of TuTug3.
    ''' </summary>
    Private ReadOnly Property TuVC4Tu(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtNow(col, tu) And 63) \ 3
        End Get
    End Property
    Private ReadOnly Property TuPrevVC4Tu(ByVal col As Integer, ByVal tu As Integer) As Integer
        Get
            Return (VtVal(col, tu) And 63) \ 3
        End Get
    End Property

    ''' <summary>
    ''' Storing 65535 makes the TU read as unassigned, because it masks to 32639. Only the pending
    ''' copy changes, so the TU reads as edited while its committed value is still assigned. No
    ''' redraw or event is raised here.
    ''' </summary>
    Private Sub UnassignTu(ByVal col As Integer, ByVal tu As Integer)
        Try
            VtNow(col, tu) = 65535
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UnassignSlot")
        End Try
    End Sub
    ''' <summary>
    ''' Undoes a pending TU change by copying the committed value back into VtNow. Only col is
    ''' checked, against the grid column count; an out-of-range vt throws and is reported. No redraw
    ''' or event follows.
    ''' </summary>
    Private Sub TuRestore(ByVal col As Integer, ByVal vt As Integer)
        Try
            If col >= 0 And col < VtPortsArray.Length Then
                VtNow(col, vt) = VtVal(col, vt)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TuRestore")
        End Try
    End Sub
#End Region

#Region "Slot Indexing properties and methods"
'Also slot port indexing
    Private ReadOnly Property SlotAssigned(ByVal port As Integer, ByVal slot As Integer) As Boolean
        Get
            ' Port 0 to 4 selects the slot array. An out-of-range port or slot falls through to
            ' return False rather than throwing.
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsANow(slot) And 32639) <> 32639
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBNow(slot) And 32639) <> 32639
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCNow(slot) And 32639) <> 32639
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDNow(slot) And 32639) <> 32639
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsENow(slot) And 32639) <> 32639
                    End If
            End Select
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Bit 8 marks a slot hairpin. As with TUs, an unassigned slot value of 65535 also has bit 8
    ''' set, so this is True for unassigned slots too.
    ''' </summary>
    Private ReadOnly Property SlotHairpinned(ByVal port As Integer, ByVal slot As Integer) As Boolean
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsANow(slot) And 256) = 256
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBNow(slot) And 256) = 256
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCNow(slot) And 256) = 256
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDNow(slot) And 256) = 256
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsENow(slot) And 256) = 256
                    End If
            End Select
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The range check uses the pending array's length while reading the committed array, so each
    ''' SlotsXVal must be at least as long as its SlotsXNow. The previous-value properties below
    ''' depend on the same precondition.
    ''' </summary>
    Private ReadOnly Property SlotPrevAssigned(ByVal port As Integer, ByVal slot As Integer) As Boolean
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsAVal(slot) And 32639) <> 32639
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBVal(slot) And 32639) <> 32639
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCVal(slot) And 32639) <> 32639
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDVal(slot) And 32639) <> 32639
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsEVal(slot) And 32639) <> 32639
                    End If
            End Select
            Return False
        End Get
    End Property

    Private ReadOnly Property SlotPrevHairpinned(ByVal port As Integer, ByVal slot As Integer) As Boolean
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsAVal(slot) And 256) = 256
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBVal(slot) And 256) = 256
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCVal(slot) And 256) = 256
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDVal(slot) And 256) = 256
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsEVal(slot) And 256) = 256
                    End If
            End Select
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Compares pending and committed slot values with bits 7 and 15 masked off. Out-of-range input
    ''' returns False, which is the same as "not edited".
    ''' </summary>
    Private ReadOnly Property SlotEdited(ByVal port As Integer, ByVal slot As Integer) As Boolean
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsANow(slot) And 32639) <> (SlotsAVal(slot) And 32639)
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBNow(slot) And 32639) <> (SlotsBVal(slot) And 32639)
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCNow(slot) And 32639) <> (SlotsCVal(slot) And 32639)
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDNow(slot) And 32639) <> (SlotsDVal(slot) And 32639)
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsENow(slot) And 32639) <> (SlotsEVal(slot) And 32639)
                    End If
            End Select
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Bits 4 to 6 hold the far port plus one. For example, 291 And 112 = 32, shifted right by 4
    ''' gives 2, minus 1 gives port 1. An unassigned 65535 yields 7 - 1 = 6, and a zero field yields
    ''' -1.
    ''' </summary>
    Private ReadOnly Property SpeHpPort(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return ((SlotsANow(slot) And 112) >> 4) - 1
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return ((SlotsBNow(slot) And 112) >> 4) - 1
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return ((SlotsCNow(slot) And 112) >> 4) - 1
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return ((SlotsDNow(slot) And 112) >> 4) - 1
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return ((SlotsENow(slot) And 112) >> 4) - 1
                    End If
            End Select
            ' The out-of-range fallback of 0 is also a valid port number, so callers can't tell
            ' the two cases apart from the result.
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' The far slot sits in bits 0 to 4... of which only bits 0 to 3 are kept, so it ranges 0 to
    ''' 15. For example, 291 And 15 = 3, and an unassigned 65535 gives 15.
    ''' </summary>
    Private ReadOnly Property SpeHpSlot(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsANow(slot) And 15)
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBNow(slot) And 15)
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCNow(slot) And 15)
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDNow(slot) And 15)
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsENow(slot) And 15)
                    End If
            End Select
            Return 0
        End Get
    End Property
    Private ReadOnly Property SpePrevHpPort(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return ((SlotsAVal(slot) And 112) >> 4) - 1
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return ((SlotsBVal(slot) And 112) >> 4) - 1
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return ((SlotsCVal(slot) And 112) >> 4) - 1
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return ((SlotsDVal(slot) And 112) >> 4) - 1
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return ((SlotsEVal(slot) And 112) >> 4) - 1
                    End If
            End Select
            Return 0

        End Get
    End Property

    Private ReadOnly Property SpePrevHpSlot(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsAVal(slot) And 15)
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBVal(slot) And 15)
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCVal(slot) And 15)
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDVal(slot) And 15)
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsEVal(slot) And 15)
                    End If
            End Select
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' The low four bits hold TUG3 times four plus VC4. For example, a field of 9 gives VC4 9 Mod 4
    ''' = 1.
    ''' </summary>
    Private ReadOnly Property SpeVC4(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return ((SlotsANow(slot) And 15) Mod 4)
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return ((SlotsBNow(slot) And 15) Mod 4)
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return ((SlotsCNow(slot) And 15) Mod 4)
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return ((SlotsDNow(slot) And 15) Mod 4)
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return ((SlotsENow(slot) And 15) Mod 4)
                    End If
            End Select
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' The same field of 9 gives TUG3 9 \ 4 = 2.
    ''' </summary>
    Private ReadOnly Property SpeTug3(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return ((SlotsANow(slot) And 15) \ 4)
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return ((SlotsBNow(slot) And 15) \ 4)
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return ((SlotsCNow(slot) And 15) \ 4)
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return ((SlotsDNow(slot) And 15) \ 4)
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return ((SlotsENow(slot) And 15) \ 4)
                    End If
            End Select
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' Returns the raw pending value, including bits 7 and 15, unlike the masked comparisons
    ''' elsewhere.
    ''' </summary>
    Private ReadOnly Property SlotValue(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        Return (SlotsANow(slot))
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        Return (SlotsBNow(slot))
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        Return (SlotsCNow(slot))
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        Return (SlotsDNow(slot))
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        Return (SlotsENow(slot))
                    End If
            End Select
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' Unlike the other previous-value properties, this one checks the range against the committed
    ''' array itself.
    ''' </summary>
    Private ReadOnly Property SlotPrevValue(ByVal port As Integer, ByVal slot As Integer) As Integer
        Get
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsAVal.Length Then
                        Return (SlotsAVal(slot))
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBVal.Length Then
                        Return (SlotsBVal(slot))
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCVal.Length Then
                        Return (SlotsCVal(slot))
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDVal.Length Then
                        Return (SlotsDVal(slot))
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsEVal.Length Then
                        Return (SlotsEVal(slot))
                    End If
            End Select
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' Writes 65535 to the pending slot only, so the slot reads as unassigned and as edited if it
    ''' was committed as assigned. No redraw or event is raised.
    ''' </summary>
    Private Sub UnassignSlot(ByVal port As Integer, ByVal slot As Integer)
        Try
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        SlotsANow(slot) = 65535
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        SlotsBNow(slot) = 65535
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        SlotsCNow(slot) = 65535
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        SlotsDNow(slot) = 65535
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        SlotsENow(slot) = 65535
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UnassignSlot")
        End Try
    End Sub
    ''' <summary>
    ''' Sets both copies of a slot to 65535, so it reads as unassigned and not edited. Reset and
    ''' ResetData call this for each slot up to GetRangeForCbw.
    ''' </summary>
    Private Sub ResetSlotValues(ByVal port As Integer, ByVal slot As Integer)
        Try
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        'unassign:
                        SlotsANow(slot) = 65535
                        'copy for cur to val:
                        SlotsAVal(slot) = SlotsANow(slot)
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        'unassign:
                        SlotsBNow(slot) = 65535
                        'copy for cur to val:
                        SlotsBVal(slot) = SlotsBNow(slot)
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        'unassign:
                        SlotsCNow(slot) = 65535
                        'copy for cur to val:
                        SlotsCVal(slot) = SlotsCNow(slot)
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        'unassign:
                        SlotsDNow(slot) = 65535
                        'copy for cur to val:
                        SlotsDVal(slot) = SlotsDNow(slot)
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        'unassign:
                        SlotsENow(slot) = 65535
                        'copy for cur to val:
                        SlotsEVal(slot) = SlotsENow(slot)
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetSlotValues")
        End Try
    End Sub

    ''' <summary>
    ''' A slot hairpin is valid when the far slot points back at the near one: bit 8 set, the near
    ''' port plus one in bits 4 to 6, and the near slot in bits 0 to 3. The far value is masked, so
    ''' its flag bits 7 and 15 don't matter.
    ''' </summary>
    Private ReadOnly Property ValidSpeHpConnection(ByVal nearPort As Integer, ByVal nearSlot As Integer, ByVal farPort As Integer, ByVal farSlot As Integer) As Boolean
        Get
            ' For example, nearPort 1 and nearSlot 3 give 256 + (2 << 4) + 3 = 291, which
            ' SpeHpPort and SpeHpSlot decode back to 1 and 3.
            Dim nearConnVal As Integer = 256 + ((nearPort + 1) << 4) + nearSlot
            Select Case farPort
                Case 0
                    If farSlot >= 0 And farSlot < SlotsANow.Length Then
                        Return (SlotsANow(farSlot) And 32639) = nearConnVal
                    End If
                Case 1
                    If farSlot >= 0 And farSlot < SlotsBNow.Length Then
                        Return (SlotsBNow(farSlot) And 32639) = nearConnVal
                    End If
                Case 2
                    If farSlot >= 0 And farSlot < SlotsCNow.Length Then
                        Return (SlotsCNow(farSlot) And 32639) = nearConnVal
                    End If
                Case 3
                    If farSlot >= 0 And farSlot < SlotsDNow.Length Then
                        Return (SlotsDNow(farSlot) And 32639) = nearConnVal
                    End If
                Case 4
                    If farSlot >= 0 And farSlot < SlotsENow.Length Then
                        Return (SlotsENow(farSlot) And 32639) = nearConnVal
                    End If
            End Select
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Encodes bit 14, plus port + 1 in bits 8 to 13, plus the TU. For example, nearPort 0 and
    ''' nearTu 5 give 16384 + 256 + 5 = 16645. Returns True when the far TU's masked value matches
    ''' from that encoding. Neither far index is range-checked and there is no Try, so a bad farPort
    ''' or farTu throws to the caller.
    ''' </summary>
    Private ReadOnly Property ValidTuHpConnection(ByVal nearPort As Integer, ByVal nearTu As Integer, ByVal farPort As Integer, ByVal farTu As Integer) As Boolean
        Get
            Dim nearConnVal As Integer = 16384 + ((nearPort + 1) << 8) + nearTu
            Return (VtNow(farPort, farTu) And 32639) = (nearConnVal And 32639)
        End Get
    End Property

    ''' <summary>
    ''' Bit 3 of the pending CBW mode selects this mode. An out-of-range port reads as False.
    ''' </summary>
    Private ReadOnly Property PortModeCbw(ByVal port As Integer) As Boolean
        Get
            If port >= 0 And port < CbwPortNow.Length Then
                Return (CbwPortNow(port) And 8) = 8
            End If
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Compares the whole CBW value without masking, so a difference in bit 7 alone also counts as
    ''' edited.
    ''' </summary>
    Private ReadOnly Property PortModeEdited(ByVal port As Integer) As Boolean
        Get
            If port >= 0 And port < CbwPortNow.Length Then
                Return Not (CbwPortNow(port) = CbwPortVal(port))
            End If
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Compares only bit 0 of the pending and committed modes. The port is not range-checked, so a
    ''' bad index throws to the caller.
    ''' </summary>
    Private ReadOnly Property AllowTuEdited(ByVal port As Integer) As Boolean
        Get
            Return (CbwPortNow(port) And 1) <> (CbwPortVal(port) And 1)
        End Get
    End Property

    ''' <summary>
    ''' TUs may be set only while bit 0 of the pending mode is clear. The reset value 129 has bit 0
    ''' set, so this is False until a mode without bit 0 arrives.
    ''' </summary>
    Private ReadOnly Property AllowTuSet(ByVal port As Integer) As Boolean
        Get
            If port >= 0 And port < CbwPortNow.Length Then
                Return (CbwPortNow(port) And 1) = 0
            End If
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The result is an inclusive upper index: 11 means twelve slots for CBW 0 and 1, and 5 means
    ''' six slots for CBW 2 to 4. Any other cbw gives 0, so loops over it still visit slot 0.
    ''' </summary>
    Private ReadOnly Property GetRangeForCbw(ByVal cbw As Integer) As Integer
        'Returns the maximum slot number for datapoint indexing slots in the grid
        'and for getting the slot numbers for hairpin slot connections
        Get
            Select Case cbw
                Case 0, 1
                    Return 11
                Case 2, 3, 4
                    Return 5
            End Select
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Undoes a pending slot change by copying the committed value back into the slot array.
    ''' Out-of-range input is ignored, and no redraw or event follows.
    ''' </summary>
    Private Sub SlotRestore(ByVal port As Integer, ByVal slot As Integer)
        Try
            Select Case port
                Case 0
                    If slot >= 0 And slot < SlotsANow.Length Then
                        SlotsANow(slot) = SlotsAVal(slot)
                    End If
                Case 1
                    If slot >= 0 And slot < SlotsBNow.Length Then
                        SlotsBNow(slot) = SlotsBVal(slot)
                    End If
                Case 2
                    If slot >= 0 And slot < SlotsCNow.Length Then
                        SlotsCNow(slot) = SlotsCVal(slot)
                    End If
                Case 3
                    If slot >= 0 And slot < SlotsDNow.Length Then
                        SlotsDNow(slot) = SlotsDVal(slot)
                    End If
                Case 4
                    If slot >= 0 And slot < SlotsENow.Length Then
                        SlotsENow(slot) = SlotsEVal(slot)
                    End If
            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SlotRestore")
        End Try
    End Sub
#End Region

End Class
