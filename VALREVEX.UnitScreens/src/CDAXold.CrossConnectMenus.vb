' Builds and handles the right-click menus of the cross-connect grid, where each column is a
' valrevexCrossConnectOld held in xConnectCols. When a menu pops up, its handler finds the column
' it was opened on through the context menu's SourceControl.Parent and builds any cloned sub-items
' the first time. It then enables or labels each entry from the ports' channel, slot and mode
' state. Click handlers go back to that same column and call its Assign/Unassign methods, clearing
' the far ends of hairpin and PTM links first.
Imports VALREVEX.VALREVEXDefs

Partial Public Class CDAXold
	Inherits UnitBaseControl

	''' <summary>
	''' Runs each time the port context menu opens, so every label and enabled flag is rebuilt from
	''' the clicked column's current state. ClickedRow is 1-based, so the channel object is fetched
	''' at ClickedRow - 1. The port letter is Chr(83 - column index), so each step right in the
	''' column index gives the next lower character code.
	''' </summary>
	Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPort.Popup
		Try
			Dim xconn As valrevexCrossConnectOld
               xconn = CType(cmPort.SourceControl.Parent, valrevexCrossConnectOld)
               Dim PortLabel As String = "Port " & Chr(83 - xconn.valrevexDpArrayIndex)
               Dim chLabel As String = "Ch " & xconn.ClickedRow.ToString()
			Dim pChan As PortChannel
			pChan = xconn.Port.Channel(xconn.ClickedRow - 1)
			Dim NotAssignable As Boolean
			' Whole-port connect and hairpin are allowed only while the port State is None; the
			' single-channel items below stay enabled whatever the state.
			NotAssignable = Not (xconn.Port.State = DropPortState.None)

			ClearCh.Text = "Clear " & PortLabel & ", " & chLabel
			ClearCh.Enabled = True

			ConnectCh.Text = "Connect " & PortLabel & ", " & chLabel & " to"
			ConnectCh.Enabled = True

			HpCh.Text = "Hairpin " & PortLabel & ", " & chLabel & " to"
			HpCh.Enabled = True

			ClearPort.Text = "Clear " & PortLabel
			ClearPort.Enabled = True

			ConnectPort.Text = "Connect " & PortLabel & " to"
			ConnectPort.Enabled = Not NotAssignable

			HpPort.Text = "Hairpin " & PortLabel & " to"
			HpPort.Enabled = Not NotAssignable

			SetToNMS.Text = "Set " & PortLabel & ", " & chLabel & " to NMS"
			SetToNMS.Enabled = xconn.PdhMode

			SetToCleared.Text = "Set " & PortLabel & ", " & chLabel & " as " & Chr(&HAB) & "Clear" & Chr(&HBB) & " Channel"
               ' "Clear" data mode can be set only in PDH mode on an assigned hairpin or JifPort
               ' channel that is not carrying PRBS.
               SetToCleared.Enabled = xconn.PdhMode And pChan.Assigned And (pChan.Mode = PortChannelMode.Hairpin Or pChan.Mode = PortChannelMode.JifPort) And pChan.PrbsMode = ChannelPrbsMode.NonPrbs
			SetToCleared.Checked = pChan.DMode = ChannelDataMode.Clear

			SetAllToCleared.Text = "Set " & PortLabel & " Channels as " & Chr(&HAB) & "Clear" & Chr(&HBB)
               ' Enabled while at least one channel is still not cleared; for example 24 channels
               ' with 24 cleared disables it.
               SetAllToCleared.Enabled = xconn.PdhMode And Not xconn.Port.NumberOfChannels = xconn.Port.ClearedChanCount

			ResetAllCleared.Text = "Reset " & PortLabel & " Channels from " & Chr(&HAB) & "Clear" & Chr(&HBB)
               ResetAllCleared.Enabled = xconn.PdhMode And xconn.Port.ClearedChanCount > 0

			SetToPRBS.Text = "Set " & PortLabel & ", " & chLabel & " as PRBS Channel"
               SetToPRBS.Enabled = xconn.PdhMode And Not pChan.Mode = PortChannelMode.HairPin
			SetToPRBS.Checked = pChan.PrbsMode = ChannelPrbsMode.Prbs

			SetAllToPRBS.Text = "Set " & PortLabel & " Channels as PRBS Channels"
               SetAllToPRBS.Enabled = xconn.PdhMode

			ResetAllPRBS.Text = "Reset " & PortLabel & " Channels from PRBS Channels"
               ResetAllPRBS.Enabled = xconn.PdhMode

               ClearTable.Enabled = True
               ' The PTM entries exist only for the column whose port number is 0; for any other
               ' column they are hidden, not just disabled.
               If xconn.Port.PortNumber = 0 Then
                   HpPtmChA.Visible = True
                   HpPtmChB.Visible = True

                   ' PTM ends use columns 2 and 3 (ports Q and P in the labels). Each end is
                   ' offered only when that column runs in T1 mode and its port is in state None
                   ' or Some.
                   EndPtmPortQChA.Enabled = xConnectCols(2).SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.T1 And (xConnectCols(2).Port.State = DropPortState.None Or xConnectCols(2).Port.State = DropPortState.Some)
                   EndPtmPortPChA.Enabled = xConnectCols(3).SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.T1 And (xConnectCols(3).Port.State = DropPortState.None Or xConnectCols(3).Port.State = DropPortState.Some)

                   ' A PTM site needs both ends at once. The B set copies every A flag, so the two
                   ' groups are always enabled together.
                   PtmSiteChA.Enabled = EndPtmPortQChA.Enabled And EndPtmPortPChA.Enabled
                   EndPtmPortQChB.Enabled = EndPtmPortQChA.Enabled
                   EndPtmPortPChB.Enabled = EndPtmPortPChA.Enabled
                   PtmSiteChB.Enabled = PtmSiteChA.Enabled

                   ' Hairpin-to-PTM needs the clicked column itself in T1 mode and at least one
                   ' PTM target available.
                   HpPtmChA.Enabled = xconn.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.T1 And (EndPtmPortQChA.Enabled Or EndPtmPortPChA.Enabled Or PtmSiteChA.Enabled)
                   HpPtmChB.Enabled = HpPtmChA.Enabled
               Else
                   HpPtmChA.Visible = False
                   HpPtmChB.Visible = False
               End If
           Catch ex As Exception
               TransferError(ex, Name & ".cmPort_Popup")
           End Try
	End Sub

	''' <summary>
	''' Returns True only when every channel is assigned and none is in Signaling data mode. A port
	''' with zero channels gives True, and any exception gives False.
	''' </summary>
	Private Function CheckPortDataMode(ByVal port As DropPort) As Boolean
		Try
               Dim chan As Int32
               Dim pChan As PortChannel
               For chan = 0 To port.NumberOfChannels - 1
                   pChan = port.Channel(chan)
                   If pChan.DMode = ChannelDataMode.Signaling OrElse pChan.Assigned = False Then
                       Return False
                   End If
               Next

			Return True
		Catch
			Return False
		End Try
	End Function

	''' <summary>
	''' On the first popup it attaches ConnectCh_Click to the channel items of entry 0 and then adds
	''' six clones of vc1, giving seven slot entries, indexes 0 to 6. The clones are made after the
	''' handler is attached.
	''' </summary>
	Private Sub ConnectCh_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectCh.Popup
		Try
			If Me.ConnectCh.MenuItems.Count <= 1 Then
				Dim mi As MenuItem
				For Each mi In Me.ConnectCh.MenuItems(0).MenuItems
					AddHandler mi.Click, AddressOf Me.ConnectCh_Click
				Next
				Dim port As Int32
				For port = 0 To 6
					If port > 0 Then
						Me.ConnectCh.MenuItems.Add(vc1.CloneMenu)
					End If
				Next
			End If

			' SetAvailableSlots sets the enabled state first. The loop below then rewrites every
			' slot label, replacing any text it set.
			SetAvailableSlots(ConnectCh)
			Dim slot As Int32
			For slot = 0 To 6
				ConnectCh.MenuItems(slot).Text = "Slot " & CStr(slot + 1)
				Dim mnu As MenuItem
				' Only an enabled slot with a positive VT count shows the number; for example
				' index 2 with m_AssignedVts(2) = 4 reads "Slot 3 (" & CurrentVtOrTuLabel & "4)".
				' Every other slot gets the label with empty digits.
				If ConnectCh.MenuItems(slot).Enabled AndAlso m_AssignedVts(slot) > 0 Then
					mnu = ConnectCh.MenuItems(slot)
					mnu.Text &= " (" & CurrentVtOrTuLabel & CStr(m_AssignedVts(slot)) & ")"
				Else
					mnu = ConnectCh.MenuItems(slot)
					mnu.Text = mnu.Text & " (" & CurrentVtOrTuLabel & ")"
				End If
			Next
		Catch ex As Exception
			TransferError(ex, Name & ".ConnectCh_Popup")
		End Try
	End Sub

	Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Popup
		Try
			SetAvailableSlots(ConnectPort)
		Catch ex As Exception
			TransferError(ex, Name & ".ConnectPort_Popup")
		End Try
	End Sub

	Private Sub HpCh_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpCh.Popup
		Try
			' The first popup wires HpCh_Click onto the channel items of entry 0 and adds three
			' clones of hp1 for columns 1 to 3. Each clone is named with the same Chr(83 - col)
			' letter as the port label, so entry index equals the xConnectCols index that
			' SetAvailablePorts uses.
			If Me.HpCh.MenuItems.Count <= 1 Then
				Dim mi As MenuItem
				For Each mi In Me.HpCh.MenuItems(0).MenuItems
					AddHandler mi.Click, AddressOf Me.HpCh_Click
				Next
				Dim col As Int32
				Dim i As Int32
				For col = 1 To 3
                       i = HpCh.MenuItems.Add(hp1.CloneMenu)
                       HpCh.MenuItems(i).Text = "Port-" & Chr(83 - col)
				Next
			End If

			' True makes the target check go down to single channels; HpPort passes False for
			' whole-port targets.
			SetAvailablePorts(HpCh, True)
		Catch ex As Exception
			TransferError(ex, Name & ".HpCh_Popup")
		End Try
	End Sub
	Private Sub HpPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpPort.Popup
		Try
			SetAvailablePorts(HpPort, False)
		Catch ex As Exception
			TransferError(ex, Name & ".HpPort_Popup")
		End Try
	End Sub

	''' <summary>
	''' Entry col in the menu stands for xConnectCols(col). A target is disabled when it is the
	''' clicked column itself, when its mode is None or BITS, or when GetHairPinMode says
	''' NotAllowed. The first matching test in that order decides.
	''' </summary>
	Private Sub SetAvailablePorts(ByVal menu As MenuItem, ByVal CheckChannels As Boolean)
		Try
               Dim xcon As valrevexCrossConnectOld
               xcon = CType(menu.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
               Dim col As Int32
               For col = 0 To xConnectCols.Length - 1
                   If xcon.valrevexDpArrayIndex = col Then
                       menu.MenuItems(col).Enabled = False
                   ElseIf xConnectCols(col).SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.None Then
                       menu.MenuItems(col).Enabled = False
                   ElseIf xConnectCols(col).SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.BITS Then
                       menu.MenuItems(col).Enabled = False
                   ElseIf GetHairPinMode(xcon, xConnectCols(col)) = HairPinMode.NotAllowed Then
                       menu.MenuItems(col).Enabled = False
                   ElseIf Not CheckChannels Then
                       ' A whole port can be hairpinned only onto a port that has no channels
                       ' assigned (state None).
                       menu.MenuItems(col).Enabled = xConnectCols(col).Port.State = DropPortState.None
                   Else
                       ' In channel mode a target port is refused only when Disabled. Its channel
                       ' sub-items are then enabled one by one, each only while that channel is
                       ' unassigned.
                       menu.MenuItems(col).Enabled = Not (xConnectCols(col).Port.State = DropPortState.Disabled)
                       If menu.MenuItems(col).Enabled Then
                           Dim chan As Int32
                           For chan = 0 To menu.MenuItems(col).MenuItems.Count - 1
                               menu.MenuItems(col).MenuItems(chan).Enabled = Not xConnectCols(col).Port.Channel(chan).Assigned
                           Next
                           ' Entries from NumOfRowsT1 upward are shown only when the menu lists no
                           ' more channels than the target port has. Otherwise all of those
                           ' trailing entries are hidden together.
                           Dim visible As Boolean = menu.MenuItems(col).MenuItems.Count <= xConnectCols(col).Port.NumberOfChannels
                           For chan = NumOfRowsT1 To menu.MenuItems(col).MenuItems.Count - 1
                               menu.MenuItems(col).MenuItems(chan).Visible = visible
                           Next
                       End If
                   End If
               Next


		Catch ex As Exception
			TransferError(ex, Name & ".SetAvailablePorts")
		End Try
	End Sub

	''' <summary>
	''' Slot entries follow m_AssignedSlots, and slot numbers passed to the port are 1-based (slot +
	''' 1). A slot entry without sub-items is disabled as soon as any column's port already uses
	''' that slot. A slot entry with sub-items is checked channel by channel instead.
	''' </summary>
	Private Sub SetAvailableSlots(ByVal menu As Menu)
           Try
               Dim slot As Int32
               Dim mi As System.Windows.Forms.MenuItem
               For slot = 0 To m_AssignedSlots.GetUpperBound(0)
                   mi = menu.MenuItems(slot)
                   mi.Enabled = m_AssignedSlots(slot)
                   If mi.Enabled Then
                       Dim isParent As Boolean = mi.IsParent
                       ' One buse array of NumOfRowsT1 flags is passed to every column's
                       ' ChannelsUsedForSlot call. After the loop, its contents decide which
                       ' channel sub-items stay enabled.
                       Dim buse(NumOfRowsT1 - 1) As Boolean
                       Dim xCon As valrevexCrossConnectOld
                       For Each xCon In xConnectCols
                           If isParent = False Then
                               If xCon.Port.SlotUsed(slot + 1) Then
                                   mi.Text = "Slot " & CStr(slot + 1)
                                   mi.Enabled = False
                                   Exit For
                               Else
                                   mi.Text = "Slot " & CStr(slot + 1) & " (" & CurrentVtOrTuLabel
                                   If m_AssignedVts(slot) > 0 Then
                                       mi.Text &= CStr(m_AssignedVts(slot)) & ")"
                                   Else
                                       mi.Text &= ")"
                                   End If
                               End If
                           Else
                               Dim res As SetResult = xCon.Port.ChannelsUsedForSlot(slot + 1, buse)
                               ' If any column reports the whole slot used, all of its channel
                               ' sub-items are disabled. Clearing isParent then skips the
                               ' per-channel pass below, though the slot entry itself stays
                               ' enabled.
                               If res = SetResult.All Then
                                   Dim mmi As MenuItem
                                   For Each mmi In mi.MenuItems
                                       mmi.Enabled = False
                                   Next
                                   isParent = False
                                   Exit For
                               End If
                           End If
                       Next
                       If isParent Then
                           Dim chan As Int32
                           ' Assumes the slot entry has at least NumOfRowsT1 channel sub-items,
                           ' one per flag in buse.
                           For chan = 0 To buse.GetUpperBound(0)
                               mi.MenuItems(chan).Enabled = Not buse(chan)
                           Next
                       End If
                   Else
                       mi.Text = "Slot " & CStr(slot + 1)
                   End If
               Next

           Catch ex As Exception
               TransferError(ex, Name & ".SetAvailableSlots")
           End Try
       End Sub

	Private Sub PtmSiteChA_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PtmSiteChA.Popup
		Try
			' Only the first popup builds the list, since later popups find more than one item
			' already there.
			If Me.PtmSiteChA.MenuItems.Count <= 1 Then
				Dim i As Int32
				' Builds 24 channel entries: the original item plus 23 clones. The original
				' gets the Click handler, and each clone carries it over, only on the first build.
				For i = 0 To 23
					If i > 0 Then
						Me.PtmSiteChA.MenuItems.Add(PtmSiteChACh1.CloneMenu)
					End If
					If i = 0 Then AddHandler PtmSiteChA.MenuItems(i).Click, AddressOf PtmSiteChACh_Click
					PtmSiteChA.MenuItems(i).Text = "Ports Q&&P, Ch " & CStr(i + 1)
				Next
			End If

			' A PTM site channel needs the same channel free on both column 2 and column 3.
			SetAvailableChansFor2Ports(PtmSiteChA, 2, 3)
		Catch ex As Exception
			TransferError(ex, Name & ".PtmSiteChA_Popup")
		End Try
	End Sub

	Private Sub PtmSiteChB_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PtmSiteChB.Popup
		Try
			If Me.PtmSiteChB.MenuItems.Count <= 1 Then
				Dim i As Int32
				For i = 0 To 23
					If i > 0 Then
						Me.PtmSiteChB.MenuItems.Add(PtmSiteChBCh1.CloneMenu)
					End If
					If i = 0 Then AddHandler PtmSiteChB.MenuItems(i).Click, AddressOf PtmSiteChBCh_Click
					PtmSiteChB.MenuItems(i).Text = "Ports Q&&P, Ch " & CStr(i + 1)
				Next
			End If

			SetAvailableChansFor2Ports(PtmSiteChB, 2, 3)
		Catch ex As Exception
			TransferError(ex, Name & ".PtmSiteChB_Popup")
		End Try
	End Sub

	''' <summary>
	''' Sub-item index is taken as the channel index on both ports. An entry is enabled only when
	''' that channel is unassigned on both. Nothing changes while the parent entry is disabled, so
	''' the gating done in cmPort_Popup holds.
	''' </summary>
	Private Sub SetAvailableChansFor2Ports(ByVal menu As MenuItem, ByVal portNum1 As Int32, ByVal portNum2 As Int32)
		Try
			If menu.Enabled Then
				Dim chan As Int32
				For chan = 0 To menu.MenuItems.Count - 1
                       menu.MenuItems(chan).Enabled = Not (xConnectCols(portNum1).Port.Channel(chan).Assigned Or xConnectCols(portNum2).Port.Channel(chan).Assigned)
				Next
			End If
		Catch ex As Exception
			TransferError(ex, Name & ".SetAvailableChans")
		End Try
	End Sub
	''' <summary>
	''' Single-port form of the check above: entry chan is enabled only while channel chan of
	''' xConnectCols(portNum) is unassigned.
	''' </summary>
	Private Sub SetAvailableChans(ByVal menu As MenuItem, ByVal portNum As Int32)
		Try
			If menu.Enabled Then
				Dim chan As Int32
				For chan = 0 To menu.MenuItems.Count - 1
                       menu.MenuItems(chan).Enabled = Not xConnectCols(portNum).Port.Channel(chan).Assigned
				Next
			End If
		Catch ex As Exception
			TransferError(ex, Name & ".SetAvailableChans")
		End Try
       End Sub
       Private Sub EndPtmPortQChA_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortQChA.Popup
           Try
               ' Builds 24 "Port Q" channel entries, attaching the click handler to each entry as
               ' it is added, and then limits them to channels free on column 2.
               If Me.EndPtmPortQChA.MenuItems.Count <= 1 Then
                   Dim i As Int32
                   For i = 0 To 23
                       If i > 0 Then
                           Me.EndPtmPortQChA.MenuItems.Add(PortQChACh1.CloneMenu)
                       End If
                       AddHandler EndPtmPortQChA.MenuItems(i).Click, AddressOf PortQChACh_Click
                       EndPtmPortQChA.MenuItems(i).Text = "Port Q, Ch " & CStr(i + 1)
                   Next
               End If

               SetAvailableChans(EndPtmPortQChA, 2)
           Catch ex As Exception
               TransferError(ex, Name & ".EndPtmPortQChA_Popup")
           End Try
       End Sub
       Private Sub EndPtmPortQChB_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortQChB.Popup
           Try
               ' B-set copy of the Port Q list, with its own click handler, checked against the
               ' same column 2.
               If Me.EndPtmPortQChB.MenuItems.Count <= 1 Then
                   Dim i As Int32
                   For i = 0 To 23
                       If i > 0 Then
                           Me.EndPtmPortQChB.MenuItems.Add(PortQChBCh1.CloneMenu)
                       End If
                       AddHandler EndPtmPortQChB.MenuItems(i).Click, AddressOf PortQChBCh_Click
                       EndPtmPortQChB.MenuItems(i).Text = "Port Q, Ch " & CStr(i + 1)
                   Next
               End If

               SetAvailableChans(EndPtmPortQChB, 2)
           Catch ex As Exception
               TransferError(ex, Name & ".EndPtmPortQChB_Popup")
           End Try
       End Sub
       Private Sub EndPtmPortPChA_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortPChA.Popup
           Try
               ' Port P entries are checked against column 3, matching the column used for
               ' EndPtmPortPChA.Enabled in cmPort_Popup.
               If Me.EndPtmPortPChA.MenuItems.Count <= 1 Then
                   Dim i As Int32
                   For i = 0 To 23
                       If i > 0 Then
                           Me.EndPtmPortPChA.MenuItems.Add(PortPChACh1.CloneMenu)
                       End If
                       AddHandler EndPtmPortPChA.MenuItems(i).Click, AddressOf PortPChACh_Click
                       EndPtmPortPChA.MenuItems(i).Text = "Port P, Ch " & CStr(i + 1)
                   Next
               End If

               SetAvailableChans(EndPtmPortPChA, 3)
           Catch ex As Exception
               TransferError(ex, Name & ".EndPtmPortPChA_Popup")
           End Try
       End Sub
       Private Sub EndPtmPortPChB_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortPChB.Popup
           Try
               ' B-set copy of the Port P list, checked against column 3.
               If Me.EndPtmPortPChB.MenuItems.Count <= 1 Then
                   Dim i As Int32
                   For i = 0 To 23
                       If i > 0 Then
                           Me.EndPtmPortPChB.MenuItems.Add(PortPChBCh1.CloneMenu)
                       End If
                       AddHandler EndPtmPortPChB.MenuItems(i).Click, AddressOf PortPChBCh_Click
                       EndPtmPortPChB.MenuItems(i).Text = "Port P, Ch " & CStr(i + 1)
                   Next
               End If

               SetAvailableChans(EndPtmPortPChB, 3)
           Catch ex As Exception
               TransferError(ex, Name & ".EndPtmPortPChB_Popup")
           End Try
       End Sub

       ''' <summary>
       ''' Clears the slot assignment on whichever column the menu was opened over.
       ''' </summary>
       Private Sub BulkClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bulkslotClear.Click
           Try
               Dim xcon As valrevexCrossConnectOld
               xcon = CType(bulkslotClear.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
               xcon.UnassignSlot()
           Catch ex As Exception
               TransferError(ex, Name & ".BulkClear_Click")
           End Try
       End Sub


       Private Sub ClearCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearCh.Click
           Try
               Dim xcon As valrevexCrossConnectOld
               xcon = CType(ClearCh.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
               ' ClickedRow is 1-based while channel indexes are 0-based.
               Dim chan As Int32 = xcon.ClickedRow - 1
               Dim PortChan As PortChannel = xcon.Port.Channel(chan)
               ' Runs before UnassignChannel, so the link fields are read from the channel before
               ' it is cleared.
               ClearHairpinnedChannel(PortChan, xcon.Port.PortNumber)

               xcon.UnassignChannel(chan)
           Catch ex As Exception
               TransferError(ex, Name & ".ClearCh_Click")
           End Try
       End Sub
       Private Sub ClearPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearPort.Click
           Try
               Dim xcon As valrevexCrossConnectOld
               ' Uses ClearCh's context menu to find the column. This works because ClearCh and
               ' ClearPort are both set up in cmPort_Popup from the same source column.
               xcon = CType(ClearCh.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
               ' CheckPortStatus runs before the port is unassigned.
               CheckPortStatus(xcon)
               xcon.UnassignPort()
           Catch ex As Exception
               TransferError(ex, Name & ".ClearPort_Click")
           End Try
       End Sub
       Private Sub ClearTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearTable.Click
           Try
               Dim col As valrevexCrossConnectOld
               ' Unassigns every port in xConnectCols, whichever column was clicked.
               For Each col In xConnectCols
                   col.UnassignPort()
               Next
           Catch ex As Exception
               TransferError(ex, Name & ".ClearTable_Click")
           End Try
       End Sub

       ''' <summary>
       ''' ToPort and ToChan are 1-based, so 0 becomes -1 and is skipped. For example ToPort = 3,
       ''' ToChan = 5 clears xConnectCols(2) channel 4. Only Hairpin and PTM links are followed;
       ''' other modes, and unassigned channels, are left alone.
       ''' </summary>
       Private Sub ClearHairpinnedChannel(ByVal PortChan As PortChannel, ByVal clickedCol As Int32)
           Try
               If PortChan.Assigned Then
                   Dim toCh As Int32 = PortChan.ToChan - 1
                   Dim toP As Int32 = PortChan.ToPort - 1
                   If PortChan.Mode = PortChannelMode.Hairpin Then
                       If toP >= 0 AndAlso toCh >= 0 Then
                           xConnectCols(toP).UnassignChannel(toCh)
                       End If
                   ElseIf PortChan.Mode = PortChannelMode.PTM Then
                       If toP >= 0 AndAlso toCh >= 0 Then
                           ' A terminating PTM leg points straight at the other end. Otherwise the
                           ' linked channel is followed one more hop, and that hop is cleared
                           ' first, but only when its port index is from 0 to 3. The middle
                           ' channel is cleared after it.
                           If PortChan.PtmTerminate Then
                               xConnectCols(toP).UnassignChannel(toCh)
                           Else
                               Dim chan As PortChannel = xConnectCols(toP).Port.Channel(toCh)
                               Dim channel, port As Int32
                               port = chan.ToPort - 1
                               channel = chan.ToChan - 1
                               If port >= 0 And port < 4 And channel >= 0 Then
                                   xConnectCols(port).UnassignChannel(channel)
                               End If
                               xConnectCols(toP).UnassignChannel(toCh)
                           End If
                       End If
                   End If
               End If
           Catch ex As Exception
               TransferError(ex, Name & ".ClearHairpinnedChannel")
           End Try

       End Sub

       ''' <summary>
       ''' One handler serves all seven bulk slot items. The item's Index within its parent menu is
       ''' passed to AssignSlot as the slot, so the items must stay in slot order.
       ''' </summary>
       Private Sub BulkSlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bulkslot1.Click, bulkslot2.Click, bulkslot3.Click, bulkslot4.Click, bulkslot5.Click, bulkslot6.Click, bulkslot7.Click
           Try
               Dim xcon As valrevexCrossConnectOld
               Dim menu As MenuItem
               menu = CType(sender, MenuItem)
               xcon = CType(menu.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

               xcon.AssignSlot(menu.Index, True)
           Catch ex As Exception
               TransferError(ex, Name & ".BulkSlot_Click")
           End Try
       End Sub

End Class
