' Edits and queries the working cross-connect state of two CBW ports (sides A and B) and three TU
' rows. Context-menu clicks link a slot on one side to a slot on the other. Combo-box changes
' switch a CBW port's mode and free the slots and TU links that mode no longer keeps. A set of
' Boolean checks reports which TUs, TUGs, SPE slots and CBW slots are still free. The working
' arrays (SlotsANow, SlotsBNow, CbwPortNow, TuNow) are changed in place and compared with, or
' restored from, their saved counterparts (SlotsAVal, SlotsBVal, CbwPortVal, TuVal), with &HFF
' marking a free entry throughout. TU row 0 has no CBW port, while TU rows 1 and 2 follow
' CbwPortNow(0) and CbwPortNow(1), which also own SlotsANow and SlotsBNow respectively.
Partial Public Class valrevexTsiStm1a
    Inherits UserControl
    Implements DatapointCustomControl

    ' repeated on another piece of this class: Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' repeated on another piece of this class: Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private Sub Slot_Click(sender As Object, e As EventArgs) Handles SlotB1.Click, SlotB2.Click, SlotB3.Click, SlotB4.Click, SlotA1.Click, SlotA2.Click, SlotA3.Click, SlotA4.Click
        Try
            ' sender is the clicked menu item; GetContextMenu and SourceControl lead back to the
            ' slot control the menu was opened on.
            Dim item As MenuItem = CType(sender, MenuItem)
            Dim menu As ContextMenu = item.GetContextMenu
            ' Slot controls carry TabIndex 1000 and up, and the offset packs side and slot. For
            ' example, TabIndex 1006 gives port 6, so slotnum 1 (side B, CbwPortNow(1)) and
            ' portnum 2.
            Dim port As Integer = menu.SourceControl.TabIndex - 1000
            Dim slotnum As Integer = port \ 4
            Dim portnum As Integer = port Mod 4
            ' The chosen item's position in the menu is the slot index on the opposite side to
            ' link to.
            Dim stsmode As Integer = item.Index
            Dim slotval As Integer
            Select Case slotnum
                ' Side A clicked: B(stsmode) gets &HE4 + portnum, whose bits 2-3 read 1 and whose
                ' low two bits name A slot portnum, and A(portnum) gets &HE8 + stsmode, whose bits
                ' 2-3 read 2. For example, portnum 1 and item 3 give B(3) = &HE5 and A(1) = &HEB.
                ' Both values have bit &H80 set, so the free checks treat them as links, not as
                ' TUG use.
                Case 0
                    slotval = &HE4 + portnum
                    SlotsBNow(stsmode) = slotval
                    slotval = &HE8 + stsmode
                    SlotsANow(portnum) = slotval
                ' Side B clicked: the mirror case, where A(stsmode) points to B slot portnum and
                ' B(portnum) points to A slot stsmode.
                Case 1
                    slotval = &HE8 + portnum
                    SlotsANow(stsmode) = slotval
                    slotval = &HE4 + stsmode
                    SlotsBNow(portnum) = slotval
            End Select
            ' The background follows the clicked slot's CBW port: Silver while its bit &H80 is
            ' clear, Gainsboro while it is set.
            If (CbwPortNow(slotnum) And &H80&) = 0 Then
                bulkcolor = Color.Silver
            Else
                bulkcolor = Color.Gainsboro
            End If
            ' Only index portnum of each side is compared with the saved arrays. A difference
            ' turns the colour Wheat and marks the control edited. Nothing in this handler sets
            ' m_IsEdited back to False.
            If SlotsANow(portnum) <> SlotsAVal(portnum) Or SlotsBNow(portnum) <> SlotsBVal(portnum) Then
                m_IsEdited = True
                bulkcolor = Color.Wheat
            End If
            Redraw()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            ' Errors reach the host through PassError under the tag Name + ".SetSTS" instead of
            ' leaving the menu event.
            RaiseEvent PassError(ex, Me.Name + ".SetSTS")
        End Try
    End Sub

    Private Sub cbw_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbwB.SelectedValueChanged, cbwA.SelectedValueChanged
        Try
            Dim item As ComboBox = CType(sender, ComboBox)
            ' The combo's TabIndex is the CBW port, 0 or 1. It indexes CbwPortNow and CbwPortVal
            ' directly and TuNow at row port + 1.
            Dim port As Integer = item.TabIndex
            Dim selected As String = item.Text
            Dim syncDrop As Boolean = False
            Dim x As Integer, y As Integer, slot As Integer

            ' First step: undo pending edits on this port. Slot entries on the port's own side
            ' whose bits 2-3 equal port + 1 go back to their saved values. (v And 12) / 4 extracts
            ' those bits exactly; for example, &HE5 gives 1.
            Select Case port
                Case 0
                    For s = 0 To 3
                        slot = (SlotsANow(s) And 12) / 4
                        If slot = port + 1 Then SlotsANow(s) = SlotsAVal(s)
                    Next
                Case 1
                    For s = 0 To 3
                        slot = (SlotsBNow(s) And 12) / 4
                        If slot = port + 1 Then SlotsBNow(s) = SlotsBVal(s)
                    Next
            End Select
            ' The port mode also reverts to its saved value before the new selection is applied.
            CbwPortNow(port) = CbwPortVal(port)

            ' Rebuild TU row port + 1 from TuVal. A current link entry (not &HFF, bit &H80 set)
            ' names its partner as row (v And &H60) / 32 and index v And &H1F, and that partner is
            ' freed. Each saved link then writes the back link &H80 + row * 32 + t into its
            ' partner; for example, row 1 and t 5 give &HA5. Partners in row 3 fail the x < 3 test
            ' and are left alone.
            For t = 0 To 20
                If (TuNow(port + 1, t) <> &HFF) And ((TuNow(port + 1, t) And &H80&) <> 0) Then
                    x = (TuNow(port + 1, t) And &H60&) / 32
                    y = TuNow(port + 1, t) And &H1F
                    If x < 3 Then TuNow(x, y) = &HFF
                End If
                If (TuVal(port + 1, t) <> &HFF) And ((TuVal(port + 1, t) And &H80&) <> 0) Then
                    x = (TuVal(port + 1, t) And &H60&) / 32
                    y = TuVal(port + 1, t) And &H1F
                    If x < 3 Then TuNow(x, y) = &H80& + ((port + 1) * 32) + t
                End If
                TuNow(port + 1, t) = TuVal(port + 1, t)
            Next

            ' Then apply the new selection. Every case except CBW-4 empties this port's own side
            ' of the slot arrays and frees the other-side slots linked to it.
            Select Case selected
                Case "Disabled"
                    ' Disabled stores &H81, bit &H80 plus bit 0. Under the masks &H81 and &H89,
                    ' the TU checks below then skip this port. On the other side, every slot whose
                    ' bits 2-3 point at this port is freed, whatever its index.
                    CbwPortNow(port) = &H81
                    Select Case port
                        Case 0
                            For s = 0 To 3
                                slot = (SlotsBNow(s) And 12) / 4
                                If slot = port + 1 Then SlotsBNow(s) = &HFF
                                SlotsANow(s) = &HFF
                            Next
                        Case 1
                            For s = 0 To 3
                                slot = (SlotsANow(s) And 12) / 4
                                If slot = port + 1 Then SlotsANow(s) = &HFF
                                SlotsBNow(s) = &HFF
                            Next
                    End Select
                    syncDrop = True
                ' TU-12 Drop, TU-12 Tie, TU-3 Drop and TU-3 Tie clear the own side identically,
                ' freeing each partner slot named by an entry's low two bits. They differ only in
                ' the mode stored afterwards: 0, 2, 1 and 3.
                Case "TU-12 Drop"
                    Select Case port
                        Case 0
                            For s = 0 To 3
                                slot = (SlotsANow(s) And 12) / 4
                                x = SlotsANow(s) And 3
                                If slot = 2 Then SlotsBNow(x) = &HFF
                                SlotsANow(s) = &HFF
                            Next
                        Case 1
                            For s = 0 To 3
                                slot = (SlotsBNow(s) And 12) / 4
                                x = SlotsBNow(s) And 3
                                If slot = 1 Then SlotsANow(x) = &HFF
                                SlotsBNow(s) = &HFF
                            Next
                    End Select

                    ' Mode 0 leaves bits 0 and 7 clear, so the TU checks count this port's row as
                    ' a usable TU row. syncDrop stays False, so the row just restored from TuVal
                    ' is kept.
                    CbwPortNow(port) = 0
                Case "TU-12 Tie"
                    Select Case port
                        Case 0
                            For s = 0 To 3
                                slot = (SlotsANow(s) And 12) / 4
                                x = SlotsANow(s) And 3
                                If slot = 2 Then SlotsBNow(x) = &HFF
                                SlotsANow(s) = &HFF
                            Next
                        Case 1
                            For s = 0 To 3
                                slot = (SlotsBNow(s) And 12) / 4
                                x = SlotsBNow(s) And 3
                                If slot = 1 Then SlotsANow(x) = &HFF
                                SlotsBNow(s) = &HFF
                            Next
                    End Select
                    ' Mode 2 also masks to 0 under &H81 and &H89, so the checks treat Tie exactly
                    ' like Drop, and the restored TU row is kept here as well.
                    CbwPortNow(port) = 2
                Case "TU-3 Drop"
                    Select Case port
                        Case 0
                            For s = 0 To 3
                                slot = (SlotsANow(s) And 12) / 4
                                x = SlotsANow(s) And 3
                                If slot = 2 Then SlotsBNow(x) = &HFF
                                SlotsANow(s) = &HFF
                            Next
                        Case 1
                            For s = 0 To 3
                                slot = (SlotsBNow(s) And 12) / 4
                                x = SlotsBNow(s) And 3
                                If slot = 1 Then SlotsANow(x) = &HFF
                                SlotsBNow(s) = &HFF
                            Next
                    End Select
                    ' Mode 1 masks to 1 under &H89, the case the checks label SPE, so this TU row
                    ' stops counting and syncDrop clears it below.
                    CbwPortNow(port) = 1
                    syncDrop = True
                Case "TU-3 Tie"
                    Select Case port
                        Case 0
                            For s = 0 To 3
                                slot = (SlotsANow(s) And 12) / 4
                                x = SlotsANow(s) And 3
                                If slot = 2 Then SlotsBNow(x) = &HFF
                                SlotsANow(s) = &HFF
                            Next
                        Case 1
                            For s = 0 To 3
                                slot = (SlotsBNow(s) And 12) / 4
                                x = SlotsBNow(s) And 3
                                If slot = 1 Then SlotsANow(x) = &HFF
                                SlotsBNow(s) = &HFF
                            Next
                    End Select
                    ' Mode 3 also masks to 1, so TU-3 Tie is handled as SPE too.
                    CbwPortNow(port) = 3
                    syncDrop = True
                Case "CBW-4"
                    ' CBW-4 keeps only bit 0 of the saved mode and adds &H28. Bit &H08 selects the
                    ' slot branch of the checks, and (&H28 And &H30) \ 16 = 2 gives 6 - 2 = 4
                    ' slots.
                    CbwPortNow(port) = (CbwPortVal(port) And 1) Or &H28
            End Select

            ' A CBW selection restores both slot arrays from the saved values, discarding any
            ' pending slot links. If saved bit 0 was set, the mode is &H29 and (mode And 9) = 9,
            ' so the TU row is dropped; with &H28 it is kept.
            If selected.StartsWith("CBW") Then                  'Copy validated value here!
                For s = 0 To 3
                    SlotsANow(s) = SlotsAVal(s)
                    SlotsBNow(s) = SlotsBVal(s)
                Next
                If (CbwPortNow(port) And 9) <> 8 Then
                    syncDrop = True 'Sync reports channels remining to another slot
                End If
            End If
            ' Drop step: every entry of TU row port + 1 ends as &HFF. A linked partner in rows 0
            ' to 2 is freed if it is itself a link; if it is not and t is 20, entry 20 of this row
            ' is freed at once. For example, TuNow(1, 5) = &HC3 gives partner row 2, index 3.
            If syncDrop Then
                For t = 0 To 20                 'erase drop channel
                    If (TuNow(port + 1, t) <> &HFF) And ((TuNow(port + 1, t) And &H80&) <> 0) Then
                        x = (TuNow(port + 1, t) And &H60&) / 32
                        y = TuNow(port + 1, t) And &H1F
                        If x < 3 Then   'x=3 for spe bits, x=2 for core tu-12
                            If (TuNow(x, y) <> &HFF) And ((TuNow(x, y) And &H80&) <> 0) Then
                                TuNow(x, y) = &HFF  'not supported tu-12, only 20*tu-3	
                            ElseIf t = 20 Then
                                TuNow(port + 1, 20) = &HFF      'spe bits, both tu-3 tied as one
                            End If
                        End If
                    End If
                    If TuNow(port + 1, t) <> &HFF Then TuNow(port + 1, t) = &HFF  'Dispose old core drops
                Next
            End If
            Redraw()
            ' Clears the text highlight the combo box leaves after a selection.
            item.Select(0, 0)
            ' Unlike in Slot_Click, the edited flag is recomputed here from checkForConfig, so it
            ' can fall back to False and suppress OnValueChange.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, "TSI.CbwModeChange")
        End Try
    End Sub

    ''' <summary>
    ''' True when TU tu of the given row is not &amp;HFF. Rows 1 and 2 qualify only while their CBW
    ''' port has bits 0 and 7 clear (modes 0 and 2); otherwise the result is False. The empty Case 0
    ''' falls through to the table test, and row 0 is always tested.
    ''' </summary>
    Private Function PortTuOccupied(port As Integer, tu As Integer) As Boolean
        If port > 0 Then
            Dim mode As Integer = CbwPortNow(port - 1) And &H81
            Select Case mode
                Case 0

                Case Else
                    Return False
            End Select
        End If
        If TuNow(port, tu) <> &HFF Then Return True
        Return False
    End Function


    ''' <summary>
    ''' Same mode gate as PortTuOccupied, then True at the first non-free entry among TUs 0 to 20.
    ''' </summary>
    Private Function PortAnyTusOccupied(port As Integer) As Boolean
        If port > 0 Then
            Dim mode As Integer = CbwPortNow(port - 1) And &H81
            Select Case mode
                Case 0

                Case Else
                    Return False
            End Select
        End If
        For t0=0 To 20
            If (TuNow(port, t0) <> &HFF) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Tries rows 0, 1 and 2 in order and stops at the first with any occupied TU.
    ''' </summary>
    Private Function AnyPortAnyTuOccupied() As Boolean
        For port=0 To 2
            If (PortAnyTusOccupied(port)) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' True only when tug is enabled in TugTypeNow and nothing holds it. No TU entry in a TU or SDH
    ''' row may carry it, and no SPE or SDH slot with bit &amp;H80 clear may carry it. tunum maps
    ''' each TU number to 100 * row + index of the entry holding tug, with -1 for none.
    ''' </summary>
    Private Function TuTugAllFree(tug As Integer) As Boolean 'available on any port

		Dim x As Integer, port As Integer, x0 As Integer, tu As Integer
		Dim tunum(21) As Integer


		' Tests the mask 2 ^ tug, for example &H04 for tug 2.
		If (TugTypeNow And (2 ^ tug)) = 0 Then Return False
		For tu=0 To 20
			tunum(tu) = -1
		Next

		' The mode code is CbwPortNow(row - 1) And &H89. By the code's own labels, 0 is TU, 1 is
		' SPE, and 8 and 9 are SDH. Row 0 is always code 0, and codes with &H80 set match no
		' branch, so a disabled port is skipped.
		For port=0 To 2
            If port>0 Then 
		        x0 = CbwPortNow(port-1) And &H89
            Else 
                x0 = 0
            End If

			Select Case x0
				Case 0, 1, 8, 9

				Case 128, 129
					x = -1
				Case 136, 137
					x = -1
				Case Else: 
			End Select
			If x0=0 'Tu Mode
				For tu=0 To 20		'find Tu number
					' A TU entry with bit &H80 clear holds 3 * number + tug in its low six bits.
					' For example, &H0B = 11 is tug 2, number 3, and at row 0 index 4 it stores
					' tunum(3) = 4. Free &HFF entries have bit &H80 set and are skipped.
					If ((TuNow(port, tu) And &H80) = 0) Then
						x = (TuNow(port, tu) And &H3F) Mod 3
						If tug = x Then
							x0 = (TuNow(port, tu) And &H3F) \ 3
							tunum(x0) = 100* port+tu    'Tu=x0, port=port (x=tug remaining bits)
						End If
					End If
				Next
			ElseIf x0=1 'Spe Mode
				' SPE uses only slot 0 of the port's side. A slot there with bit &H80 clear whose
				' low two bits equal tug means tug is taken.
				If port = 1 Then
                    If (SlotsANow(0) And &H80) = 0 Then
                        x = SlotsANow(0) And 3
                        If tug = x Then Return False
                    End If
                ElseIf port = 2 Then
                    If (SlotsBNow(0) And &H80) = 0 Then 
                        x = SlotsBNow(0) And 3
                        If tug = x Then Return False
                    End If
				End If
			ElseIf x0=8 'Sdh Mode
				' SDH code 8 counts TU entries like TU mode, then checks slots 1 up to the slot
				' count; slot 0 is left out.
				For tu=0 To 20		'find Tu number
					If ((TuNow(port, tu) And &H80) = 0) Then
						x = (TuNow(port, tu) And &H3F) Mod 3
						If tug = x Then
							x0 = (TuNow(port, tu) And &H3F) \ 3
							tunum(x0) = 100* port+tu    'Tu=x0, port=port (x=tug remaining bits)
						End If
					End If
				Next
				' This is the slot count. For example, &H28 gives 6 - 2 = 4 slots (0..3). &H08 would
				' give 6, but a port holds only the four slots 0..3, so the scan stops there.
				x = Math.Min(6 - (CbwPortNow(port-1) And &H30)\16, 4) 'cbw port card mode
				If port = 1 Then
					For s =1 To x - 1
                        If (SlotsANow(s) And &H80) = 0 Then 
                            x0 = SlotsANow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				ElseIf port = 2 Then
					For s =1 To x - 1
                        If (SlotsBNow(s) And &H80) = 0 Then 
                            x0 = SlotsBNow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				End If
			ElseIf x0=9 'Sdh Mode
				' SDH code 9 (bit 0 set) reads no TU entries and checks slots starting at slot 0.
				x = Math.Min(6 - (CbwPortNow(port-1) And &H30)\16, 4) 'cbw port card mode
				If port = 1 Then
					For s =0 To x - 1
                        If (SlotsANow(s) And &H80) = 0 Then 
                            x0 = SlotsANow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				ElseIf port = 2 Then
					For s =0 To x - 1
                        If (SlotsBNow(s) And &H80) = 0 Then 
                            x0 = SlotsBNow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				End If
			Else
				'stays check for next port
			End If
		Next

		' Any TU number recorded for tug means tug is not wholly free.
		For tu=0 To 20
			If tunum(tu) <> -1 Then Return False
		Next
        Return True
	End Function

	''' <summary>
	''' Runs the same scan and slot-conflict exits as TuTugAllFree. It succeeds when at least one TU
	''' number from 0 to 20 is still unheld by tug, so tug can take one more TU.
	''' </summary>
	Private Function TuTugAnyFree(tug As Integer) As Boolean 

		Dim x As Integer, port As Integer, x0 As Integer, tu As Integer
		Dim tunum(21) As Integer


		If (TugTypeNow And (2 ^ tug)) = 0 Then Return False
		For tu=0 To 20
			tunum(tu) = -1
		Next

		For port=0 To 2
			If port>0 Then 
		        ' 137 is &H89, the same mode mask as in TuTugAllFree.
		        x0 = CbwPortNow(port-1) And 137
            Else 
                x0 = 0
            End If

			Select Case x0
				Case 0, 1, 8, 9

				Case 128, 129, 136, 137
					x = -1
				Case Else: 
			End Select
			If x0=0 'Tu Mode
				For tu=0 To 20		'find Tu number
					If ((TuNow(port, tu) And &H80) = 0) Then
						x = (TuNow(port, tu) And &H3F) Mod 3
						If tug = x Then
							x0 = (TuNow(port, tu) And &H3F) \ 3
							tunum(x0) = 100* port+tu    'Tu=x0, port=port (x=tug remaining bits)
						End If
					End If
				Next
			ElseIf x0=1 'Spe Mode
				If port = 1 Then
					If (SlotsANow(0) And &H80) = 0 Then
                        x = SlotsANow(0) And 3
                        If tug = x Then Return False
                    End If
				ElseIf port = 2 Then
					If (SlotsBNow(0) And &H80) = 0 Then 
                        x = SlotsBNow(0) And 3
                        If tug = x Then Return False
                    End If
				End If
			ElseIf x0=8 'Sdh Mode
				For tu=0 To 20		'find Tu number
					If ((TuNow(port, tu) And &H80) = 0) Then
						x = (TuNow(port, tu) And &H3F) Mod 3
						If tug = x Then
							x0 = (TuNow(port, tu) And &H3F) \ 3
							tunum(x0) = 100* port+tu    'Tu=x0, port=port (x=tug remaining bits)
						End If
					End If
				Next
				x = Math.Min(6 - (CbwPortNow(port-1) And &H30)\16, 4) 'cbw port card mode
				If port = 1 Then
					For s =1 To x - 1
                        If (SlotsANow(s) And &H80) = 0 Then 
                            x0 = SlotsANow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				ElseIf port = 2 Then
					For s =1 To x - 1
                        If (SlotsBNow(s) And &H80) = 0 Then 
                            x0 = SlotsBNow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				End If
			ElseIf x0=9 Then 'Sdh Mode
				x = Math.Min(6 - (CbwPortNow(port-1) And &H30)\16, 4) 'cbw port card mode
				If port = 1 Then
					For s =0 To x - 1
                        If (SlotsANow(s) And &H80) = 0 Then 
                            x0 = SlotsANow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				ElseIf port = 2 Then
					For s =0 To x - 1
                        If (SlotsBNow(s) And &H80) = 0 Then 
                            x0 = SlotsBNow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				End If
			End If
		Next

		' Stops at the first TU number that has no holder.
		For tu=0 To 20
			If tunum(tu) = -1 Then Return True
		Next
        Return False

	End Function

	''' <summary>
	''' Tries tugs 0, 1 and 2 in order and returns True for the first that still has a free TU
	''' number.
	''' </summary>
	Private Function AnyTuTugAnyFree() As Boolean
		For tug=0 To 2
			If TuTugAnyFree(tug) Then Return True
		Next
        Return False
	End Function

	''' <summary>
	''' True if any of tugs 0 to 2 is entirely unused.
	''' </summary>
	Private Function AnyTuTugAllFree() As Boolean
		For tug=0 To 2
			If TuTugAllFree(tug) Then Return True
		Next
		Return False
	End Function

    ''' <summary>
    ''' True when the row is in TU mode (row 0, or a CBW port with bits 0 and 7 clear) and all 21
    ''' entries are &amp;HFF.
    ''' </summary>
    Private Function TuPortAllFree(port As Integer) As Boolean
        If port > 0 Then
            Dim mode As Integer = CbwPortNow(port - 1) And &H81
            Select Case mode
                Case 0

                Case Else
                    Return False
            End Select
        End If
        For t0=0 To 20
            If (TuNow(port, t0) <> &HFF) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Same gate as TuPortAllFree, but True as soon as one entry is &amp;HFF.
    ''' </summary>
    Private Function TuPortAnyFree(port As Integer) As Boolean
        If port > 0 Then
            Dim mode As Integer = CbwPortNow(port - 1) And &H81
            Select Case mode
                Case 0

                Case Else
                    Return False
            End Select
        End If
        For t0=0 To 20
            If (TuNow(port, t0) = &HFF) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' True when some row other than port has a free TU, trying rows 0, 1 and 2 in that order.
    ''' </summary>
    Private Function OtherTuPortAnyFree(port As Integer) As Boolean
        If port <> 0 AndAlso TuPortAnyFree(0) Then Return True
        If port <> 1 AndAlso TuPortAnyFree(1) Then Return True
        If port <> 2 AndAlso TuPortAnyFree(2) Then Return True
        Return False
    End Function

    ''' <summary>
    ''' True when some row other than port is wholly free.
    ''' </summary>
    Private Function OtherTuportAllFree(port As Integer) As Boolean
        If port <> 0 AndAlso TuPortAllFree(0) Then Return True
        If port <> 1 AndAlso TuPortAllFree(1) Then Return True
        If port <> 2 AndAlso TuPortAllFree(2) Then Return True
        Return False
    End Function

	''' <summary>
	''' Runs the same scan as TuTugAllFree and reports whether TU number tu is unheld by tug. If tug
	''' is missing from TugTypeNow, or an SPE or SDH slot uses it, the result is False whatever tu
	''' is. tu indexes tunum, so it must lie from 0 to 21.
	''' </summary>
	Private Function TuTugTuFree(tug As Integer, tu As Integer) As Boolean

		Dim x As Integer, port As Integer, x0 As Integer
		Dim tunum(21) As Integer


		If (TugTypeNow And (2 ^ tug)) = 0 Then Return False
		For tu0=0 To 20
			tunum(tu0) = -1
		Next

		For port=0 To 2
			If port>0 Then 
		        x0 = CbwPortNow(port-1) And 137
            Else 
                x0 = 0
            End If

			Select Case x0
				Case 0, 1, 8, 9
            
				Case 128, 129, 136, 137
					x = -1
				Case Else: 
			End Select
			If x0=0 'Tu Mode
				For tu0=0 To 20		'find Tu number
					If ((TuNow(port, tu0) And &H80) = 0) Then
						x = (TuNow(port, tu0) And &H3F) Mod 3
						If tug = x Then
							x0 = (TuNow(port, tu0) And &H3F) \ 3
							tunum(x0) = 100* port+tu0    'Tu=x0, port=port (x=tug remaining bits)
						End If
					End If
				Next

			ElseIf x0=1 'Spe Mode
				If port = 1 Then
					If (SlotsANow(0) And &H80) = 0 Then
                        x = SlotsANow(0) And 3
					    If tug = x Then Return False
                    End If
				ElseIf port = 2 Then
					If (SlotsBNow(0) And &H80) = 0 Then
                        x = SlotsBNow(0) And 3
					    If tug = x Then Return False
                    End If
				End If
			ElseIf x0=8 Then 'Sdh Mode
				For tu0=0 To 20		'find Tu number
					If ((TuNow(port, tu0) And &H80) = 0) Then
						x = (TuNow(port, tu0) And &H3F) Mod 3
						If tug = x Then
							x0 = (TuNow(port, tu0) And &H3F) \ 3
							tunum(x0) = 100* port+tu0    'Tu=x0, port=port (x=tug remaining bits)
						End If
					End If
				Next
				x = Math.Min(6 - (CbwPortNow(port-1) And &H30)\16, 4) 'cbw port card mode
				If port = 1 Then
					For s =1 To x - 1
                        If (SlotsANow(s) And &H80) = 0 Then 
                            x0 = SlotsANow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				ElseIf port = 2 Then
					For s =1 To x - 1
                        If (SlotsBNow(s) And &H80) = 0 Then 
                            x0 = SlotsBNow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				End If
			ElseIf x0=9 Then 'Sdh Mode
				x = Math.Min(6 - (CbwPortNow(port-1) And &H30)\16, 4) 'cbw port card mode
				If port = 1 Then
					For s =0 To x - 1
                        If (SlotsANow(s) And &H80) = 0 Then 
                            x0 = SlotsANow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				ElseIf port = 2 Then
					For s =0 To x - 1
                        If (SlotsBNow(s) And &H80) = 0 Then 
                            x0 = SlotsBNow(s) And 3
						    If tug = x0 Then Return False   'not available in use
                        End If
					Next	
				End If
			End If
		Next

		Return (tunum(tu) = -1)
End Function

    ''' <summary>
    ''' True when entry tu of the row is &amp;HFF and the row is in TU mode (row 0, or a CBW port
    ''' with bits 0 and 7 clear).
    ''' </summary>
    Private Function TuPortTuFree(Port As Integer, tu As Integer) As Boolean
        If Port > 0 Then
            Dim x As Integer = CbwPortNow(Port - 1) And &H81
            Select Case x
                Case 0

                Case Else
                    Return False
            End Select
        End If
        If (TuNow(Port, tu) = &HFF) Then Return True
        Return False
    End Function
''' <summary>
''' Only rows 1 and 2 whose CBW port gives And 9 = 1 (bit 0 set, bit 3 clear) qualify. Slot 0 of
''' that port's side, A for row 1 and B for row 2, then decides.
''' </summary>
Private Function SpePortOccupied(port As Integer) As Boolean
	If port = 0 then Return False
	If (CbwPortNow(port - 1) And &H9) <> 1 Then Return False
    Dim c As Boolean
	Select case port
		Case 1
			Return (SlotsANow(0) <> &HFF)
		Case 2
			return (SlotsBNow(0) <> &HFF)
		Case Else
			' c is never assigned, so any other row gives its default False.
			return c
	End Select
End Function

''' <summary>
''' SPE counterpart of TuTugAllFree. It needs bit tug of TugTypeNow clear, and tug's TU entries
''' count only for TU numbers 1 and up, stored at tunum(number - 1). For example, &amp;H03 is tug 0,
''' number 1, recorded at tunum(0); &amp;H00 is tug 0, number 0, and is ignored.
''' </summary>
private Function SpeStsFree(tug As Integer) As Boolean

	Dim x As Integer, x0 As Integer, port As Integer, tu As Integer
	Dim tunum(21) As Integer
	

	For tu=0 To 20
		tunum(tu) = -1
	Next
	' This gate is the opposite of the TU checks: an enabled tug bit makes the SPE form
	' unavailable.
	If (TugTypeNow And (2 ^ tug)) <> 0 Then Return False
	For port=0 To 2
		If port=0 then
			x0 =  0
		Else
			x0 = CbwPortNow(port - 1) And &H89
		End If
		Select Case x0
			Case 0, 1, 8, 9	'do nothing, 	
			Case 128, 129, 136, 137
				x = -1
			Case Else
		End Select
 		If x0 = 0 Then 'CbwModeNoMode
			For tu = 0 To 20
				If ((TuNow(port, tu) And &H80) = 0) Then
					x = (TuNow(port, tu) And &H3F) Mod 3
					If tug = x Then
						x0 = (TuNow(port, tu) And &H3F) \ 3
						If x0 > 0 Then tunum(x0 - 1) = 100* port+tu    'Tu=x0-1, port=port 
					End If
				End If
			Next
		ElseIf x0 = 1 Then 'CbwModeSpe
			If port = 1 then 
                If (SlotsANow(0) And &H80) = 0 Then
				    x= SlotsANow(0) And 3
				    If tug = x Then Return False
                End If
			ElseIf port= 2 Then
                If (SlotsBNow(0) And &H80) = 0 Then 
                    x = SlotsBNow(0) And 3
				    If tug = x Then Return False
                End If
			End If
		ElseIf x0 = 8 Then 'CbwModeSdh
			For tu = 0 To 20
				If ((TuNow(port, tu) And &H80) = 0) Then
					x = (TuNow(port, tu) And &H3F) Mod 3
					If tug = x Then
						x0 = (TuNow(port, tu) And &H3F) \ 3
						If x0 > 0 Then tunum(x0 - 1) = 100* port+tu    'Tu=x0-1, port=port 
					End If
				End If
			Next
			' Same slot-count rule as the TU checks. For example, &H18 gives 6 - 1 = 5, which is
			' capped to 4.
			x = Math.Min(6 - ((CbwPortNow(port - 1) And &H30) \ &H10), 4) 'Card mode figure	
			If port = 1 Then
				For s = 1 To x - 1
					If (SlotsANow(s) And &H80) = 0 Then 
                        x0 = SlotsANow(s) And 3
					    If tug = x0 Then Return False
                    End If
				Next
			ElseIf port = 2 Then
				For s = 1 To x - 1
                    If (SlotsBNow(s) And &H80) = 0 Then 
                        x0 = SlotsBNow(s) And 3
					    If tug = x0 Then Return False
                    End If
				Next
			End If
		ElseIf x0 = 9 Then 'CbwModeSdh
			x = Math.Min(6 - ((CbwPortNow(port - 1) And &H30) \ &H10), 4) 'Card mode figure
			If port = 1 Then
				For s = 0 To x - 1
					If (SlotsANow(s) And &H80) = 0 Then 
                        x0 = SlotsANow(s) And 3
					    If tug = x0 Then Return False
                    End If
				Next
			ElseIf port = 2 Then
				For s = 0 To x - 1
					If (SlotsBNow(s) And &H80) = 0 Then 
                        x0 = SlotsBNow(s) And 3
					    If tug = x0 Then Return False
                    End If
				Next
			End If
		End If
	Next
	' Any TU number from 1 up held by tug makes the SPE form unavailable.
	For tu = 0 To 20
		If tunum(tu) <> -1 Then Return False
	Next
	Return True
End Function

''' <summary>
''' True if any of tugs 0 to 2 passes SpeStsFree.
''' </summary>
private Function AnySpeStsFree() As Boolean
	For tug = 0 to 2
		If SpeStsFree(tug) then Return True
	Next
	Return false
End Function

''' <summary>
''' Same gate as SpePortOccupied; True when slot 0 on the port's side is &amp;HFF. b is never
''' assigned, so any other row gives False.
''' </summary>
private Function SpePortFree(port As Integer) As Boolean

	If port = 0 then Return False
	If (CbwPortNow(port - 1) And &H9) <> 1 Then Return False
    Dim b As Boolean
	Select case port
		Case 1
            Return (SlotsANow(0) = &HFF) 
		Case 2
			Return (SlotsBNow(0) = &HFF) 
		Case Else
			Return b
	End Select
End Function

''' <summary>
''' Looks at the other CBW port: row 2 asks about row 1 (CbwPortNow(0), side A), and row 1 asks
''' about row 2. Code 1 defers to SpePortFree, and codes 8 and 9 defer to CbwAnySlotFree. Any other
''' code, or row 0, gives False.
''' </summary>
private Function otherSpePortFree(port As Integer) As Boolean
	If Port = 2 Then
		Select case (CbwPortNow(0) And &H9)
			Case 1
				Return SpePortFree(1)
			Case 8, 9
				Return CbwAnySlotFree(1)
          End Select
    ElseIf port = 1 Then
        Select case (CbwPortNow(1) And &H9)
			Case 1
				Return SpePortFree(2)
			Case 8, 9
				Return CbwAnySlotFree(2)
		End Select
	End If
	Return False
End Function

''' <summary>
''' True when the row's CBW port has bit &amp;H08 set and one of its first x slots is &amp;HFF, with
''' x from the same slot-count rule. Slot 0 counts only while bit 0 is set; for example, &amp;H28
''' scans slots 1 to 3 and &amp;H29 scans slots 0 to 3.
''' </summary>
Private Function CbwAnySlotFree(port As Integer) As Boolean
    If port = 0 Then Return False
    If (CbwPortNow(port - 1) And &H8) = 0 Then Return False
	
    Dim s As Integer
	Dim x As Integer = Math.Min(6 - (CbwPortNow(port - 1) And &H30) \ &H10, 4)
	For s = 0 To x - 1
		If (CbwPortNow(port - 1) And &H1) = 1 Or s>0 Then
			Select Case port
				Case 1
					If SlotsANow(s) = &HFF Then Return True
				Case 2
					If SlotsBNow(s) = &HFF Then Return True
			End Select
		End If
	Next
    Return False
End Function

End Class
