' Shows and edits a time-slot interchange table for Port X, CBW-A and CBW-B, each with 28 VTs,
' along with a mode byte per CBW port, four STS slot pointers per CBW and three STS type flags.
' Every setting is kept twice: a ...Val copy loaded by RefreshFromArray and a ...Now copy changed
' by SetValue. Redraw compares the two copies and paints changed cells Wheat. SetValue sets
' m_IsEdited and raises OnValueChange, and RefreshFromArray loads nothing while m_IsEdited is
' True, so host data cannot overwrite pending edits. Redraw fills the VT cells through displayVT,
' then DisplayBulk, DisplayCbwMode, DisplayCBW, showHpSlot and GetStsNum place and label the
' per-CBW controls from the bits of CbwPortNow, and every exception is passed out through
' PassError.
Partial Public Class valrevexTsiOC3a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    'field variables
    Dim StsTypeNow(2), StsTypeVal(2) As Integer
    ''' <summary>
    ''' Colour a hovered cell had before VtEnter turned it yellow, so VtLeave can put it back;
    ''' RefreshFromArray resets it to Gainsboro.
    ''' </summary>
    Dim bulkcolor As Color
    ''' <summary>
    ''' These Collections are 1-based, so CBW n is read at n + 1, and its slot label i at n * 4 + i
    ''' + 1.
    ''' </summary>
    Dim CbwSlotLabels As New Collection, BulkLabels As New Collection, CbwCombos As New Collection
    Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    '------- leave above line unchanged ------

    Friend WithEvents pnlTsi As System.Windows.Forms.Panel

    ''' <summary>
    ''' Copies each datapoint array into both the Val and Now copies, so nothing shows as edited
    ''' afterwards, then redraws the control.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            Dim PortAData, PortBData, CbwPortData, VtData As System.Array
            Dim SlotAData, SlotBData As System.Array
            Dim StsNumData As System.Array

            Dim i, j, k As Integer

            ' Skips the load while an edit is pending or the control is disabled, which keeps
            ' unsaved Now values on screen.
            If (Me.Enabled And (m_IsEdited = False) And Not (GroupData Is Nothing)) Then
                ' Fill Arrays from datapoints
                ' now RefreshFromArray datapoints into controls
                VtData = GroupData.GetValue(dpindex - 1)
                ' Array indices 0 to 2 of VtVal/VtNow are Port X, CBW-A and CBW-B, matching
                ' TabIndex \ 28 in Redraw.
                PortAData = GroupData.GetValue(PortAindex)
                PortBData = GroupData.GetValue(PortBindex)
                For i = 0 To 27
                    VtVal(0, i) = VtData(i)
                    VtVal(1, i) = PortAData(i)
                    VtVal(2, i) = PortBData(i)
                    VtNow(0, i) = VtVal(0, i)
                    VtNow(1, i) = VtVal(1, i)
                    VtNow(2, i) = VtVal(2, i)
                Next
                ' Each datapoint must hold at least as many elements as its loop reads (28, 2, 4
                ' and 3); a shorter array throws and is reported through PassError.
                CbwPortData = GroupData.GetValue(CbwPortIndex)
                For i = 0 To 1
                    CbwPortVal(i) = CbwPortData(i)
                    CbwPortNow(i) = CbwPortVal(i)
                Next

                SlotAData = GroupData.GetValue(SlotsAIndex)
                SlotBData = GroupData.GetValue(SlotsBIndex)

                For j = 0 To 3
                    SlotsAVal(j) = SlotAData(j)
                    SlotsANow(j) = SlotsAVal(j)
                    SlotsBVal(j) = SlotBData(j)
                    SlotsBNow(j) = SlotsBVal(j)
                Next

                StsNumData = GroupData.GetValue(StsTypeIndex)

                For k = 0 To 2

                    StsTypeVal(k) = StsNumData(k)
                    StsTypeNow(k) = StsNumData(k)

                Next
                ' Resets the saved hover colour, because the cell colours are about to be
                ' repainted.
                bulkcolor = Color.Gainsboro
                Call Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC3.UpdateArrays")
        End Try

    End Sub

    ''' <summary>
    ''' DatapointIndex is 1-based, so it is reduced by one before it is compared with the stored
    ''' datapoint indices. A change is applied, redrawn and reported only when the new value differs
    ''' from the Now copy, so writing the same value again raises no event.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try

            Dim port As Integer = -1

            ' Select Case takes the first case that matches, so if two stored indices are equal,
            ' the earlier case wins.
            Select Case (DatapointIndex - 1)

                'VT tables
                Case dpIndices(0)
                    port = 0
                Case dpIndices(1)
                    port = 1
                Case dpIndices(2)
                    port = 2

                    ' Cbw ports
                Case CbwPortIndex
                    ' Value is an Object, so this comparison is late-bound; a value that cannot be
                    ' compared, or an ArrayIndex out of range, ends up in the Catch.
                    If CbwPortNow(ArrayIndex) <> Value Then
                        CbwPortNow(ArrayIndex) = Value
                        Call Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If


                    'Sts Pointers
                Case SlotsAIndex
                    If SlotsANow(ArrayIndex) <> Value Then
                        SlotsANow(ArrayIndex) = Value
                        Call Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case SlotsBIndex
                    If SlotsBNow(ArrayIndex) <> Value Then
                        SlotsBNow(ArrayIndex) = Value
                        Call Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

                    ' VT/STS
                Case StsTypeIndex
                    If StsTypeNow(ArrayIndex) <> Value Then
                        StsTypeNow(ArrayIndex) = Value
                        Call Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

            End Select

            ' Vt tables
            If port >= 0 Then
                ' The three VT cases only choose the table row here, so one shared block handles
                ' all ports.
                If VtNow(port, ArrayIndex) <> Value Then
                    VtNow(port, ArrayIndex) = Value
                    Call Redraw()
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Puts both copies back to their empty codes: 255 for VT and slot entries (shown as "-" or
    ''' "Clear"), 129 for CBW ports (shown as "Disabled") and 0 for STS types. It neither redraws
    ''' nor clears m_IsEdited.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim i, j As Integer
            For i = 0 To 27
                For j = 0 To 2
                    VtVal(j, i) = 255
                    VtNow(j, i) = 255
                Next
            Next

            For i = 0 To 1
                CbwPortVal(i) = 129
                CbwPortNow(i) = 129
            Next

            For i = 0 To 3

                SlotsAVal(i) = 255
                SlotsANow(i) = 255

                SlotsBVal(i) = 255
                SlotsBNow(i) = 255

            Next

            For i = 0 To 2

                StsTypeVal(i) = 0
                StsTypeNow(i) = 0

                ' The same three-element loop also clears the m_BulkConfig and m_BulkUndo arrays,
                ' so both must have at least three elements.
                m_BulkConfig(i) = 255
                m_BulkUndo(i) = 255

            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Reset")
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as Reset and leaves the same state.
    ''' </summary>
    Public Sub ResetData()
        Try
            Dim i, j As Integer
            ' Reset function has to reset the VT block (white-background on mouse-click)
            For i = 0 To 27
                For j = 0 To 2
                    VtVal(j, i) = 255
                    VtNow(j, i) = 255
                Next
            Next

            For i = 0 To 1
                CbwPortVal(i) = 129
                CbwPortNow(i) = 129
            Next

            For i = 0 To 3

                SlotsAVal(i) = 255
                SlotsANow(i) = 255

                SlotsBVal(i) = 255
                SlotsBNow(i) = 255

            Next

            For i = 0 To 2

                StsTypeVal(i) = 0
                StsTypeNow(i) = 0

                m_BulkConfig(i) = 255
                m_BulkUndo(i) = 255

            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Repaints every VT cell from VtNow and then refreshes both CBW columns. A cell's colour
    ''' reflects the mode of its port first and is then replaced by Wheat if it was edited.
    ''' </summary>
    Private Sub Redraw()
        Try
            Dim Index, Port, Slot As Integer
            Dim VtText As String = ""
            Dim i As Integer

            For Each mycontrol As Control In pnlTsi.Controls

                Index = mycontrol.TabIndex

                ' Only TabIndex 0 to 83 (3 ports × 28 VTs) are VT cells; other controls on the
                ' panel are skipped.
                If Index < 84 Then

                    ' Maps a cell to its table entry, for example TabIndex 30 gives Port 1
                    ' (CBW-A), Slot 2.
                    Port = Index \ 28
                    Slot = Index Mod 28
                    VtText = ""
                    mycontrol.Text = displayVT(VtNow(Port, Slot), Port, Slot)
                    If Port > 0 Then
                        ' Bit 3 set with bit 0 clear means a tie without passthrough. The cell
                        ' shrinks to 36 pixels, leaving room for the 72-pixel slot label that
                        ' DisplayCBW places 35 pixels to the right.
                        If (CbwPortNow(Port - 1) And &H9) = &H8 Then
                            mycontrol.Width = 36
                            mycontrol.BackColor = Color.Silver
                        Else
                            mycontrol.Width = 107
                            mycontrol.BackColor = Color.Gainsboro
                        End If
                    Else
                        mycontrol.BackColor = Color.Gainsboro
                    End If

                    ' now highlight the edited VTs
                    If Not (VtNow(Port, Slot) = VtVal(Port, Slot)) Then
                        mycontrol.BackColor = Color.Wheat
                    End If
                End If
            Next

            ' Runs after the VT loop, so the CBW labels are placed with their current Now values
            ' and are raised above the cells.
            For i = 0 To 1
                DisplayBulk(i)
            Next i

        Catch ex As Exception
            RaiseEvent PassError(ex, "OC3.TsiTable")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the text of one VT cell, in the form "source,timeslot" with optional markers. VtEnter
    ''' parses this exact text back, so the two formats must stay in step. Returns an empty string
    ''' when the cell's CBW port has bit 0 set.
    ''' </summary>
    Private Function displayVT(ByVal TsiData As Integer, ByVal col As Integer, ByVal vt As Integer) As String
        Dim OutLine As String = ""
        Dim star As Boolean = False
        Dim Ques As Boolean = False
        Dim Hash As Boolean = False
        Try
            If col > 0 Then
                If (CbwPortNow(col - 1) And &H1) = &H1 Then Return OutLine ' VT in passthru mode -> don't display active source
            End If
            ' Bits 5-6 select the source port (0 to 3), and bits 0-4 give the timeslot (0 to 31).
            ' For example, &HA5 gives cbw 1 and ts 5.
            Dim cbw As Integer = (TsiData And &H60) / 32
            Dim ts As Integer = (TsiData And &H1F)
            ' Code the far end must hold to point back at this cell. For example, col 1, vt 4
            ' gives 128 + 32 + 5 = 165 (&HA5).
            Dim selfSrc As Integer = 128 + col * 32 + vt + 1
            ' 255 means unconnected; when the port mode is exactly 2 ("VT Tie") the cell shows
            ' "-*".
            If TsiData = &HFF Then
                OutLine = "-"
                If col > 0 Then
                    If CbwPortNow(col - 1) = 2 Then
                        OutLine = "-*"
                    End If
                End If
            Else
                ' Bit 7 set means a hairpin to another table cell: prefix X, A or B for cbw 0 to
                ' 2, and "?," for cbw 3.
                If (TsiData And 128) Then 'SONET Source
                    If cbw < 0 OrElse cbw > 2 Then
                        OutLine = "?,"
                    Else
                        If cbw = 0 Then
                            OutLine = "X,"
                        ElseIf cbw < 3 Then
                            OutLine = Chr(cbw + 64) & ","
                        End If

                        ' Checks the hairpin both ways: ts must be 1 to 28, the far cell must not
                        ' be empty ("#"), and it must point back with selfSrc ("?"). For example,
                        ' &HA5 from cell (1,4) is consistent when VtNow(1,4) = 165.
                        If ts < 1 OrElse ts > 28 Then
                            Ques = True
                        ElseIf VtNow(cbw, ts - 1) = &HFF Then ' hairpin destination is clear
                            Hash = True
                        ElseIf VtNow(cbw, ts - 1) <> selfSrc Then
                            Ques = True
                        End If
                    End If

                Else ' came here => port-x, cbw ts, hpSlot source
                    ' With bit 7 clear, the source is an STS-1 numbered cbw + 1. For example, &H23
                    ' gives "2,3", plus " *" when StsTypeNow(1) is 0.
                    If cbw < 3 Then
                        If StsTypeNow(cbw) = 0 Then star = True ' Use of VT when STS-1 required
                        OutLine = (cbw + 1) & ","
                    Else
                        OutLine = "?"
                    End If
                End If
                ' Timeslots 29 to 31 cannot exist and are shown as "?".
                If ts < 29 Then
                    OutLine = OutLine & ts
                Else
                    OutLine = OutLine & "?"
                End If
            End If
            ' Markers are appended last, so VtEnter can detect "#" and "?" with EndsWith.
            If star Then OutLine = OutLine & " *"
            If Hash Then OutLine = OutLine & " #"
            If Ques Then OutLine = OutLine & " ?"
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC3.displayVt")
        End Try
        ' Returned outside the Try, so a failure still yields whatever text was built so far.
        Return OutLine

    End Function

    ''' <summary>
    ''' Lays out the bulk label of CBW Cbw (0 = A, 1 = B) according to bits 7, 3 and 0 of its port
    ''' mode, then sets its combo box and its slot labels.
    ''' </summary>
    Private Sub DisplayBulk(ByVal Cbw As Integer)
        Try

            ' Collection index is Cbw + 1 because Collections start at 1.
            Dim mylabel As Label = BulkLabels(Cbw + 1)

            DisplayCbwMode(Cbw)

            ' Bit 7 (the Disabled modes 128 and 129) shows "-" with no context menu. The label
            ' keeps yellow so that a hover highlight survives a redraw.
            If (CbwPortNow(Cbw) And &H80) Then
                'VT tie is off => diasable all sts
                mylabel.Top = 1
                If Not mylabel.BackColor.Equals(Color.Yellow) Then
                    mylabel.BackColor = Color.Silver
                End If
                mylabel.Text = "-"
                mylabel.ContextMenu = Nothing
            ElseIf (CbwPortNow(Cbw) And &H9) = &H0 Then
                ' Mode with bits 3 and 0 clear moves the label down to Top 311; GetStsNum then
                ' leaves it reading "Clear".
                mylabel.Top = 311
                GetStsNum(Cbw, mylabel)
            ElseIf (CbwPortNow(Cbw) And &H9) = &H1 Then
                ' Passthrough without a tie shows the STS source at the top, and only in this mode
                ' does the label get the SPE configuration menu.
                mylabel.Top = 1
                GetStsNum(Cbw, mylabel)
                mylabel.ContextMenu = cmSpeConfig

            Else
                'VT tie is off => disable all sts
                mylabel.Top = 311
                ' Every remaining case has bit 3 set, and the CBW slot labels from DisplayCBW take
                ' the column instead.
                mylabel.BackColor = Color.Silver
            End If

            DisplayCBW(Cbw)

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".DisplayBulk")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Shows the port mode as text in the CBW's combo box and turns it Wheat when the change
    ''' matters. Codes not listed leave the text empty.
    ''' </summary>
    Public Sub DisplayCbwMode(ByVal cbw As Integer)
        Try
            Dim CbwCombo As ComboBox = CbwCombos(cbw + 1)
            Dim cbwtext As String = ""
            Select Case CbwPortNow(cbw)
                Case 128, 129
                    cbwtext = "Disabled"
                Case 0
                    cbwtext = "VT Drop"
                Case 1
                    cbwtext = "SPE Drop"
                Case 2
                    cbwtext = "VT Tie"
                Case 3
                    cbwtext = "SPE Tie"
                ' 40 and 41 are &H28 and &H29, the CBW-4 pattern that DisplayCBW tests with mask
                ' &H38.
                Case 40, 41
                    cbwtext = "CBW-4"
            End Select
            ' move the cbwcombo change cbw handler off before change
            ' cbwcombo text, then restore cbw handler

            RemoveHandler cbwA.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            ' Handlers are detached from both combos while the text is set from code, so
            ' cbw_SelectedValueChanged does not treat the redraw as a user edit.
            RemoveHandler cbwB.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            CbwCombo.Text = cbwtext
            AddHandler cbwA.SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            AddHandler cbwB.SelectedValueChanged, AddressOf cbw_SelectedValueChanged

            CbwCombo.BackColor = SystemColors.Window

            ' A changed mode is highlighted unless both values have the tie bit set and share the
            ' same bits 3-5. For example, Val &H28 and Now &H29 are not highlighted, while Val 0
            ' and Now &H28 are.
            If CbwPortNow(cbw) <> CbwPortVal(cbw) Then
                ' must decide when to highlight (gainsboro) whether hpsrc has to be cleared when oc3tie disabled (yes) 
                ' or becomes source of passthru vts when enabled (no)
                If CbwPortNow(cbw) And &H8 Then
                    ' oc3 now has tie
                    If (CbwPortNow(cbw) And &H38) <> (CbwPortVal(cbw) And &H38) Then
                        CbwCombo.BackColor = Color.Wheat
                    End If
                Else
                    CbwCombo.BackColor = Color.Wheat
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".DisplayCbwMode")
        End Try
    End Sub

    ''' <summary>
    ''' Places and labels the four STS slot labels of one CBW. Labels that are not used are parked
    ''' at Top 500, below the 310-pixel column.
    ''' </summary>
    Private Sub DisplayCBW(ByVal Cbw As Integer)
        Try
            Dim outline As String = ""
            Dim myleft As Integer = 0

            Dim mylabel As Label

            Dim nsts As Integer = 0
            Dim myheight1 As Integer = 0

            ' need new collection of cbw-stslabels
            If (CbwPortNow(Cbw) And 8) = 0 Then
                ' Without bit 3 (tie), no slot labels are shown at all.
                For i As Integer = 0 To 3
                    mylabel = CbwSlotLabels(Cbw * 4 + i + 1)

                    mylabel.Top = 500
                Next i
                Exit Sub
            End If


            ' Bits 3-5 equal to &H28 mean CBW-4 with four slots; every other tie mode shows one
            ' slot.
            Select Case CbwPortNow(Cbw) And &H38
                Case &H28
                    ' CBW-4
                    nsts = 4
                Case Else
                    ' CBW-1 passthru not allowed
                    nsts = 1
            End Select

            ' For nsts 4, myheight1 is 79, the tops are 1, 79, 157 and 235, and the last height is
            ' 310 - 235 = 75. For nsts 1, the top is 1 and the height is 309.
            For i As Integer = 0 To 3
                mylabel = CbwSlotLabels(Cbw * 4 + i + 1)
                If i < nsts Then
                    myheight1 = 312 / nsts + 1
                    mylabel.Top = i * (myheight1 - 1) + 1

                    ' Each CBW column is 107 pixels wide and starts at 58.
                    myleft = 107 * Cbw + 58
                    ' With passthrough, the label covers the full column; otherwise it sits to the
                    ' right of the 36-pixel VT cells.
                    If (CbwPortNow(Cbw) And &H1) <> 0 Then
                        mylabel.Width = 107
                        mylabel.Left = myleft
                    Else
                        mylabel.Width = 72
                        mylabel.Left = myleft + 35
                    End If
                    If i = nsts - 1 Then
                        ' The last label stretches to 310 so the rounded heights still end at the
                        ' bottom edge.
                        mylabel.Height = 310 - mylabel.Top
                    Else
                        mylabel.Height = myheight1
                    End If
                    mylabel.BringToFront()
                    mylabel.BackColor = Color.Silver
                    ' In tie mode without passthrough, slot 0 reads "VT" and turns Wheat only when
                    ' bit 0 differs from the loaded mode.
                    If (CbwPortNow(Cbw) And 1) = 0 And i = 0 Then
                        mylabel.Text = "VT"
                        If (CbwPortNow(Cbw) And &H1) <> (CbwPortVal(Cbw) And &H1) Then
                            mylabel.BackColor = Color.Wheat
                        End If
                    Else
                        'Cbwtie: to show slot#x
                        'CbwPasshru: to clear
                        Select Case Cbw
                            Case 0
                                If SlotsANow(i) <> SlotsAVal(i) Then
                                    mylabel.BackColor = Color.Wheat
                                End If
                                ' A slot value of 255 means "Clear", bit 7 clear means a local
                                ' STS-1 (low two bits + 1), and bit 7 set means a pointer to
                                ' another CBW's slot.
                                If SlotsANow(i) = 255 Then
                                    mylabel.Text = "Clear"
                                ElseIf (SlotsANow(i) And 128) = 0 Then
                                    mylabel.Text = "STS-1#" & (SlotsANow(i) And 3) + 1 ' should not happen
                                Else
                                    mylabel.Text = showHpSlot(Cbw, i)
                                End If
                            Case 1
                                If SlotsBNow(i) <> SlotsBVal(i) Then
                                    mylabel.BackColor = Color.Wheat
                                End If
                                If SlotsBNow(i) = 255 Then
                                    mylabel.Text = "Clear"
                                ElseIf (SlotsBNow(i) And 128) = 0 Then
                                    mylabel.Text = "STS-1#" & (SlotsBNow(i) And 3) + 1
                                Else
                                    mylabel.Text = showHpSlot(Cbw, i)
                                End If
                        End Select
                    End If
                Else
                    mylabel.Top = 500
                End If
            Next i
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC3.DisplayCBW")
        End Try
    End Sub
    ''' <summary>
    ''' Describes the CBW slot that slot mySlot of CBW myCbw points to, and checks that the far slot
    ''' points back. The result is empty when the pointer's CBW field is 0 or 3.
    ''' </summary>
    Private Function showHpSlot(ByVal myCbw As Integer, ByVal mySlot As Integer) As String
        showHpSlot = ""
        Try
            ' Code the far slot must hold to point back here. For example, CBW-A slot 2 gives &HE0
            ' + 4 + 2 = &HE6.
            Dim mySrc As Integer = &HE0 + 4 * (myCbw + 1) + mySlot
            Dim OtherCbw As Integer = 0
            Dim OtherSlot As Integer = 0
            Select Case myCbw
                Case 0
                    ' Bits 2-3 give the target CBW (1 = A, 2 = B) and bits 0-1 give its slot. For
                    ' example, &HE9 gives CBW-B, slot 1.
                    OtherCbw = (SlotsANow(mySlot) And &HC) \ 4
                    OtherSlot = SlotsANow(mySlot) And 3
                Case 1
                    OtherCbw = (SlotsBNow(mySlot) And &HC) \ 4
                    OtherSlot = SlotsBNow(mySlot) And 3
            End Select
            ' The slot number is shown only when the target CBW has its tie bit set. A "#" is
            ' appended if the far slot is empty and a "?" if it does not point back.
            Select Case OtherCbw
                Case 1
                    If (CbwPortNow(0) And &H8) = &H8 Then
                        showHpSlot = "CBW-A Slot#" & OtherSlot + 1
                    Else
                        showHpSlot = "CBW-A"
                    End If
                    If SlotsANow(OtherSlot) = 255 Then
                        showHpSlot = showHpSlot & "#"
                    ElseIf SlotsANow(OtherSlot) <> mySrc Then
                        showHpSlot = showHpSlot & "?"
                    End If
                Case 2
                    If (CbwPortNow(1) And &H8) = &H8 Then
                        showHpSlot = "CBW-B Slot#" & OtherSlot + 1
                    Else
                        showHpSlot = "CBW-B"
                    End If
                    If SlotsBNow(OtherSlot) = 255 Then
                        showHpSlot = showHpSlot & "#"
                    ElseIf SlotsBNow(OtherSlot) <> mySrc Then
                        showHpSlot = showHpSlot & "?"
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".showHpSlot")
        End Try
    End Function
    ''' <summary>
    ''' Sets the bulk label to the STS source of slot 0, but only in passthrough-without-tie mode.
    ''' In every other mode, and for an empty slot, the label reads "Clear" on silver.
    ''' </summary>
    Private Sub GetStsNum(ByVal Cbw As Integer, ByVal mycontrol As Control)
        Dim outline As String = "Clear"
        Try
            Dim myiCbw As Integer = 0
            mycontrol.BackColor = Color.Silver
            If (CbwPortNow(Cbw) And &H9) = &H1 Then
                Select Case Cbw
                    Case 0
                        If SlotsANow(0) <> SlotsAVal(0) Then
                            mycontrol.BackColor = Color.Wheat
                        End If
                        If SlotsANow(0) = 255 Then Exit Select
                        If SlotsANow(0) And &H80 Then
                            ' In this path bits 5-6 decide between Port-X (0) and a CBW hairpin,
                            ' which showHpSlot then decodes from bits 2-3.
                            myiCbw = (SlotsANow(0) And &H60) / 32
                            If myiCbw = 0 Then
                                outline = "Port-X"
                            Else
                                outline = showHpSlot(Cbw, 0)
                            End If
                        Else
                            outline = "STS-1 #" & (SlotsANow(0) And &H3) + 1
                        End If
                    Case 1
                        If SlotsBNow(0) <> SlotsBVal(0) Then
                            mycontrol.BackColor = Color.Wheat
                        End If
                        If SlotsBNow(0) = 255 Then Exit Select
                        If SlotsBNow(0) And &H80 Then
                            myiCbw = (SlotsBNow(0) And &H60) / 32
                            If myiCbw = 0 Then
                                outline = "Port-X"
                            Else
                                outline = showHpSlot(Cbw, 0)
                            End If
                        Else
                            outline = "STS-1 #" & (SlotsBNow(0) And &H3) + 1
                        End If
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".GetStsNum")
        End Try
        ' Set after the Try, so the label is updated even if decoding failed.
        mycontrol.Text = outline
    End Sub

    ''' <summary>
    ''' Hover handler for VT cells. It saves the cell's colour, turns it yellow, and builds help
    ''' text by parsing the cell text written by displayVT.
    ''' </summary>
    Private Sub VtEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim help As String = ""
        Dim port, tabindex As Integer
        Dim mystring() As String
        Dim ts As Integer
        Dim sourceText As String
        Try
            mystring = New String(1) {}
            ' save previous colour and set new colour on mouse enter
            Me.bulkcolor = (sender.backcolor)
            sender.BackColor = Color.Yellow
            tabindex = sender.TabIndex
            sourceText = sender.text
            ' Same TabIndex mapping as Redraw, with the VT number shown 1-based.
            port = tabindex \ 28
            ts = (tabindex Mod 28) + 1
            If port = 0 Then
                help = "Port X, VT#"
            Else
                help = "CBW-" & Chr(port + 64) & ", VT#"
            End If
            help = help & ts

            ' The checks run in this order because "-*", "#" and "?" texts would otherwise fall
            ' into the general comma-parsing branch.
            If sourceText = "-" Then
                help = help & "  is not connected to a VT source"
            ElseIf sourceText = "-*" Then
                help = help & vbCrLf & "This VT is passed thru this OC-3 node via the shelf backplane.  This VT is not tied to another ring via the CBWport cable."
            ElseIf sourceText.EndsWith("#") Then
                help = help & " ERROR:" & vbCrLf & "This VT hairpin is missing its far-end connection !" & vbCrLf & "Please clear or redo this hairpin"
            ElseIf sourceText.EndsWith("?") Then
                ' Splits at the first comma only, so everything after it, markers included, stays
                ' in the second part.
                mystring = Split(sourceText, ",", 2)
                help = help & " ERROR:" & vbCrLf & "The far-end hairpin " & mystring(0) & "," & mystring(1) & " is incorrect !" & vbCrLf & "Please clear or redo this hairpin"
            ElseIf sourceText.Length > 2 Then
                ' A numeric prefix means an STS-1 source. "X" means a hairpin to Port X, and A or
                ' B means a hairpin to that CBW.
                mystring = Split(sourceText, ",", 2)
                If (IsNumeric(mystring(0))) Then
                    help = help & " is connected to STS-1#"
                Else
                    If mystring(0) = "X" Then
                        help = help & " is hairpinned to Port-"
                    Else
                        help = help & " is hairpinned to CBW-"
                    End If
                End If
                help = help & mystring(0) & ", VT#" & mystring(1)
            Else
                help = help & " : ?"
            End If
            help = help & vbCrLf & "Use Right-Click to edit"
        Catch ex As Exception
            RaiseEvent PassError(ex, "OC3.VtEnter")
        End Try
        ' Raised outside the Try, so the help panel is updated even when building the text failed.
        RaiseEvent OnHelpDescriptionChange(help)
    End Sub

    ''' <summary>
    ''' Restores the colour saved by VtEnter and clears the help text. This is correct only when
    ''' each leave follows the enter of the same cell.
    ''' </summary>
    Private Sub VtLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        'restore original colour on mouse leave
        sender.backcolor = Me.bulkcolor
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

End Class
