' Drives the right-click menus on the grid columns of this control: slot menus on columns from
' SlotPortsArray and VT menus on columns from VtPortsArray. Popup handlers work out which column
' and row were clicked from the menu's SourceControl and ClickedRow, then set item labels,
' visibility and enabled state from the current occupancy queries. Click handlers find their
' target from the positions of menu items in the menu tree and write encoded connection words
' through VtNow, AssignSlot or UnassignSlot. They then refresh the view and mark the affected
' columns in BulkVtConfig. They recompute or set m_IsEdited and raise OnValueChange when there are
' edits. Every handler catches its own exceptions and forwards them through PassError with a
' location tag.
Imports valrevexObjects.DefsCommon

Partial Public Class valrevexTsiStm4
    Inherits UserControl
    Implements DatapointCustomControl



    ' repeated on another piece of this class: Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' repeated on another piece of this class: Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#Region "SPE Context Menu"
    ''' <summary>
    ''' Prepares the slot menu for the clicked cell. Index is the zero-based column position, but
    ''' GetCbwLetter takes it plus one. Slot is the one-based grid row. Example: row 3 of the second
    ''' column gives the letter for 2 and the text "Slot 3", and the occupancy checks below use (1,
    ''' 2).
    ''' </summary>
    Private Sub cmSlotConfig_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlotConfig.Popup
        Try
            Dim dgCol As GridColumn
            dgCol = CType(cmSlotConfig.SourceControl, GridColumn)
            Dim Index As Integer = Array.IndexOf(SlotPortsArray, dgCol)
            Dim Slot As Integer = dgCol.ClickedRow

            Dim CbwLetter As String = PortSlotColumn.GetCbwLetter(Index + 1, True)

            EditCbwSlot.Text = String.Concat("Connect ", CbwLetter, ", Slot ", CStr(Slot), " to")
            HpCbwSlot.Text = String.Concat("Hairpin ", CbwLetter, ", Slot ", CStr(Slot), " to")

            ClearCbwSlot.Text = String.Concat("Clear ", CbwLetter, " Slot ", CStr(Slot))
            ClearCbwPort.Text = String.Concat("Clear ", CbwLetter)

            ' The check mark always mirrors AllowTuSet for this column, even when the slot-1
            ' branch below then locks every other action.
            AllowCbwSlot1.Checked = AllowTuSet(Index)

            ' On row 1 of a column with AllowTuSet, all four actions are disabled and the
            ' occupancy checks are skipped.
            If Slot = 1 And AllowTuSet(Index) Then
                ClearCbwSlot.Enabled = False
                ClearCbwPort.Enabled = False
                EditCbwSlot.Enabled = False
                HpCbwSlot.Enabled = False
                Exit Sub
            End If

            ' The grid row is one-based and the occupancy queries are zero-based, hence Slot - 1.
            ClearCbwSlot.Enabled = CbwSlotOccupied(Index, Slot - 1)
            ClearCbwPort.Enabled = CbwAnySlotOccupied(Index)

            ' Connect is only offered on an empty slot while some VC-4 TUG is still free. Hairpin
            ' also needs the row to be 6 or less and another column with a free slot. And and
            ' AndAlso share one precedence level, so the expression is evaluated left to right.
            EditCbwSlot.Enabled = Not ClearCbwSlot.Enabled AndAlso SpeAnyVc4TugFree()
            HpCbwSlot.Enabled = Not ClearCbwSlot.Enabled And Slot <= 6 AndAlso OtherCbwAnySlotFree(Index + 1)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmSlotConfig.Popup")
        End Try

    End Sub

    ''' <summary>
    ''' On the first popup the menu has at most one child. The handler wires CbwConnect_Click onto
    ''' that child's entries and then adds three clones, so there are four VC-4 entries. Later
    ''' popups skip this set-up and only refresh enabled states.
    ''' </summary>
    Private Sub EditCbwSlot_Popup(sender As Object, e As EventArgs) Handles EditCbwSlot.Popup
        Try

            If EditCbwSlot.MenuItems.Count <= 1 Then
                For Each item As MenuItem In EditCbwSlot.MenuItems(0).MenuItems
                    AddHandler item.Click, AddressOf CbwConnect_Click
                Next

                ' The handlers are attached before the clones are made. Index 0 is only renamed,
                ' while indexes 1 to 3 are new clones of SlotCbwVc41, giving labels "VC-4 #1" to
                ' "VC-4 #4".
                For ii As Integer = 0 To 3
                    If ii > 0 Then EditCbwSlot.MenuItems.Add(SlotCbwVc41.CloneMenu)
                    EditCbwSlot.MenuItems(ii).Text = "VC-4 #" & CStr(ii + 1)
                Next

            End If

            ' A VC-4 entry is enabled when it has a free TUG-3 and is not bypassed. Its three TUG
            ' children are only re-evaluated while the entry is enabled; otherwise they keep their
            ' last state.
            For ii As Integer = 0 To 3
                EditCbwSlot.MenuItems(ii).Enabled = SpeAnyTug3Free(ii) And Not CheckVc4Bypass(ii)
                If EditCbwSlot.MenuItems(ii).Enabled Then
                    For jj As Integer = 0 To 2
                        EditCbwSlot.MenuItems(ii).MenuItems(jj).Enabled = SpeVc4TugFree(ii, jj)

                    Next
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConnectSpe_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' The hairpin submenu holds one pair of items for each of the five targets. Index 2*ii is the
    ''' whole-port item and 2*ii+1 is the per-slot submenu. The current column comes from the parent
    ''' context menu's source control.
    ''' </summary>
    Private Sub HpCbwSlot_Popup(sender As Object, e As EventArgs) Handles HpCbwSlot.Popup
        Try
            Dim CmHp As ContextMenu = CType(HpCbwSlot.Parent, ContextMenu)
            Dim dgCol As GridColumn = CType(CmHp.SourceControl, GridColumn)
            Dim CurCbw As Integer = Array.IndexOf(SlotPortsArray, dgCol)

            For ii As Integer = 0 To 4
                ' Masking with 9 keeps only the 1 and 8 bits, so the result is 0, 1, 8 or 9 and
                ' every case below is handled. Example: 13 masks to 9.
                Select Case CbwPortNow(ii) And 9
                    Case 0  'no hairpins may terminate here
                        HpCbwSlot.MenuItems(2 * ii).Visible = True
                        HpCbwSlot.MenuItems(2 * ii).Enabled = False
                        HpCbwSlot.MenuItems(2 * ii + 1).Visible = False
                    Case 1  'can hairpin to a port
                        HpCbwSlot.MenuItems(2 * ii).Visible = True
                        ' A column can never be hairpinned to itself, so CurCbw must differ from
                        ' ii.
                        HpCbwSlot.MenuItems(2 * ii).Enabled = CurCbw <> ii AndAlso SpePortFree(ii)
                        HpCbwSlot.MenuItems(2 * ii + 1).Visible = False
                    Case 8  'can hairpin to a TU-3 on a CBW that is not occupied
                        HpCbwSlot.MenuItems(2 * ii).Visible = False
                        HpCbwSlot.MenuItems(2 * ii + 1).Visible = True
                        HpCbwSlot.MenuItems(2 * ii + 1).Enabled = CurCbw <> ii AndAlso CbwAnySlotFree(ii)
                        If HpCbwSlot.MenuItems(2 * ii + 1).Enabled Then
                            ' Here the first slot entry is always disabled and the remaining
                            ' entries are checked with CbwSlotFree. The menu position jj is used
                            ' directly as the slot index.
                            HpCbwSlot.MenuItems(2 * ii + 1).MenuItems(0).Enabled = False
                            For jj As Integer = 1 To HpCbwSlot.MenuItems(2 * ii + 1).MenuItems.Count - 1
                                HpCbwSlot.MenuItems(2 * ii + 1).MenuItems(jj).Enabled = CbwSlotFree(ii, jj)
                            Next
                        End If
                    Case 9  'can hairpin to an occupied CBW tug 2 or 6. and the other column (not this one)
                        HpCbwSlot.MenuItems(2 * ii).Visible = False
                        HpCbwSlot.MenuItems(2 * ii + 1).Visible = True
                        HpCbwSlot.MenuItems(2 * ii + 1).Enabled = CurCbw <> ii AndAlso CbwAnySlotFree(ii)
                        If HpCbwSlot.MenuItems(2 * ii + 1).Enabled Then
                            ' Unlike case 8, every slot entry from position 0 upward is checked.
                            For jj As Integer = 0 To HpCbwSlot.MenuItems(2 * ii + 1).MenuItems.Count - 1
                                HpCbwSlot.MenuItems(2 * ii + 1).MenuItems(jj).Enabled = CbwSlotFree(ii, jj)
                            Next
                        End If
                End Select
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".HpVt_Popup")
        End Try
    End Sub

#End Region

#Region "VT Context Menu Handlers"

    ''' <summary>
    ''' Clears one VT row. Vt is the zero-based row. If the TU is hairpinned, the far end is cleared
    ''' first, but only if it is still set and hairpinned. Its column is then marked 255 before the
    ''' local TU is unassigned and its row redrawn.
    ''' </summary>
    Private Sub ClearVt_Click(sender As Object, e As EventArgs) Handles ClearVt.Click
        Try
            Dim miClear As MenuItem = CType(sender, MenuItem)

            Dim msContext As ContextMenu = miClear.GetContextMenu
            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer
            Dim Vt As Integer
            Dim HpCbw As Integer
            Dim Tu As Integer

            Cbw = Array.IndexOf(VtPortsArray, dgCol)
            Vt = dgCol.ClickedRow - 1

            If Me(Cbw, Vt) Then
                If TuHairpinned(Cbw, Vt) Then
                    HpCbw = TuHpPort(Cbw, Vt)
                    Tu = TuHpTu(Cbw, Vt)
                    If HpCbw >= 0 And HpCbw < 6 And (HpCbw >= 0 And HpCbw < 6) Then
                        If Me(HpCbw, Tu) AndAlso TuHairpinned(HpCbw, Tu) Then
                            UnassignTu(HpCbw, Tu)
                            UpdateRowView(HpCbw, Tu)
                        End If
                        BulkVtConfig(HpCbw) = 255 'this makes the framer and simulator clear the port numbers
                    End If
                End If
                UnassignTu(Cbw, Vt)
                UpdateRowView(Cbw, Vt)
            End If

            ' Notification depends on whether this row now differs from its saved state. Clearing
            ' a row that was never saved as set raises nothing.
            If TuEdited(Cbw, Vt) Then
                BulkVtConfig(Cbw) = 255
                DisableTable = False
                m_IsEdited = True
                RaiseEvent OnValueChange()
                Exit Sub
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearTu")
        End Try
    End Sub

    ''' <summary>
    ''' Clears all 21 VT rows (0 to 20) of the clicked column, with the same far-end handling as
    ''' ClearVt_Click. Here both the far column (0 to 5) and the far TU (0 to 20) are range-checked
    ''' before use.
    ''' </summary>
    Private Sub ClearPort_Click(sender As Object, e As EventArgs) Handles ClearPort.Click
        Try

            Dim miClear As MenuItem = CType(sender, MenuItem)

            Dim msContext As ContextMenu = miClear.GetContextMenu
            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer
            Dim Vt As Integer
            Dim HpCbw As Integer
            Dim Tu As Integer

            Cbw = Array.IndexOf(VtPortsArray, dgCol)

            For Vt = 0 To 20
                If Me(Cbw, Vt) Then
                    If TuHairpinned(Cbw, Vt) Then
                        HpCbw = TuHpPort(Cbw, Vt)
                        Tu = TuHpTu(Cbw, Vt)
                        If HpCbw > -1 And HpCbw < 6 And Tu > -1 And Tu < 21 Then
                            If Me(HpCbw, Tu) And TuHairpinned(HpCbw, Tu) Then
                                UnassignTu(HpCbw, Tu)
                                UpdateRowView(HpCbw, Tu)
                            End If
                            BulkVtConfig(HpCbw) = 255
                        End If
                    End If
                    UnassignTu(Cbw, Vt)
                    UpdateRowView(Cbw, Vt)
                End If
            Next

            ' The edited flag is recomputed over the whole table, not just this column. So an undo
            ' back to the saved state clears it.
            m_IsEdited = IsAnyEdited()
            If m_IsEdited Then
                ' 248 + Cbw runs from 248 to 253, so it never collides with the 255 marker.
                ' Example: column 2 gives 250.
                BulkVtConfig(Cbw) = 248 + Cbw
                RaiseEvent OnValueChange()
                DisableTable = False
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearPort")
        End Try
    End Sub

    ''' <summary>
    ''' Column 0 is always fully cleared. Columns 1 to 5 are handled by the mode of the matching
    ''' slot column (ii - 1). Full clears get 248 + ii. Partial clears, which pass True to
    ''' UnassignAllTus, get 255. Modes not listed leave the column untouched.
    ''' </summary>
    Private Sub ClearTable_Click(sender As Object, e As EventArgs) Handles ClearTable.Click

        Try
            For ii As Integer = 0 To 5
                If ii = 0 Then
                    BulkVtConfig(ii) = 248 + ii
                    UnassignAllTus(ii, False)
                    Continue For
                End If

                Select Case CbwMode(ii - 1)
                    Case CbwModes.Disabled, CbwModes.TU12_Drop, CbwModes.TU12_Tie
                        UnassignAllTus(ii, False)
                        BulkVtConfig(ii) = 248 + ii
                    Case CbwModes.TU3_Drop, CbwModes.TU3_Tie
                        'have to leave the VT15 or VT2 tus alone
                        UnassignAllTus(ii, True)
                        BulkVtConfig(ii) = 255
                    Case CbwModes.CBW_4, CbwModes.CBW_6, CbwModes.CBW_12
                        If Not AllowTuSet(ii - 1) Then
                            UnassignAllTus(ii, True)
                            BulkVtConfig(ii) = 255
                        Else
                            UnassignAllTus(ii, False)
                            BulkVtConfig(ii) = 248 + ii
                        End If
                End Select
            Next
            ' Redraw runs once after all columns are cleared, not per column.
            Redraw()

            m_IsEdited = IsAnyEdited()
            If m_IsEdited Then
                ' This local shadows the DisableTable property while it is computed. The table
                ' stays disabled only if no column is marked 255. Example: if every column was
                ' fully cleared, all entries are 248 to 253 and it stays True.
                Dim DisableTable As Boolean = True
                For ii As Integer = 0 To BulkVtConfig.GetUpperBound(0)
                    If BulkVtConfig(ii) = 255 Then
                        DisableTable = False
                        Exit For
                    End If
                Next
                Me.DisableTable = DisableTable
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearTable_Click")
        End Try
    End Sub

#End Region

#Region "VT Pop-up menu Click Handlers"

    ''' <summary>
    ''' The menu item index is the port and its parent's index is the slot. All 21 rows get
    ''' consecutive words 3 apart. Example: slot 1, port 2 gives base &amp;H8182, row 0 &amp;H8182,
    ''' row 1 &amp;H8185 and row 20 &amp;H81BE.
    ''' </summary>
    Private Sub ConnectPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'This is the sub to connect a VT tug 1 to a Port

            Dim miConnect As MenuItem = CType(sender, MenuItem)
            Dim msContext As ContextMenu = miConnect.GetContextMenu
            Dim Port As Integer = miConnect.Index
            Dim dgCol As GridColumn

            miConnect = CType(miConnect.Parent, MenuItem)
            Dim Slot As Integer = miConnect.Index
            dgCol = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer = Array.IndexOf(VtPortsArray, dgCol)
            Dim Vt As Integer = dgCol.ClickedRow - 1
            Dim NumberAdd As Integer = &H8000 + &H100 * Slot + &H80 + Port + &H0

            For jj As Integer = 0 To 20
                VtNow(Cbw, jj) = NumberAdd + &H3 * jj
                UpdateRowView(Cbw, jj)
            Next

            m_IsEdited = IsAnyEdited()
            If m_IsEdited Then
                ' This reads row 0 back after the loop has written it, so it must come after the
                ' loop. Example: TuTug3 1, TuHpPort 2, column 3 gives ((4 + 2) << 4) + 3 = 99.
                BulkVtConfig(Cbw) = ((4 * TuTug3(Cbw, 0) + TuHpPort(Cbw, 0)) << 4) + Cbw
                RaiseEvent OnValueChange()
                DisableTable = False
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TuConnectPort")
        End Try
    End Sub

    ''' <summary>
    ''' The TU is taken from the clicked index, the port from its parent and the slot from its
    ''' grandparent. Only the clicked row changes. Example: slot 0, TU 2, port 1 gives &amp;H8000 +
    ''' &amp;H80 + 6 + 1 = &amp;H8087.
    ''' </summary>
    Private Sub ConnectTu_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim miTu As MenuItem = CType(sender, MenuItem)
            Dim miPort As MenuItem = CType(miTu.Parent, MenuItem)
            Dim msContext As ContextMenu = miPort.GetContextMenu

            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer = Array.IndexOf(VtPortsArray, dgCol)
            Dim Vt As Integer = dgCol.ClickedRow - 1

            Dim Tu As Integer = miTu.Index
            Dim Port As Integer = CType(miTu.Parent, MenuItem).Index
            Dim Slot As Integer = CType(CType(miTu.Parent, MenuItem).Parent, MenuItem).Index

            VtNow(Cbw, Vt) = &H8000 + &H100 * Slot + &H80 + &H3 * Tu + Port
            UpdateRowView(Cbw, Vt)

            m_IsEdited = IsAnyEdited()
            If m_IsEdited Then
                BulkVtConfig(Cbw) = 255
                DisableTable = False

                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TuConnectTu")
        End Try
    End Sub

    ''' <summary>
    ''' Both ends are written so that each points at the other, as &amp;HC000 + &amp;H100 * column +
    ''' &amp;H80 + row. Example: column 1 row 4 hairpinned to column 3 row 7 stores &amp;HC387 on
    ''' the first and &amp;HC184 on the second.
    ''' </summary>
    Private Sub HairpinTu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'This Sub hairpins one TU to a Tu on a different cbw or that
            'is not presently occupied.  Connections on the current CBW are
            'destroyed in the process.

            Dim miTu As MenuItem = CType(sender, MenuItem)
            Dim miPort As MenuItem = CType(miTu.Parent, MenuItem)
            Dim msContext As ContextMenu = miPort.GetContextMenu

            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)
            Dim Cbw As Integer = Array.IndexOf(VtPortsArray, dgCol)
            Dim Vt As Integer = dgCol.ClickedRow - 1

            ' The port submenu's index is used directly as the target column number.
            Dim Cbw2 As Integer = miPort.Index
            Dim Vt2 As Integer = miTu.Index
            Dim NumberAdd1 As Integer = &HC000 + &H100 * Cbw2 + &H80 + Vt2
            Dim NumberAdd2 As Integer = &HC000 + &H100 * Cbw + &H80 + Vt
            VtNow(Cbw, Vt) = NumberAdd1
            VtNow(Cbw2, Vt2) = NumberAdd2

            UpdateRowView(Cbw, Vt)
            UpdateRowView(Cbw2, Vt2)

            m_IsEdited = IsAnyEdited()
            If m_IsEdited Then
                DisableTable = False
                BulkVtConfig(Cbw) = 255
                BulkVtConfig(Cbw2) = 255

                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TuHairpinTu")
        End Try
    End Sub

    ''' <summary>
    ''' Pairs every row 0 to 20 with the same row on the other column. The config value puts the
    ''' partner column in the high nibble plus 8 plus its own column. Example: columns 1 and 3 give
    ''' 48 + 8 + 1 = 57 and 16 + 8 + 3 = 27.
    ''' </summary>
    Private Sub HairpinPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'This Sub hairpins one PORT to another Port by setting all 42 associated
        'CBW connections to become hairpins.  Connections on the current CBW are
        'destroyed in the process.

        Try

            Dim miPort As MenuItem = CType(sender, MenuItem)
            Dim miSlot As MenuItem = CType(miPort.Parent, MenuItem)
            Dim msContext As ContextMenu = miSlot.GetContextMenu

            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)
            Dim Cbw As Integer = Array.IndexOf(VtPortsArray, dgCol)

            Dim Cbw2 As Integer = miPort.Index
            Dim NumberAdd1 As Integer = &HC000 + &H100 * Cbw2 + &H80 + &H0
            Dim NumberAdd2 As Integer = &HC000 + &H100 * Cbw + &H80 + &H0

            For ii As Integer = 0 To 20
                VtNow(Cbw, ii) = NumberAdd1 + ii
                VtNow(Cbw2, ii) = NumberAdd2 + ii
                UpdateRowView(Cbw, ii)
                UpdateRowView(Cbw2, ii)
            Next


            m_IsEdited = IsAnyEdited()
            If m_IsEdited Then
                BulkVtConfig(Cbw) = (Cbw2 << 4) + 8 + Cbw
                BulkVtConfig(Cbw2) = (Cbw << 4) + 8 + Cbw2
                DisableTable = False
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".TuHairpinPort")
        End Try
    End Sub

#End Region

#Region "SPE Context Menu Handlers"

    ''' <summary>
    ''' Only slot 0 is cleared. The far end of a hairpin goes first, through ClearHairpin.
    ''' m_IsEdited is only ever set True here, never recomputed, so an earlier edit keeps it set.
    ''' </summary>
    Private Sub ClearSpe_Click(sender As Object, e As EventArgs) Handles ClearSpe.Click
        Try

            Dim miClear As MenuItem = CType(sender, MenuItem)

            Dim msContext As ContextMenu = miClear.GetContextMenu
            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer = Array.IndexOf(SlotPortsArray, dgCol)

            ClearHairpin(SpeHpPort(Cbw, 0), SpeHpSlot(Cbw, 0))

            If SlotAssigned(Cbw, 0) Then UnassignSlot(Cbw, 0)
            If SlotEdited(Cbw, 0) Then m_IsEdited = True

            Redraw()

            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearSpe_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns the given slot only when it is both assigned and hairpinned, so a plain connection
    ''' there is kept. Exceptions are reported here, which lets the caller go on to clear its own
    ''' side.
    ''' </summary>
    Private Sub ClearHairpin(ByVal port As Integer, ByVal slot As Integer)
        Try

            If SlotAssigned(port, slot) AndAlso SlotHairpinned(port, slot) Then
                UnassignSlot(port, slot)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearHairpin")
        End Try
    End Sub

    ''' <summary>
    ''' CbwHp is the menu index \ 2 because the hairpin items come in pairs for each target.
    ''' Example: index 5 gives 2. With CbwIndex 0 and CbwHp 2, column 2 gets &amp;H8190 and column 0
    ''' gets &amp;H81B0.
    ''' </summary>
    Private Sub SpeHairpinPort_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'This is the sub to set a VC-4 Tug3 to another Tug3 on the same cabinet.

            Dim miPortHp As MenuItem = CType(sender, MenuItem)
            Dim msContext As ContextMenu = miPortHp.GetContextMenu
            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim CbwIndex As Integer = Array.IndexOf(SlotPortsArray, dgCol)
            Dim Slot As Integer = 0   'always use the first slot number
            Dim CbwHp As Integer

            CbwHp = miPortHp.Index \ 2
            AssignSlot(CbwHp, Slot, &H8000 + &H100 + &H80 + (CbwIndex + 1) * &H10 + Slot)
            AssignSlot(CbwIndex, Slot, &H8000 + &H100 + &H80 + (CbwHp + 1) * &H10 + Slot)

            If SlotEdited(CbwIndex, Slot) Or SlotEdited(CbwHp, Slot) Then
                m_IsEdited = True
                ' The slot columns are one lower than their VT columns (compare CbwMode(ii - 1) in
                ' ClearTable_Click). Only the clicked side's VT column is marked.
                BulkVtConfig(CbwIndex + 1) = 255
            End If

            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SpeHairpinPort")
        End Try

    End Sub

    Private Sub SpeHairpinSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'This is the sub to set a slot to another slot on the same cabinet.  It actually makes the connection
            'happen from both sides by calling the assignslot function.  It is important to set the
            'slot that contains module 1 first.

            Dim miSlotHp As MenuItem = CType(sender, MenuItem)
            Dim msContext As ContextMenu = miSlotHp.GetContextMenu
            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer = Array.IndexOf(SlotPortsArray, dgCol)
            Dim CbwHp As Integer
            Dim SlotHp As Integer
            Dim Slot As Integer = 0   'always use the first slot number of the conn

            ' The clicked index is the target slot and the parent's index \ 2 is the target
            ' column. Example: column 1 with target column 0 slot 3 writes &H81A0 on (0, 3) and
            ' &H8193 on (1, 0).
            SlotHp = miSlotHp.Index
            miSlotHp = CType(miSlotHp.Parent, MenuItem)
            CbwHp = miSlotHp.Index \ 2
            AssignSlot(CbwHp, SlotHp, &H8000 + &H100 + &H80 + (Cbw + 1) * &H10 + Slot)
            AssignSlot(Cbw, Slot, &H8000 + &H100 + &H80 + (CbwHp + 1) * &H10 + SlotHp)

            If SlotEdited(Cbw, Slot) Or SlotEdited(CbwHp, SlotHp) Then
                m_IsEdited = True
                BulkVtConfig(Cbw + 1) = 255
            End If

            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetHairpinSlot")
        End Try
    End Sub

    ''' <summary>
    ''' The TUG-3 comes from the clicked index and the module from the parent's index. Example:
    ''' TUG-3 2 and module 1 give &amp;H8000 + &amp;H80 + 8 + 1 = &amp;H8089, stored on slot 0 of
    ''' the clicked column.
    ''' </summary>
    Private Sub SpeConnect_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim miSlot As MenuItem = CType(sender, MenuItem)
            Dim msContext As ContextMenu = miSlot.GetContextMenu

            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim CbwIndex As Integer = Array.IndexOf(SlotPortsArray, dgCol)
            Dim Slot As Integer = 0   'always use the first slot number
            Dim Tug3 As Integer
            Dim Module1 As Integer

            Tug3 = miSlot.Index
            miSlot = CType(miSlot.Parent, MenuItem)
            Module1 = miSlot.Index

            AssignSlot(CbwIndex, Slot, &H8000 + &H80 + &H4 * Tug3 + Module1)

            If SlotEdited(CbwIndex, Slot) Then
                m_IsEdited = True
                BulkVtConfig(CbwIndex + 1) = 255
            End If

            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SpeConnect")
        End Try

    End Sub

#End Region

#Region "Cbw Context Menu Handlers"

    ''' <summary>
    ''' Slot is the zero-based grid row. The far end of any hairpin is cleared before this slot is
    ''' unassigned. Only edits on this slot can set m_IsEdited; they never reset it.
    ''' </summary>
    Private Sub ClearCbwSlot_Click(sender As Object, e As EventArgs) Handles ClearCbwSlot.Click

        'This sub unassigns the selected cbw slot, the cbw and tug 3 number stay with the slot
        Try

            Dim miClear As MenuItem = CType(sender, MenuItem)
            Dim msContext As ContextMenu = miClear.GetContextMenu
            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer = Array.IndexOf(SlotPortsArray, dgCol)
            Dim Slot As Integer = dgCol.ClickedRow - 1

            ClearHairpin(SpeHpPort(Cbw, Slot), SpeHpSlot(Cbw, Slot))

            UnassignSlot(Cbw, Slot)

            If SlotEdited(Cbw, Slot) Then m_IsEdited = True

            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cbwClear")
        End Try

    End Sub

    ''' <summary>
    ''' GetRangeForCbw gives an inclusive upper bound, so slots 0 through that value are cleared,
    ''' far ends first. The edited flag is recomputed across the table before the redraw.
    ''' </summary>
    Private Sub ClearCbwPort_Click(sender As Object, e As EventArgs) Handles ClearCbwPort.Click
        'This sub unassigns entire cbw section, not just the selected cbw slot
        Try

            Dim miClear As MenuItem = CType(sender, MenuItem)
            Dim msContext As ContextMenu = miClear.GetContextMenu
            Dim dgCol As GridColumn = CType(msContext.SourceControl, GridColumn)

            Dim Cbw As Integer = Array.IndexOf(SlotPortsArray, dgCol)

            For ii As Integer = 0 To GetRangeForCbw(Cbw)
                ClearHairpin(SpeHpPort(Cbw, ii), SpeHpSlot(Cbw, ii))
                UnassignSlot(Cbw, ii)
            Next

            m_IsEdited = IsAnyEdited()
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cbwClear")
        End Try
    End Sub

#End Region

End Class
