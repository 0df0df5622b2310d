' Drives the control's configurable-bandwidth (CBW) port combo boxes and its context menus for
' connecting, hairpinning and clearing TUs and SPE slots. Hovering a CBW combo raises help text,
' and changing its selection rolls that port back to its stored state, unassigns whatever the new
' mode cannot carry and writes new codes into CbwPortNow and BulkVtConfig before redrawing. Popup
' handlers build their submenus lazily on first display by cloning template items, then set
' captions and enabled states from occupancy queries. CbwPortNow is shared state: the mode handler
' writes it and the hairpin popups read its bits. Errors are reported through PassError rather
' than thrown.
Imports System.Runtime.InteropServices.Marshal

Imports valrevexObjects.valrevexPlatform
Imports valrevexObjects.Logging
Imports valrevexObjects.XMLgr
Imports valrevexObjects.COMgr
Imports valrevexObjects.Registry

Partial Public Class valrevexTsiStm4
	Inherits System.Windows.Forms.UserControl

#Region " Context Menu Popups and Clicks"


	''' <summary>
	''' Builds the hover help as "letter = mode" plus a sentence for the selected text; text
	''' matching no case leaves only the first line.
	''' </summary>
	Private Sub CbwEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwC.MouseEnter, cbwD.MouseEnter, cbwE.MouseEnter, cbwA.MouseEnter, cbwB.MouseEnter
		Try
			Dim c As ComboBox = CType(sender, ComboBox)
			' The combo's position in CbwCombos is the 0-based port, while GetCbwLetter takes it
			' 1-based, hence the +1.
			Dim CbwPort As Integer = Array.IndexOf(CbwCombos, c)
            Dim Msg As String = PortSlotColumn.GetCbwLetter(CbwPort + 1, True) & " = " & c.Text & vbCrLf
            Select Case c.Text
                Case "Disabled" : Msg &= "This configurable bandwidth (CBW) port is disabled."
                Case "TU-12 Drop" : Msg &= "This port can drop up to 21 TU-12s to a TUG-3 unit."
                Case "TU-12 Tie" : Msg &= "This port can tie up to 21 TU-12s to another ring via TUG-3/CBW port cable."
                Case "TU-3 Drop" : Msg &= "This CBW port will drop a bulk filled TU-3 to a TUG-3 level Unit (ie. VM40, Ether-100)."
                Case "TU-3 Tie" : Msg &= "This CBW port connects to another ring at an STM-N Aggregate unit.  The payload on the CBW Tie must be bulk filled TUG-3 (ie VM40, Ether-100)."
                Case "CBW-3" : Msg &= "This CBW port is configured to drop up to 3 TU-3s"
                Case "CBW-4" : Msg &= "This CBW port is configured to drop up to 4 TU-3s"
                Case "CBW-6" : Msg &= "This CBW port is configured to drop up to 6 TU-3s"
                Case "CBW-12" : Msg &= "This CBW port is configured to drop up to 12 TU-3s"
            End Select
			RaiseEvent OnHelpDescriptionChange(Msg)
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".CbwEnter")
			' Clears the help text so a failed lookup does not leave a stale message.
			RaiseEvent OnHelpDescriptionChange("")
		End Try
	End Sub
	Private Sub CbwLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwA.MouseLeave, cbwB.MouseLeave, cbwC.MouseLeave, cbwD.MouseLeave, cbwE.MouseLeave
		RaiseEvent OnHelpDescriptionChange("")
	End Sub

#End Region

#Region " For Configurable Bandwidth (CBW) Modes "

	''' <summary>
	''' Unassigns slots startSlot through GetRangeForCbw(port) inclusive, so a caller can keep the
	''' low slots; passing 4 keeps slots 0 to 3. The hairpin partner is unassigned first, while
	''' SpeHpPort and SpeHpSlot still describe the link.
	''' </summary>
	Private Sub UnassignAllSlots(ByVal port As Integer, Optional ByVal startSlot As Integer = 0)
		Try
			For i As Integer = startSlot To GetRangeForCbw(port)
				If SlotAssigned(port, i) Then
					If SlotHairpinned(port, i) Then UnassignSlot(SpeHpPort(port, i), SpeHpSlot(port, i))
					UnassignSlot(port, i)
				End If
			Next i
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".UnassignAllSlots")
		End Try
	End Sub
	''' <summary>
	''' Unassigns TUs 0 to 19 always and TU 20, the 21st, only when preserveTu21 is False; as with
	''' slots, a hairpinned TU's partner is unassigned before the TU itself.
	''' </summary>
	Private Sub UnassignAllTus(ByVal port As Integer, Optional ByVal preserveTu21 As Boolean = False)
		Try
			For j As Integer = 0 To 19
				' The default property Me(port, tu) is True when that TU is assigned.
				If Me(port, j) Then
					If TuHairpinned(port, j) Then UnassignTu(TuHpPort(port, j), TuHpTu(port, j))
					UnassignTu(port, j)
				End If
			Next j
			If Not preserveTu21 Then
				' A single-pass loop, so TU 20 is handled exactly like the TUs above.
				For i As Integer = 20 To 20
					If Me(port, i) Then
						If TuHairpinned(port, i) Then UnassignTu(TuHpPort(port, i), TuHpTu(port, i))
						UnassignTu(port, i)
					End If
				Next i
			End If
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".UnassignAllTus")
		End Try
	End Sub
	''' <summary>
	''' Works with two port numbers: cbwport is 0-based for slot and CBW arrays, while vt = cbwport
	''' + 1 is the 1-based index the TU methods take.
	''' </summary>
	Private Sub cbw_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwC.SelectedValueChanged, cbwD.SelectedValueChanged, cbwE.SelectedValueChanged, cbwA.SelectedValueChanged, cbwB.SelectedValueChanged
		Try
			Dim thisCombo As ComboBox = CType(sender, ComboBox)
			Dim cbwport As Integer = Array.IndexOf(Me.CbwCombos, thisCombo)
			Dim vt As Integer = cbwport + 1

			' Rolls the port's code, slots and all 21 TUs back to their stored values first, so
			' each selection is applied to the saved configuration rather than on top of an
			' earlier unsaved choice.
			CbwPortNow(cbwport) = CbwPortVal(cbwport)
			For i As Integer = 0 To GetRangeForCbw(cbwport)
				RestoreEditedSlot(cbwport, i)
			Next
            For j As Integer = 0 To 20
                RestoreEditedTu(vt, j)
            Next

			' The prior mode decides below whether TU-level assignments survive the change.
			Dim portMode As CbwModes = CbwMode(cbwport)
			Select Case StringToCbwMode(thisCombo.Text)
				Case CbwModes.Disabled
                    UnassignAllSlots(cbwport)
                    UnassignAllTus(vt)
                    ' Disabled clears every slot and TU; BulkVtConfig gets 248 + vt, e.g. 250 for
                    ' vt = 2.
                    CbwPortNow(cbwport) = 129
                    BulkVtConfig(vt) = 248 + vt
				Case CbwModes.TU12_Drop
                    UnassignAllSlots(cbwport, 0)
                    ' TU-12 modes free every slot; TU 20 is also dropped unless AllowTuSet permits
                    ' keeping it.
                    If Not AllowTuSet(cbwport) Then UnassignTu(vt, 20)
                    CbwPortNow(cbwport) = 0
                    BulkVtConfig(vt) = 255
                Case CbwModes.TU12_Tie
                    UnassignAllSlots(cbwport, 0)
                    If Not AllowTuSet(cbwport) Then UnassignTu(vt, 20)
                    CbwPortNow(cbwport) = 2
                    BulkVtConfig(vt) = 255
                Case CbwModes.TU3_Drop
                    ' Coming from a TU-12 mode, or when PortModeCbw and AllowTuSet both hold,
                    ' everything is cleared; otherwise TU 20 and slot 0 survive and BulkVtConfig
                    ' is 255.
                    If ((portMode = CbwModes.TU12_Drop) OrElse (portMode = CbwModes.TU12_Tie) OrElse (PortModeCbw(cbwport) And AllowTuSet(cbwport))) Then
                        UnassignAllTus(vt)
                        UnassignAllSlots(cbwport, 0)
                        BulkVtConfig(vt) = 248 + vt
                    Else
                        UnassignAllTus(vt, True)
                        UnassignAllSlots(cbwport, 1)
                        BulkVtConfig(vt) = 255
                    End If
                    ' TU-3 Drop is stored as 1, and TU-3 Tie below as 3.
                    CbwPortNow(cbwport) = 1
                Case CbwModes.TU3_Tie
                    If ((portMode = CbwModes.TU12_Drop) OrElse (portMode = CbwModes.TU12_Tie) OrElse (PortModeCbw(cbwport) And AllowTuSet(cbwport))) Then
                        UnassignAllTus(vt)
                        UnassignAllSlots(cbwport, 0)
                        BulkVtConfig(vt) = 248 + vt
                    Else
                        UnassignAllTus(vt, True)
                        UnassignAllSlots(cbwport, 1)
                        BulkVtConfig(vt) = 255
                    End If
                    CbwPortNow(cbwport) = 3
				Case CbwModes.CBW_4
                    ' Slots from 4 upward are freed, leaving the four this mode can carry.
                    UnassignAllSlots(cbwport, 4)
                    If (portMode = CbwModes.TU12_Drop) Or (portMode = CbwModes.TU12_Tie) Then
                        If Not AllowTuSet(cbwport) Then
                            BulkVtConfig(vt) = 248 + vt
                            UnassignAllTus(vt)
                        Else
                            BulkVtConfig(vt) = 255
                        End If
                    Else
                        UnassignAllTus(vt, True)
                        BulkVtConfig(vt) = 255
                    End If
                    ' Keeps only bit 0 of the stored code and ORs in 40, so a stored 1 becomes 41
                    ' and a stored 0 becomes 40; the CBW-6 and CBW-12 cases do the same with 24
                    ' and 8.
                    CbwPortNow(cbwport) = (CbwPortVal(cbwport) And 1) Or 40
				Case CbwModes.CBW_6
                    UnassignAllSlots(cbwport, 6)
                    If (portMode = CbwModes.TU12_Drop) Or (portMode = CbwModes.TU12_Tie) Then
                        If Not AllowTuSet(cbwport) Then
                            BulkVtConfig(vt) = 248 + vt
                            UnassignAllTus(vt)
                        Else
                            BulkVtConfig(vt) = 255
                        End If
                    Else
                        UnassignAllTus(vt, True)
                        BulkVtConfig(vt) = 255
                    End If
                    CbwPortNow(cbwport) = (CbwPortVal(cbwport) And 1) Or 24
				Case CbwModes.CBW_12
                    ' No slots are unassigned for CBW-12.
                    If (portMode = CbwModes.TU12_Drop) Or (portMode = CbwModes.TU12_Tie) Then
                        If Not AllowTuSet(cbwport) Then
                            BulkVtConfig(vt) = 248 + vt
                            UnassignAllTus(vt)
                        Else
                            BulkVtConfig(vt) = 255
                        End If
                    Else
                        UnassignAllTus(vt, True)
                        BulkVtConfig(vt) = 255
                    End If
                    CbwPortNow(cbwport) = (CbwPortVal(cbwport) And 1) Or 8
			End Select
			Redraw()

			' Notify the user of changes
			m_IsEdited = IsAnyEdited()
			' OnValueChange fires only while something differs from the stored configuration, so
			' reverting a port to its saved mode raises nothing.
			If m_IsEdited Then RaiseEvent OnValueChange()
		Catch ex As Exception
			RaiseEvent PassError(ex, "TSI.CbwModeChange")
		End Try
	End Sub

#End Region

#Region " Connect/HP TU VC-4s MenuItems "

	''' <summary>
	''' ClickedRow is taken as 1-based, hence clickRow - 1 for the TU lookup; the same column index
	''' feeds GetCbwLetter without adjustment, unlike the slot menu.
	''' </summary>
	Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmVtConfig.Popup
		Try
			Dim gc As GridColumn = CType(cmVtConfig.SourceControl, GridColumn)
			Dim GCidx As Integer = Array.IndexOf(VtPortsArray, gc)
			Dim clickRow As Integer = gc.ClickedRow
			Dim cbw As String = PortSlotColumn.GetCbwLetter(GCidx, True)
			Dim vt As String = PortSlotColumn.GetCbwLetter(GCidx, False)
			Me.ClearVt.Text = ("Clear " & vt & "," & clickRow)
			Me.ConnectTu.Text = ("Connect " & vt & "," & clickRow & " to")
			Me.HairpinTu.Text = ("Hairpin " & vt & "," & clickRow & " to")
			Me.ClearPort.Text = ("Clear " & cbw)
			Me.ConnectPort.Text = ("Connect " & cbw & " to")
			Me.HairpinPort.Text = ("Hairpin " & cbw & " to")

			Dim TuOccupied As Boolean = PortTuOccupied(GCidx, clickRow - 1)

			Me.ClearVt.Enabled = True
            Me.ConnectTu.Enabled = (Not TuOccupied AndAlso AnyVc4AnyTuFree)
            Me.HairpinTu.Enabled = (Not TuOccupied AndAlso OtherTuPortAnyFree(GCidx))

            ' A whole-port connect or hairpin needs every TU free, so those items are enabled only
            ' when Clear is not.
            Me.ClearPort.Enabled = PortAnyTusOccupied(GCidx)

            Me.ConnectPort.Enabled = (Not ClearPort.Enabled AndAlso AnyVc4AnyTug3AllFree)
            Me.HairpinPort.Enabled = (Not ClearPort.Enabled AndAlso OtherTuPortAllFree(GCidx))
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".cmPortPopup")
		End Try
	End Sub
	''' <summary>
	''' The menu is built once: while only the designer template exists, the count is at most 1.
	''' Click handlers go onto the template's TU items before any clone is made, and the result is
	''' four VC-4 items of three TUG-3 items each.
	''' </summary>
	Private Sub ConnectTu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectTu.Popup
		Try
			If ConnectTu.MenuItems.Count <= 1 Then
                For Each menu As MenuItem In ConnectTu.MenuItems(0).MenuItems(0).MenuItems
                    AddHandler menu.Click, AddressOf ConnectTu_Click
                Next
				' The three TUG-3 entries are completed in the first VC-4 before it is cloned for
				' VC-4 #2 to #4.
				If (ConnectTu.MenuItems(0).MenuItems.Count <= 1) Then
					For i = 0 To 2
						If (i > 0) Then ConnectTu.MenuItems(0).MenuItems.Add((vtVc41Tug1.CloneMenu))
						vtVc41.MenuItems(i).Text = "TUG-3 #" & (i + 1)
					Next
				End If
				For i = 0 To 3
					If (i > 0) Then ConnectTu.MenuItems.Add(vtVc41.CloneMenu)
					ConnectTu.MenuItems(i).Text = "VC-4 #" & (i + 1)
				Next

			End If
			SetAvailableVC4s(ConnectTu, True)
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".ConnectVT_Popup")
		End Try
	End Sub
	Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Popup
		Try
			If ConnectPort.MenuItems.Count <= 1 Then
                For Each menu As MenuItem In ConnectPort.MenuItems(0).MenuItems
                    AddHandler menu.Click, AddressOf ConnectPort_Click
                Next

				For i = 0 To 3
					If (i > 0) Then ConnectPort.MenuItems.Add((vpVc41.CloneMenu))
					ConnectPort.MenuItems(i).Text = "VC-4 #" & (i + 1)
				Next
			End If
			SetAvailableVC4s(ConnectPort, False)
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Popup")
		End Try
	End Sub

	''' <summary>
	''' A VC-4 item is enabled only when it has free capacity and both CheckVc4Bypass and CheckVc4
	''' are False; children of a disabled VC-4 are left untouched.
	''' </summary>
	Private Sub SetAvailableVC4s(ByVal myMenu As MenuItem, ByVal CheckTus As Boolean)
		Try
			Dim menu As MenuItem
			For vc4 As Integer = 0 To 3
				menu = myMenu.MenuItems(vc4)
				If CheckTus Then
					menu.Enabled = Vc4AnyTuFree(vc4) And Not CheckVc4Bypass(vc4) And Not CheckVc4(vc4)
				Else
					menu.Enabled = Vc4AnyTugAllFree(vc4) And Not CheckVc4Bypass(vc4) And Not CheckVc4(vc4)
				End If
				If menu.Enabled Then
					For tug As Integer = 0 To 2
						' A TUG item with children is a TU-level menu, so each TU item follows its
						' own free state; a leaf TUG item stands for the whole TUG-3 and needs all
						' of it free.
						If menu.MenuItems(tug).IsParent Then
							menu.MenuItems(tug).Enabled = Vc4TugAnyTuFree(vc4, tug) And CheckTug12(vc4, tug)
							For Each item As MenuItem In menu.MenuItems(tug).MenuItems
								item.Enabled = Vc4TugTuFree(vc4, tug, item.Index)
							Next
						Else
							menu.MenuItems(tug).Enabled = Vc4TugAllFree(vc4, tug) And CheckTug12(vc4, tug)
						End If
					Next
				End If
			Next
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".SetAvailableVC4s")
		End Try
	End Sub
	Private Sub HairpinTu_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles HairpinTu.Popup
		Try
			' Item 0 is the designer template and five clones are captioned with letters 1 to 5,
			' giving six items whose indexes match those used by SetAvailablePorts.
			If HairpinTu.MenuItems.Count <= 1 Then
                For Each menu As MenuItem In HairpinTu.MenuItems(0).MenuItems
                    AddHandler menu.Click, AddressOf HairpinTu_Click
                Next
				For vt As Integer = 1 To 5
					HairpinTu.MenuItems.Add((vtHpPortX.CloneMenu))
					HairpinTu.MenuItems(vt).Text = PortSlotColumn.GetCbwLetter(vt, True)
				Next
			End If
			SetAvailablePorts(HairpinTu, True)
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".HpVt_Popup")
		End Try
	End Sub
	Private Sub HairpinPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HairpinPort.Popup
		Try
			' Here the handlers are attached to HairpinPort's own items, not the template's
			' children, before the five HpX clones are added.
			If HairpinPort.MenuItems.Count <= 1 Then
                For Each menu As MenuItem In HairpinPort.MenuItems
                    AddHandler menu.Click, AddressOf HairpinPort_Click
                Next
				For i = 1 To 5
					HairpinPort.MenuItems.Add((HpX.CloneMenu))
					HairpinPort.MenuItems(i).Text = PortSlotColumn.GetCbwLetter(i, True)
				Next
			End If
			SetAvailablePorts(HairpinPort, False)
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Popup")
		End Try
	End Sub
	''' <summary>
	''' Finds the clicked column through myMenu.Parent, so myMenu must sit directly under a
	''' ContextMenu; menu index i matches the VtPortsArray index, which is how the source port
	''' excludes itself.
	''' </summary>
	Private Sub SetAvailablePorts(ByVal myMenu As MenuItem, ByVal CheckTus As Boolean)
		Try
			Dim cm As ContextMenu = CType(myMenu.Parent, ContextMenu)
			Dim gc As GridColumn = CType(cm.SourceControl, GridColumn)
			Dim GCidx As Integer = Array.IndexOf(VtPortsArray, gc)
			Dim mi As MenuItem
			If CheckTus Then
				For i As Integer = 0 To 5
                    myMenu.MenuItems(i).Enabled = (GCidx <> i AndAlso TuPortAnyFree(i))
					If Not myMenu.MenuItems(i).Enabled Then Continue For
					For Each mi In myMenu.MenuItems(i).MenuItems
						Dim Enb As Boolean = True
						' For item i the code reads CbwPortNow(i - 1), matching vt = cbwport + 1
						' in the mode handler; TU-3 Tie stored as 3 gives 3 And 129 = 1 and
						' disables every TU item, while TU-12 codes 0 and 2 give 0.
						If (i > 0) AndAlso ((CbwPortNow(i - 1) And 129) <> 0) Then         ' Previous port is a CBW tie, so this one is always unenabled!
							Enb = False
						End If
						' A TU item is offered only when that TU is unassigned.
						If Enb Then Enb = Not Me(i, mi.Index)
						mi.Enabled = Enb
					Next
				Next i
			Else
				For i As Integer = 0 To 5
                    ' The whole-port hairpin needs every TU on the target free.
                    myMenu.MenuItems(i).Enabled = (GCidx <> i AndAlso TuPortAllFree(i))
				Next i
			End If
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".SetAvailablePorts")
		End Try
	End Sub

#End Region

#Region " Connect/HP Slots MenuItems "
	Private Sub cmSpeConfig_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmSpeConfig.Popup
		Try
			Dim gc As GridColumn = CType(cmSpeConfig.SourceControl, GridColumn)
			Dim idxGridCol As Integer = Array.IndexOf(SlotPortsArray, gc)
			Dim port As String = PortSlotColumn.GetCbwLetter(idxGridCol + 1, True)
			Me.ConnectSpe.Text = "Connect " & port & " to"
			Me.HpSpe.Text = "Hairpin " & port & " to"
			Me.ClearSpe.Text = ("Clear " & port)

			' As with TU ports, connect and hairpin are enabled only when the SPE port is empty.
			Me.ClearSpe.Enabled = SpePortOccupied(idxGridCol)
			Me.ConnectSpe.Enabled = Not ClearSpe.Enabled AndAlso SpeAnyVc4TugFree()
			Me.HpSpe.Enabled = Not ClearSpe.Enabled AndAlso OtherSpePortFree(idxGridCol)
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".cmSpeConfig.Popup")
		End Try
	End Sub
	Private Sub ConnectSpe_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectSpe.Popup
		Try
			' Built once, like ConnectTu: handlers are attached to the template's TUG items, then
			' three VC-4 clones are added.
			If ConnectSpe.MenuItems.Count <= 1 Then
                For Each menu As MenuItem In ConnectSpe.MenuItems(0).MenuItems
                    AddHandler menu.Click, AddressOf SpeConnect_Click
                Next
				For i = 0 To 3
					If (i > 0) Then ConnectSpe.MenuItems.Add((speVc41.CloneMenu))
					ConnectSpe.MenuItems(i).Text = "VC-4 #" & (i + 1)
				Next

			End If
			Dim VC4, TUG3 As Integer
			For VC4 = 0 To 3
                ConnectSpe.MenuItems(VC4).Enabled = SpeAnyTug3Free(VC4) And Not CheckVc4Bypass(VC4)
                If ConnectSpe.MenuItems(VC4).Enabled Then
                    For TUG3 = 0 To 2
                        ' A TUG-3 is offered to an SPE only when CheckTug12 is False, the opposite
                        ' of the test the TU menus use.
                        ConnectSpe.MenuItems(VC4).MenuItems(TUG3).Enabled = SpeVc4TugFree(VC4, TUG3) And Not CheckTug12(VC4, TUG3)
                    Next
                End If
			Next

		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".ConnectSpe_Popup")
		End Try
	End Sub
	Private Sub HpSpe_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpSpe.Popup
		Try
			Dim cm As ContextMenu = CType(HpSpe.Parent, ContextMenu)
			Dim gc As GridColumn = CType(cm.SourceControl, GridColumn)
			Dim GCidx As Integer = Array.IndexOf(SlotPortsArray, gc)
			Dim slot As Integer
			' The menu holds two entries per port: index 2 * i is the whole-port item and 2 * i +
			' 1 the per-slot submenu, and only one is shown.
			For i As Integer = 0 To 4           ' A - E
				' And 9 can only yield 0, 1, 8 or 9, so every port falls into one case; e.g. 41
				' gives 9, 40 gives 8, 3 gives 1 and 2 gives 0.
				Select Case CbwPortNow(i) And 9
					Case 0        ' Not Enabled
						HpSpe.MenuItems((2 * i)).Visible = True
						HpSpe.MenuItems((2 * i)).Enabled = False
						HpSpe.MenuItems((2 * i + 1)).Visible = False
					Case 1                ' Bulk Filled Port
						HpSpe.MenuItems((2 * i)).Visible = True
                        HpSpe.MenuItems((2 * i)).Enabled = GCidx <> i AndAlso SpePortFree(i)
						HpSpe.MenuItems((2 * i + 1)).Visible = False
					Case 8                 ' CBW Port
						HpSpe.MenuItems((2 * i)).Visible = False
						HpSpe.MenuItems((2 * i + 1)).Visible = True
                        HpSpe.MenuItems((2 * i + 1)).Enabled = GCidx <> i AndAlso CbwAnySlotFree(i)
						If HpSpe.MenuItems((2 * i + 1)).Enabled Then
                            ' With bit 0 clear, slot 0 is never offered, while case 9 below offers
                            ' it when free; the slot count comes from the submenu itself.
                            HpSpe.MenuItems((2 * i + 1)).MenuItems(0).Enabled = False
                            For slot = 1 To HpSpe.MenuItems(2 * i + 1).MenuItems.Count - 1
                                HpSpe.MenuItems((2 * i + 1)).MenuItems(slot).Enabled = CbwSlotFree(i, slot)
                            Next slot
						End If
					Case 9
						HpSpe.MenuItems((2 * i)).Visible = False
						HpSpe.MenuItems((2 * i + 1)).Visible = True
                        HpSpe.MenuItems((2 * i + 1)).Enabled = GCidx <> i AndAlso CbwAnySlotFree(i)
						If HpSpe.MenuItems((2 * i + 1)).Enabled Then
                            For slot = 0 To HpSpe.MenuItems(2 * i + 1).MenuItems.Count - 1
                                HpSpe.MenuItems((2 * i + 1)).MenuItems(slot).Enabled = CbwSlotFree(i, slot)
                            Next slot
						End If
				End Select
			Next
		Catch ex As Exception
			RaiseEvent PassError(ex, Me.Name & ".HpVt_Popup")
		End Try
	End Sub

#End Region

End Class
