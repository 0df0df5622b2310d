' Turns the per-port mode bytes and the TU and slot connection data into the text and layout of
' the control's grids, mode combos and help line. Redraw is the entry point. For each of five CBW
' ports it refreshes the mode combo through DisplayCbwMode, lets DisplayBulk size and fill that
' port's slot grid, and fills the TU grid row by row through UpdateRowView and DisplayVT only when
' DisplayBulk returns False. Column 0 of VtPortsArray is always filled per TU, and column n pairs
' with slot grid and CBW port n - 1. When a grid row is selected, ShowPortHelpMsg and
' ShowSpeHelpMsg parse back the strings built by DisplayVT and DisplaySlot, including their "#"
' and "?" error suffixes, so those formats must change together.
Option Explicit On
Partial Public Class valrevexTsiStm4
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    '=========================================

    Private ReadOnly Property CbwMode(ByVal portIndex As Integer) As CbwModes
        ' this function returns the current CbwMode of the selected portIndex (zero based)
        Get
            ' A negative index is treated as TU-12 Drop, while an index at or past the end of
            ' CbwPortNow falls through to Unknown.
            If portIndex < 0 Then Return CbwModes.TU12_Drop
            If portIndex < CbwPortNow.Length Then
                ' Exact byte values are matched first, so 0 to 3, 128 and 129 pick their fixed
                ' modes before any masking is tried.
                Select Case CbwPortNow(portIndex)
                    Case 128, 129 : Return CbwModes.Disabled
                    Case 0 : Return CbwModes.TU12_Drop
                    Case 2 : Return CbwModes.TU12_Tie
                    Case 1 : Return CbwModes.TU3_Drop
                    Case 3 : Return CbwModes.TU3_Tie
                End Select

                ' Any other value is masked with 184, so bits outside the mask, including bit 0,
                ' are ignored; for example 41 And 184 gives 40, which selects CBW-4, while 136 And
                ' 184 gives 136 and ends as Unknown.
                Select Case CbwPortNow(portIndex) And 184
                    Case 40 : Return CbwModes.CBW_4
                    Case 24 : Return CbwModes.CBW_6
                    Case 8 : Return CbwModes.CBW_12
                End Select

            End If
            Return CbwModes.Unknown
        End Get
    End Property

    ''' <summary>
    ''' Maps the combo-box texts back to modes; the strings must match the ones CbwModeToString
    ''' produces exactly, and any other text gives Unknown.
    ''' </summary>
    Private ReadOnly Property StringToCbwMode(ByVal curText As String) As CbwModes
        Get
            Select Case curText
                Case "Disabled" : Return CbwModes.Disabled
                Case "TU-12 Drop" : Return CbwModes.TU12_Drop
                Case "TU-12 Tie" : Return CbwModes.TU12_Tie
                Case "TU-3 Drop" : Return CbwModes.TU3_Drop
                Case "TU-3 Tie" : Return CbwModes.TU3_Tie
                Case "CBW-4" : Return CbwModes.CBW_4
                Case "CBW-6" : Return CbwModes.CBW_6
                Case "CBW-12" : Return CbwModes.CBW_12
            End Select
            Return CbwModes.Unknown
        End Get
    End Property

    Private ReadOnly Property CbwModeToString(ByVal portIndex As Integer) As String
        ' this function returns the current CbwMode of the selected portIndex (zero based)
        Get
            ' Because this check comes first, a negative index gives "Unknown" here even though
            ' CbwMode would report TU-12 Drop for it.
            If portIndex < 0 Then Return "Unknown"
            If portIndex < CbwPortNow.Length Then
                Select Case CbwMode(portIndex)
                    Case CbwModes.Disabled : Return "Disabled"
                    Case CbwModes.TU12_Drop : Return "TU-12 Drop"
                    Case CbwModes.TU12_Tie : Return "TU-12 Tie"
                    Case CbwModes.TU3_Drop : Return "TU-3 Drop"
                    Case CbwModes.TU3_Tie : Return "TU-3 Tie"
                    Case CbwModes.CBW_4 : Return "CBW-4"
                    Case CbwModes.CBW_6 : Return "CBW-6"
                    Case CbwModes.CBW_12 : Return "CBW-12"
                End Select
                Return "Unknown"
            End If
            Return "Unknown"
        End Get
    End Property
    '=========================================
    Private Sub UpdateRowView(ByVal col As Integer, ByVal tu As Integer)
        ' Grid items sit one above the TU number, so TU 0 is written to item 1; the text comes
        ' from DisplayVT and the edited flag from TuEdited.
        Try
            VtPortsArray(col).Item(tu + 1) = DisplayVT(col, tu)
            VtPortsArray(col).RowEdited(tu + 1) = TuEdited(col, tu)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateRowView")
        End Try
    End Sub

    Private Sub Redraw()
        Try
            Dim tu As Integer
            ' Column 0 is always drawn per TU, using PortX's row count.
            For tu = 0 To PortX.NumberOfRows - 1
                UpdateRowView(0, tu)
            Next
            ' Columns 1 to 5 map to CBW ports 0 to 4. The combo is updated first, then DisplayBulk
            ' lays out the slot grid. Whenever it returns True the TU grid has been hidden, so its
            ' rows are skipped.
            For col = 1 To 5
                DisplayCbwMode(col - 1)
                If Not DisplayBulk(col - 1) Then
                    For tu = 0 To Me.VtPortsArray(col).NumberOfRows - 1
                        UpdateRowView(col, tu)
                    Next
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try

    End Sub

    Private Function DisplayVT(ByVal col As Integer, ByVal tu As Integer) As String
        ' The result is "-" for an unassigned TU, "port,TUG-3,TU" for a drop and "letter,TU" for a
        ' hairpin, with " #" or " ?" appended for far-end problems.
        Dim AnsiString As String = ""
        Try
            If col > 0 Then
                ' For CBW columns whose mode byte has bit 0 set the cell stays blank; DisplayBulk
                ' hides the TU grid for every such mode.
                If (Me.CbwPortNow(col - 1) And &H1) = &H1 Then Return ""
            End If
            If Not TuAssigned(col, tu) Then
                AnsiString = "-"
            Else
                Dim isThisAnError1 As Boolean = False   ' used to signify that the device has an error
                Dim isThisAnError2 As Boolean = False   ' used to signify that the far end is a mis-match
                Dim thisPort As Integer = TuHpPort(col, tu)
                Dim tu2 As Integer = -1
                If TuHairpinned(col, tu) Then
                    ' this and that side of a hairpin
                    If (thisPort >= 0) And (thisPort < 6) Then
                        ' A hairpin starts with the far port's letter. If the far TU is unassigned
                        ' the cell gets " #", and if it is assigned but ValidTuHpConnection
                        ' rejects the pair it gets " ?".
                        AnsiString = PortSlotColumn.GetCbwLetter(thisPort, False) & ","

                        tu2 = TuHpTu(col, tu)
                        If Not Me.TuAssigned(thisPort, tu2) Then
                            isThisAnError1 = True
                        ElseIf Not ValidTuHpConnection(col, tu, thisPort, tu2) Then
                            isThisAnError2 = True  ' miss-match far end connection
                        End If
                    Else
                        ' A far port outside 0 to 5 leaves tu2 at -1, so the cell reads "?,?".
                        AnsiString = "?,"
                    End If

                Else
                    ' otherwise... this and that side of tu-3 or tu-12 drop
                    Dim TUG3 As Integer = TuTug3(col, tu)
                    ' Drop text is one-based: port 2 on TUG-3 index 1 gives "3,2,", and with
                    ' TuVC4Tu returning 6 the cell becomes "3,2,7". An out-of-range port or TUG-3
                    ' gives a bare "?" with the TU number appended directly, such as "?7".
                    If (thisPort >= 0) And (thisPort < 6) And (TUG3 < 3) Then
                        AnsiString = thisPort + 1 & "," & TUG3 + 1 & ","
                    Else
                        AnsiString = "?"
                    End If

                    tu2 = TuVC4Tu(col, tu)
                End If

                ' Only TU indexes 0 to 20 show as numbers 1 to 21; anything else shows "?", and
                ' ShowPortHelpMsg reads that trailing "?" as a far-end error.
                If (tu2 >= 0) And (tu2 < 21) Then
                    AnsiString &= CStr(tu2 + 1)
                Else
                    AnsiString &= "?"
                End If
                If isThisAnError1 Then AnsiString &= " #"
                If isThisAnError2 Then AnsiString &= " ?"
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayVT")
        End Try

        Return AnsiString
    End Function

    ''' <summary>
    ''' Lays out slot grid Cbw beside its TU grid VtPortsArray(Cbw + 1). Returns True when the port
    ''' is shown only as a block with the TU grid hidden, which tells Redraw to skip the TU rows. On
    ''' an exception it returns False.
    ''' </summary>
    Private Function DisplayBulk(ByVal Cbw As Integer) As Boolean
        Dim i As Integer
        Dim mapBulk As Boolean = True
        Dim mapVC4 As Boolean = False
        Try
            mapBulk = True
            mapVC4 = False
            ' Every mode starts with the slot grid aligned to the top and height of the TU grid it
            ' sits beside.
            SlotPortsArray(Cbw).Top = 1
            SlotPortsArray(Cbw).Height = Me.VtPortsArray(Cbw + 1).Height

            Select Case CbwMode(Cbw)
                ' Disabled and unrecognised modes show a single disabled "-" cell at the TU grid's
                ' position, with no context menu.
                Case CbwModes.Disabled, CbwModes.Unknown
                    SlotPortsArray(Cbw).BlockMode = True
                    SlotPortsArray(Cbw).Visible = True
                    SlotPortsArray(Cbw).Enabled = False
                    SlotPortsArray(Cbw).ContextMenu = Nothing
                    SlotPortsArray(Cbw).Item(0) = "-"
                    SlotPortsArray(Cbw).RowEdited(0) = False
                    SlotPortsArray(Cbw).Width = 86
                    SlotPortsArray(Cbw).Left = VtPortsArray(Cbw + 1).Left
                    VtPortsArray(Cbw + 1).Visible = False
                    VtPortsArray(Cbw + 1).BlockMode = True

                ' TU-12 modes use only the full-width TU grid, so the slot grid is hidden and
                ' False is returned to have Redraw fill the TU rows.
                Case CbwModes.TU12_Drop, CbwModes.TU12_Tie
                    SlotPortsArray(Cbw).BlockMode = True
                    SlotPortsArray(Cbw).Visible = False
                    VtPortsArray(Cbw + 1).BlockMode = False
                    VtPortsArray(Cbw + 1).Visible = True
                    VtPortsArray(Cbw + 1).Width = 86

                    mapBulk = False

                ' TU-3 modes show one block cell with slot 0's content, edited through
                ' cmSpeConfig, in place of the hidden TU grid.
                Case CbwModes.TU3_Drop, CbwModes.TU3_Tie
                    SlotPortsArray(Cbw).BlockMode = True
                    SlotPortsArray(Cbw).Visible = True
                    SlotPortsArray(Cbw).Enabled = True
                    SlotPortsArray(Cbw).Width = 86
                    SlotPortsArray(Cbw).Left = VtPortsArray(Cbw + 1).Left
                    SlotPortsArray(Cbw).ContextMenu = cmSpeConfig
                    SlotPortsArray(Cbw).Item(0) = DisplaySlot(Cbw, 0)
                    SlotPortsArray(Cbw).RowEdited(0) = SlotEdited(Cbw, 0)
                    VtPortsArray(Cbw + 1).BlockMode = True
                    VtPortsArray(Cbw + 1).Visible = False

                ' CBW modes only set the row count here (4, 6 or 12); width, position and contents
                ' are set in the shared block below.
                Case CbwModes.CBW_4
                    mapVC4 = True
                    SlotPortsArray(Cbw).BlockMode = False
                    SlotPortsArray(Cbw).Visible = True
                    SlotPortsArray(Cbw).Enabled = True
                    SlotPortsArray(Cbw).NumberOfRows = 4
                Case CbwModes.CBW_6
                    mapVC4 = True
                    SlotPortsArray(Cbw).BlockMode = False
                    SlotPortsArray(Cbw).Visible = True
                    SlotPortsArray(Cbw).Enabled = True
                    SlotPortsArray(Cbw).NumberOfRows = 6
                Case CbwModes.CBW_12
                    mapVC4 = True
                    SlotPortsArray(Cbw).BlockMode = False
                    SlotPortsArray(Cbw).Visible = True
                    SlotPortsArray(Cbw).Enabled = True
                    SlotPortsArray(Cbw).NumberOfRows = 12

            End Select
            If mapVC4 Then
                ' Rows split the TU grid's height evenly, for example a height of 240 with 12 rows
                ' gives an item height of 20.
                SlotPortsArray(Cbw).ItemHeight = CInt(Me.VtPortsArray(Cbw + 1).Height / SlotPortsArray(Cbw).NumberOfRows)
                ' With bit 0 set, the slot grid takes the full 86-pixel width and the TU grid is
                ' hidden. Otherwise the TU grid shrinks to 38 pixels, the 49-pixel slot grid
                ' starts one pixel before its right edge, and both are drawn.
                If (CbwPortNow(Cbw) And &H1) = &H1 Then
                    VtPortsArray(Cbw + 1).Visible = False
                    VtPortsArray(Cbw + 1).BlockMode = True
                    VtPortsArray(Cbw + 1).Width = 86
                    SlotPortsArray(Cbw).Width = 86
                    SlotPortsArray(Cbw).Left = VtPortsArray(Cbw + 1).Left
                Else
                    VtPortsArray(Cbw + 1).Visible = True
                    VtPortsArray(Cbw + 1).Width = 38
                    VtPortsArray(Cbw + 1).BlockMode = False
                    SlotPortsArray(Cbw).Width = 49
                    SlotPortsArray(Cbw).Left = VtPortsArray(Cbw + 1).Left + VtPortsArray(Cbw + 1).Width - 1
                    mapBulk = False
                End If
                ' Slot rows use items 1 to NumberOfRows and show slots 0 to NumberOfRows - 1. When
                ' AllowTuSet holds, the first row reads "TU-12" instead of slot 0, and either way
                ' its edited flag also reflects AllowTuEdited.
                For i = 1 To SlotPortsArray(Cbw).NumberOfRows
                    If i = 1 Then
                        If AllowTuSet(Cbw) Then
                            SlotPortsArray(Cbw).Item(i) = "TU-12"
                            SlotPortsArray(Cbw).RowEdited(i) = AllowTuEdited(Cbw)
                        Else
                            SlotPortsArray(Cbw).Item(i) = DisplaySlot(Cbw, i - 1)
                            SlotPortsArray(Cbw).RowEdited(i) = SlotEdited(Cbw, i - 1) Or AllowTuEdited(Cbw)
                        End If
                    Else
                        SlotPortsArray(Cbw).Item(i) = DisplaySlot(Cbw, i - 1)
                        SlotPortsArray(Cbw).RowEdited(i) = SlotEdited(Cbw, i - 1)
                    End If

                Next
                SlotPortsArray(Cbw).ContextMenu = cmSlotConfig
            End If
            Return mapBulk

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayBulk")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shows the port's mode in its combo and tints it Wheat when CbwPortNow differs from
    ''' CbwPortVal.
    ''' </summary>
    Private Sub DisplayCbwMode(ByVal cbw As Integer)

        Try
            ' The change handler is detached while Text is set, so this programmatic update is not
            ' handled as a user selection, and is then reattached.
            RemoveHandler CbwCombos(cbw).SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            CbwCombos(cbw).Text = CbwModeToString(cbw)
            AddHandler CbwCombos(cbw).SelectedValueChanged, AddressOf cbw_SelectedValueChanged
            CbwCombos(cbw).BackColor = SystemColors.Window
            If Me.CbwPortNow(cbw) <> Me.CbwPortVal(cbw) Then
                ' When PortModeCbw holds, only the bits in &H38 count: Now 41 and Val 40 both mask
                ' to 40 and stay white, whereas 24 against 40 is tinted.
                If PortModeCbw(cbw) Then
                    If (CbwPortNow(cbw) And &H38) <> (CbwPortVal(cbw) And &H38) Then
                        CbwCombos(cbw).BackColor = Color.Wheat
                    End If
                Else
                    CbwCombos(cbw).BackColor = Color.Wheat
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayCbwMode")
        End Try

    End Sub

    Private Function DisplaySlot(ByVal port As Integer, ByVal slot As Integer) As String
        ' figures and returns the contents of the bulk at (port, slot)... 
        Try
            Dim AnsiString As String = ""
            ' Unassigned slots read "Clear", which ShowSpeHelpMsg matches literally.
            If Not SlotAssigned(port, slot) Then
                AnsiString = "Clear"
            Else
                ' Slots that are not hairpinned become one-based "VC-4,TUG-3" text, for example
                ' SpeVC4 0 and SpeTug3 2 give "1,3".
                If SlotHairpinned(port, slot) Then
                    ' either this is a hairpin TO an SPE
                    ' or this is a hairpin FROM an SPE
                    Dim spePort As Integer
                    Dim speSlot As Integer
                    spePort = SpeHpPort(port, slot)
                    speSlot = SpeHpSlot(port, slot)

                    ' The letter lookup takes spePort + 1, the same offset ShowSpeHelpMsg uses for
                    ' slot grids; a port outside 0 to 5 shows "CBW-?".
                    If (spePort >= 0) And (spePort < 6) Then
                        AnsiString = PortSlotColumn.GetCbwLetter(spePort + 1, True)
                    Else
                        AnsiString = "CBW-?"

                    End If

                    ' if spePort is valid, we know if we're working with a CBW-port in SPE mode hairpinned
                    ' or non-SPE mode hairpinned
                    If PortModeCbw(spePort) Then
                        ' Only far ports in PortModeCbw get a one-based slot number, such as "
                        ' Slot#3" for speSlot 2, with "?" outside 0 to 11.
                        AnsiString &= " Slot#"
                        ' then this is referring to an SPE connected to a Bulk
                        If (speSlot >= 0) And (speSlot < 12) Then
                            AnsiString &= speSlot + 1
                        Else
                            AnsiString &= "?"
                        End If
                    End If

                    ' now, check to see if it's set up correctly
                    If Not SlotAssigned(spePort, speSlot) Then
                        ' A trailing "#" marks an unassigned far slot and "?" one that
                        ' ValidSpeHpConnection rejects; unlike DisplayVT, no space is added before
                        ' them.
                        AnsiString &= "#"
                    ElseIf Not ValidSpeHpConnection(port, slot, spePort, speSlot) Then
                        AnsiString &= "?"
                    End If
                Else
                    ' otherwise, the hairpin is either directly mapping VC-4 to TUG-3 or VC-4 to VC-4
                    AnsiString = (SpeVC4(port, slot) + 1) & "," & (SpeTug3(port, slot) + 1)

                End If
            End If
            Return AnsiString
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplaySlot")
            ' Any failure is reported through PassError and the cell shows "?".
            Return "?"
        End Try
    End Function


    ''' <summary>
    ''' Each TU grid handler passes its fixed column index, 0 for PortX through 5 for PortE, to
    ''' ShowPortHelpMsg; any exception escaping it clears the help text.
    ''' </summary>
    Private Sub PortX_SelectionChanged(ByVal Row As Integer) Handles PortX.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 0)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortA_SelectionChanged(ByVal Row As Integer) Handles PortA.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 1)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub

    Private Sub PortB_SelectionChanged(ByVal Row As Integer) Handles PortB.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 2)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortC_SelectionChanged(ByVal Row As Integer) Handles PortC.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 3)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortD_SelectionChanged(ByVal Row As Integer) Handles PortD.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 4)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortE_SelectionChanged(ByVal Row As Integer) Handles PortE.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 5)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub ShowPortHelpMsg(ByVal Row As Integer, ByVal cbw As Integer)
        Try
            ' Row is the grid item index, which is the TU number plus one, so it is shown directly
            ' as the one-based TU#; a negative Row means no selection and clears the help.
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
                Exit Sub
            End If
            Dim Result As String = "" & PortSlotColumn.GetCbwLetter(cbw, True) & " TU#" & Row
            Dim st() As String = {"", "", ""}
            ' The help is rebuilt from the text already in the selected cell rather than from the
            ' connection data, so it depends on DisplayVT's formats.
            Select Case VtPortsArray(cbw).Item(Row)
                Case "-" : Result &= "  is not connected to a TU source"
                Case "-*" : Result &= vbCrLf & "This TU is passed thru this STM-4 node via the shelf backplane.  This TU is not tied to another ring via the CBWport cable."
                Case Else
                    ' if you're here, it means you're either connected or mid-hairpin
                    If VtPortsArray(cbw).Item(Row).EndsWith("#") Then
                        ' then the port is incomplete... the far end doesn't point back.

                        Result &= " ERROR:" & vbCrLf & "This TU hairpin is missing its far-end connection !" & vbCrLf & "Please clear or redo this hairpin"
                    ElseIf VtPortsArray(cbw).Item(Row).EndsWith("?") Then
                        ' Error cells are split on commas so the message can quote the far end,
                        ' for example both parts of a hairpin cell such as "letter,5 ?".
                        st = Split(VtPortsArray(cbw).Item(Row), ",", 3)
                        If st.Length > 0 Then Result &= " ERROR:" & vbCrLf & "The far-end hairpin " & st(0)
                        If st.Length > 1 Then Result &= "," & st(1)
                        Result &= " is incorrect!" & vbCrLf & "Please clear or redo this hairpin"
                    ElseIf VtPortsArray(cbw).Item(Row).Length > 2 Then
                        ' Longer cells are either a drop such as "1,3,7", recognised by a numeric
                        ' first part, or a hairpin starting with a port letter.
                        st = Split(VtPortsArray(cbw).Item(Row), ",", 3)
                        If IsNumeric(st(0)) Then
                            Try
                                If st.Length > 0 Then Result &= " is connected to VC-4#" & st(0)
                                If st.Length > 1 Then Result &= ", TUG-3#" & st(1)
                                If st.Length > 2 Then Result &= ", TU-12#" & st(2)
                                ' The timeslot is 3 * (TU - 1) + TUG-3, so "1,3,7" gives 3 * 6 + 3
                                ' = 21. If a part is missing or not numeric, the inner Catch drops
                                ' this sentence but keeps the parts already appended.
                                Result &= ", which corresponds to VC-4#" & st(0) & " Timeslot #" & CInt(3 * (CInt(st(2)) - 1) + CInt(st(1)))
                            Catch ex As Exception
                            End Try
                        Else
                            Result &= " is hairpinned to "
                            If st.Length > 0 Then Result &= st(0)
                            If st.Length > 1 Then Result &= ", TU-12#" & st(1)
                        End If
                    Else
                        ' Short cells that match none of the formats above fall here.
                        Result &= " : ?"
                    End If
            End Select
            Result &= vbCrLf & "Use Right-Click to edit"
            RaiseEvent OnHelpDescriptionChange(Result)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ShowPortHelpMsg")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    ''' <summary>
    ''' Slot grid handlers pass CBW port indexes, 0 for BulkA through 4 for BulkE, to
    ''' ShowSpeHelpMsg.
    ''' </summary>
    Private Sub BulkA_SelectionChanged(ByVal Row As Integer) Handles BulkA.SelectionChanged
        Try
            ShowSpeHelpMsg(Row, 0)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub BulkB_SelectionChanged(ByVal Row As Integer) Handles BulkB.SelectionChanged
        Try
            ShowSpeHelpMsg(Row, 1)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub BulkC_SelectionChanged(ByVal Row As Integer) Handles BulkC.SelectionChanged
        Try
            ShowSpeHelpMsg(Row, 2)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub BulkD_SelectionChanged(ByVal Row As Integer) Handles BulkD.SelectionChanged
        Try
            ShowSpeHelpMsg(Row, 3)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub BulkE_SelectionChanged(ByVal Row As Integer) Handles BulkE.SelectionChanged
        Try
            ShowSpeHelpMsg(Row, 4)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub ShowSpeHelpMsg(ByVal Row As Integer, ByVal cbw As Integer)
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
                Exit Sub
            End If
            ' As in ShowPortHelpMsg, the selected cell's text is read back, and the letter is
            ' looked up for cbw + 1 as DisplaySlot does.
            Dim Result As String = "" & PortSlotColumn.GetCbwLetter(cbw + 1, True)
            ' For PortModeCbw ports the cell is matched against the "Clear" and "TU-12" texts from
            ' DisplaySlot and DisplayBulk; other ports just echo the combo's mode and the cell
            ' text.
            If Me.PortModeCbw(cbw) Then
                Result &= " Slot#" & Row
                If SlotPortsArray(cbw).Item(Row) = "Clear" Then
                    Result &= " is not assigned to a VC-4"
                ElseIf SlotPortsArray(cbw).Item(Row) = "TU-12" Then
                    Result &= " is set to TU-12 mode"
                Else
                    Dim st(3) As String
                    ' A drop cell such as "1,3" reads as VC-4 #1, TUG-3 #3. When the cell has no
                    ' comma, st(1) throws before the concatenation is assigned, and the Catch
                    ' shows the whole text instead.
                    st = Split(SlotPortsArray(cbw).Item(Row), ",", 3)
                    Try
                        Result &= " is connected to VC-4 #" & st(0) & ", TUG-3 #" & st(1)
                    Catch ex As Exception
                        Result &= " is connected to " & st(0)
                    End Try
                End If
            Else
                Result &= " is set to " & CbwCombos(cbw).Text & ", " & SlotPortsArray(cbw).Item(Row)
            End If
            Result &= vbCrLf & "Use Right-Click to edit"
            RaiseEvent OnHelpDescriptionChange(Result)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ShowPortHelpMsg")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

End Class
